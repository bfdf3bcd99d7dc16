' Fills a set of controls named A001 to A255 with the character whose code equals the control's
' number, sizes and centres the window, starts Timer2, and turns a mouse press on one of the first
' 55 controls into a selection of that code. Form10_Load first compares a stored registry value
' with the current hour and minute, and exits the application on a match before any tile is
' filled. Each MouseDown handler writes its number into ascSel and then passes the same number to
' thisAsc. For tiles 1 to 55, the control's number, ascSel and the argument therefore always
' agree.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads, and the order of steps matters. The exit check comes first,
    ''' so nothing else is done when it fires. The tiles are filled before Timer2_Tick first runs.
    ''' Opacity is set to 1 only after sizing, centring and the first tick are done.
    ''' </summary>
    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' On Error Resume Next

        If GetSetting("Operation Center Platform", "timestamp", "ascii") = Microsoft.VisualBasic.Left(TimeString, 5) Then
            ' The stored setting is compared with the first five characters of TimeString, which
            ' are hours and minutes. For example, "14:07:32" gives "14:07", so any load within
            ' that same minute matches and the application closes. otherInstance is set before
            ' Application.Exit so the flag is already 1 while the forms close.
            otherInstance = 1
            Application.Exit()
            ' Application.Exit asks the open forms to close but returns control to this handler
            ' rather than ending it at once. This Exit Sub is what skips the icon, tile and timer
            ' setup below.
            Exit Sub
        End If

        ' Form1 is used through its default instance, which VB creates on first access if it does
        ' not exist yet, so this line can construct Form1 as a side effect.
        Me.Icon = Form1.Icon
        ' Top 0 and a height equal to the working area make the form span the usable screen
        ' height. Top is replaced later by the centring step, so only the height set here lasts.
        Me.Top = 0
        Me.Height = My.Computer.Screen.WorkingArea.Height
        ' ChrW takes the number as a Unicode code point, and leading zeros in literals such as 008
        ' are plain decimal in VB, not octal. Codes 1 to 31 are control characters, so ChrW(9),
        ' ChrW(10) and ChrW(13) put a tab, a line feed and a carriage return into those tiles'
        ' text.
        A001.Text = ChrW(001)
        A002.Text = ChrW(002)
        A003.Text = ChrW(003)
        A004.Text = ChrW(004)
        A005.Text = ChrW(005)
        A006.Text = ChrW(006)
        A007.Text = ChrW(007)
        A008.Text = ChrW(008)
        A009.Text = ChrW(009)
        A010.Text = ChrW(010)
        A011.Text = ChrW(011)
        A012.Text = ChrW(012)
        A013.Text = ChrW(013)
        A014.Text = ChrW(014)
        A015.Text = ChrW(015)
        A016.Text = ChrW(016)
        A017.Text = ChrW(017)
        A018.Text = ChrW(18)
        A019.Text = ChrW(19)
        A020.Text = ChrW(20)
        A021.Text = ChrW(21)
        A022.Text = ChrW(22)
        A023.Text = ChrW(23)
        A024.Text = ChrW(24)
        A025.Text = ChrW(25)
        A026.Text = ChrW(26)
        A027.Text = ChrW(27)
        A028.Text = ChrW(28)
        A029.Text = ChrW(29)
        A030.Text = ChrW(30)
        A031.Text = ChrW(31)
        ' Code 32 is the space character, the first tile whose text is not a control character.
        ' From here to 126 the tiles hold the printable ASCII characters.
        A032.Text = ChrW(32)
        A033.Text = ChrW(33)
        A034.Text = ChrW(34)
        A035.Text = ChrW(35)
        A036.Text = ChrW(36)
        A037.Text = ChrW(37)
        A038.Text = ChrW(38)
        A039.Text = ChrW(39)
        A040.Text = ChrW(40)
        A041.Text = ChrW(41)
        A042.Text = ChrW(42)
        A043.Text = ChrW(43)
        A044.Text = ChrW(44)
        A045.Text = ChrW(45)
        A046.Text = ChrW(46)
        A047.Text = ChrW(47)
        A048.Text = ChrW(48)
        A049.Text = ChrW(49)
        A050.Text = ChrW(50)
        A051.Text = ChrW(51)
        A052.Text = ChrW(52)
        A053.Text = ChrW(53)
        A054.Text = ChrW(54)
        A055.Text = ChrW(55)
        A056.Text = ChrW(56)
        A057.Text = ChrW(57)
        A058.Text = ChrW(58)
        A059.Text = ChrW(59)
        A060.Text = ChrW(60)
        A061.Text = ChrW(61)
        A062.Text = ChrW(62)
        A063.Text = ChrW(63)
        A064.Text = ChrW(64)
        A065.Text = ChrW(65)
        A066.Text = ChrW(66)
        A067.Text = ChrW(67)
        A068.Text = ChrW(68)
        A069.Text = ChrW(69)
        A070.Text = ChrW(70)
        A071.Text = ChrW(71)
        A072.Text = ChrW(72)
        A073.Text = ChrW(73)
        A074.Text = ChrW(74)
        A075.Text = ChrW(75)
        A076.Text = ChrW(76)
        A077.Text = ChrW(77)
        A078.Text = ChrW(78)
        A079.Text = ChrW(79)
        A080.Text = ChrW(80)
        A081.Text = ChrW(81)
        A082.Text = ChrW(82)
        A083.Text = ChrW(83)
        A084.Text = ChrW(84)
        A085.Text = ChrW(85)
        A086.Text = ChrW(86)
        A087.Text = ChrW(87)
        A088.Text = ChrW(88)
        A089.Text = ChrW(89)
        A090.Text = ChrW(90)
        A091.Text = ChrW(91)
        A092.Text = ChrW(92)
        A093.Text = ChrW(93)
        A094.Text = ChrW(94)
        A095.Text = ChrW(95)
        A096.Text = ChrW(96)
        A097.Text = ChrW(97)
        A098.Text = ChrW(98)
        A099.Text = ChrW(99)
        A100.Text = ChrW(100)
        A101.Text = ChrW(101)
        A102.Text = ChrW(102)
        A103.Text = ChrW(103)
        A104.Text = ChrW(104)
        A105.Text = ChrW(105)
        A106.Text = ChrW(106)
        A107.Text = ChrW(107)
        A108.Text = ChrW(108)
        A109.Text = ChrW(109)
        A110.Text = ChrW(110)
        A111.Text = ChrW(111)
        A112.Text = ChrW(112)
        A113.Text = ChrW(113)
        A114.Text = ChrW(114)
        A115.Text = ChrW(115)
        A116.Text = ChrW(116)
        A117.Text = ChrW(117)
        A118.Text = ChrW(118)
        A119.Text = ChrW(119)
        A120.Text = ChrW(120)
        A121.Text = ChrW(121)
        A122.Text = ChrW(122)
        A123.Text = ChrW(123)
        A124.Text = ChrW(124)
        A125.Text = ChrW(125)
        A126.Text = ChrW(126)
        ' Code 127 is the last one built with ChrW, and it is again a control character rather
        ' than a printable one.
        A127.Text = ChrW(127)
        ' From 128 on, the code switches to Chr, which maps the number through the system's ANSI
        ' code page instead of treating it as a Unicode code point. The character on tiles 128 to
        ' 255 therefore depends on the machine's locale settings and can differ from what ChrW
        ' would give for the same number.
        A128.Text = Chr(128)
        A129.Text = Chr(129)
        A130.Text = Chr(130)
        A131.Text = Chr(131)
        A132.Text = Chr(132)
        A133.Text = Chr(133)
        A134.Text = Chr(134)
        A135.Text = Chr(135)
        A136.Text = Chr(136)
        A137.Text = Chr(137)
        A138.Text = Chr(138)
        A139.Text = Chr(139)
        A140.Text = Chr(140)
        A141.Text = Chr(141)
        A142.Text = Chr(142)
        A143.Text = Chr(143)
        A144.Text = Chr(144)
        A145.Text = Chr(145)
        A146.Text = Chr(146)
        A147.Text = Chr(147)
        A148.Text = Chr(148)
        A149.Text = Chr(149)
        A150.Text = Chr(150)
        A151.Text = Chr(151)
        A152.Text = Chr(152)
        A153.Text = Chr(153)
        A154.Text = Chr(154)
        A155.Text = Chr(155)
        A156.Text = Chr(156)
        A157.Text = Chr(157)
        A158.Text = Chr(158)
        A159.Text = Chr(159)
        A160.Text = Chr(160)
        A161.Text = Chr(161)
        A162.Text = Chr(162)
        A163.Text = Chr(163)
        A164.Text = Chr(164)
        A165.Text = Chr(165)
        A166.Text = Chr(166)
        A167.Text = Chr(167)
        A168.Text = Chr(168)
        A169.Text = Chr(169)
        A170.Text = Chr(170)
        A171.Text = Chr(171)
        A172.Text = Chr(172)
        A173.Text = Chr(173)
        A174.Text = Chr(174)
        A175.Text = Chr(175)
        A176.Text = Chr(176)
        A177.Text = Chr(177)
        A178.Text = Chr(178)
        A179.Text = Chr(179)
        A180.Text = Chr(180)
        A181.Text = Chr(181)
        A182.Text = Chr(182)
        A183.Text = Chr(183)
        A184.Text = Chr(184)
        A185.Text = Chr(185)
        A186.Text = Chr(186)
        A187.Text = Chr(187)
        A188.Text = Chr(188)
        A189.Text = Chr(189)
        A190.Text = Chr(190)
        A191.Text = Chr(191)
        A192.Text = Chr(192)
        A193.Text = Chr(193)
        A194.Text = Chr(194)
        A195.Text = Chr(195)
        A196.Text = Chr(196)
        A197.Text = Chr(197)
        A198.Text = Chr(198)
        A199.Text = Chr(199)
        A200.Text = Chr(200)
        A201.Text = Chr(201)
        A202.Text = Chr(202)
        A203.Text = Chr(203)
        A204.Text = Chr(204)
        A205.Text = Chr(205)
        A206.Text = Chr(206)
        A207.Text = Chr(207)
        A208.Text = Chr(208)
        A209.Text = Chr(209)
        A210.Text = Chr(210)
        A211.Text = Chr(211)
        A212.Text = Chr(212)
        A213.Text = Chr(213)
        A214.Text = Chr(214)
        A215.Text = Chr(215)
        A216.Text = Chr(216)
        A217.Text = Chr(217)
        A218.Text = Chr(218)
        A219.Text = Chr(219)
        A220.Text = Chr(220)
        A221.Text = Chr(221)
        A222.Text = Chr(222)
        A223.Text = Chr(223)
        A224.Text = Chr(224)
        A225.Text = Chr(225)
        A226.Text = Chr(226)
        A227.Text = Chr(227)
        A228.Text = Chr(228)
        A229.Text = Chr(229)
        A230.Text = Chr(230)
        A231.Text = Chr(231)
        A232.Text = Chr(232)
        A233.Text = Chr(233)
        A234.Text = Chr(234)
        A235.Text = Chr(235)
        A236.Text = Chr(236)
        A237.Text = Chr(237)
        A238.Text = Chr(238)
        A239.Text = Chr(239)
        A240.Text = Chr(240)
        A241.Text = Chr(241)
        A242.Text = Chr(242)
        A243.Text = Chr(243)
        A244.Text = Chr(244)
        A245.Text = Chr(245)
        A246.Text = Chr(246)
        A247.Text = Chr(247)
        A248.Text = Chr(248)
        A249.Text = Chr(249)
        A250.Text = Chr(250)
        A251.Text = Chr(251)
        A252.Text = Chr(252)
        A253.Text = Chr(253)
        A254.Text = Chr(254)
        A255.Text = Chr(255)

        ' Dividing with / yields a Double, and assigning it to the Integer Left property rounds to
        ' the nearest integer with ties going to the even value. For example, a 1920-pixel screen
        ' and a 601-pixel form give 960 - 300.5 = 659.5, which becomes 660.
        Me.Left = My.Computer.Screen.Bounds.Width / 2 - Me.Width / 2
        ' The height was set to the working area height, but this centres it within the full
        ' screen bounds. With bounds 1080 high and a working area 1040 high, Top becomes 540 - 520
        ' = 20. If the reserved area is at the bottom, the form's lower 20 pixels then lie outside
        ' the working area.
        Me.Top = My.Computer.Screen.Bounds.Height / 2 - Me.Height / 2

        ' Enabling Timer2 only schedules its first Tick after one Interval, so the handler is also
        ' called directly to run its work at once. The e passed on is the Load event's EventArgs,
        ' not a timer event's.
        Timer2.Enabled = True
        Call Timer2_Tick(Me, e)

        ' Opacity is set to 1 only at the end of loading, after the form has been sized, placed
        ' and updated by the first tick. Any lower value set before this line stays in effect
        ' until here.
        Me.Opacity = 1

    End Sub
    ''' <summary>
    ''' MouseDown fires on the press of any mouse button, not only the left one, and before release,
    ''' so a right press selects a tile too. ascSel is assigned first, so it already holds the new
    ''' code when thisAsc runs.
    ''' </summary>
    Private Sub A001_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A001.MouseDown
        ascSel = 1 : Call thisAsc(1)
    End Sub
    Private Sub A002_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A002.MouseDown
        ascSel = 2 : Call thisAsc(2)
    End Sub
    Private Sub A003_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A003.MouseDown
        ascSel = 3 : Call thisAsc(3)
    End Sub
    Private Sub A004_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A004.MouseDown
        ascSel = 4 : Call thisAsc(4)
    End Sub
    Private Sub A005_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A005.MouseDown
        ascSel = 5 : Call thisAsc(5)
    End Sub
    Private Sub A006_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A006.MouseDown
        ascSel = 6 : Call thisAsc(6)
    End Sub
    Private Sub A007_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A007.MouseDown
        ascSel = 7 : Call thisAsc(7)
    End Sub
    Private Sub A008_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A008.MouseDown
        ascSel = 8 : Call thisAsc(8)
    End Sub
    Private Sub A009_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A009.MouseDown
        ascSel = 9 : Call thisAsc(9)
    End Sub
    Private Sub A010_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A010.MouseDown
        ascSel = 10 : Call thisAsc(10)
    End Sub
    Private Sub A011_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A011.MouseDown
        ascSel = 11 : Call thisAsc(11)
    End Sub
    Private Sub A012_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A012.MouseDown
        ascSel = 12 : Call thisAsc(12)
    End Sub
    Private Sub A013_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A013.MouseDown
        ascSel = 13 : Call thisAsc(13)
    End Sub
    Private Sub A014_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A014.MouseDown
        ascSel = 14 : Call thisAsc(14)
    End Sub
    Private Sub A015_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A015.MouseDown
        ascSel = 15 : Call thisAsc(15)
    End Sub
    Private Sub A016_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A016.MouseDown
        ascSel = 16 : Call thisAsc(16)
    End Sub
    Private Sub A017_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A017.MouseDown
        ascSel = 17 : Call thisAsc(17)
    End Sub
    ''' <summary>
    ''' sender and e are unused, because each handler hard-codes its own number. A copied handler
    ''' must have both the ascSel value and the thisAsc argument changed to match its tile, or the
    ''' press selects a different code than the tile shows.
    ''' </summary>
    Private Sub A018_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A018.MouseDown
        ascSel = 18 : Call thisAsc(18)
    End Sub
    Private Sub A019_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A019.MouseDown
        ascSel = 19 : Call thisAsc(19)
    End Sub
    Private Sub A020_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A020.MouseDown
        ascSel = 20 : Call thisAsc(20)
    End Sub
    Private Sub A021_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A021.MouseDown
        ascSel = 21 : Call thisAsc(21)
    End Sub
    Private Sub A022_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A022.MouseDown
        ascSel = 22 : Call thisAsc(22)
    End Sub
    Private Sub A023_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A023.MouseDown
        ascSel = 23 : Call thisAsc(23)
    End Sub
    Private Sub A024_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A024.MouseDown
        ascSel = 24 : Call thisAsc(24)
    End Sub
    Private Sub A025_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A025.MouseDown
        ascSel = 25 : Call thisAsc(25)
    End Sub
    Private Sub A026_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A026.MouseDown
        ascSel = 26 : Call thisAsc(26)
    End Sub
    Private Sub A027_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A027.MouseDown
        ascSel = 27 : Call thisAsc(27)
    End Sub
    Private Sub A028_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A028.MouseDown
        ascSel = 28 : Call thisAsc(28)
    End Sub
    Private Sub A029_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A029.MouseDown
        ascSel = 29 : Call thisAsc(29)
    End Sub
    Private Sub A030_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A030.MouseDown
        ascSel = 30 : Call thisAsc(30)
    End Sub
    Private Sub A031_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A031.MouseDown
        ascSel = 31 : Call thisAsc(31)
    End Sub
    ''' <summary>
    ''' Tile 32 holds a space and so shows no glyph, yet a press on it selects code 32 exactly like
    ''' the printable tiles.
    ''' </summary>
    Private Sub A032_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A032.MouseDown
        ascSel = 32 : Call thisAsc(32)
    End Sub
    Private Sub A033_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A033.MouseDown
        ascSel = 33 : Call thisAsc(33)
    End Sub
    Private Sub A034_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A034.MouseDown
        ascSel = 34 : Call thisAsc(34)
    End Sub
    Private Sub A035_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A035.MouseDown
        ascSel = 35 : Call thisAsc(35)
    End Sub
    Private Sub A036_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A036.MouseDown
        ascSel = 36 : Call thisAsc(36)
    End Sub
    Private Sub A037_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A037.MouseDown
        ascSel = 37 : Call thisAsc(37)
    End Sub
    Private Sub A038_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A038.MouseDown
        ascSel = 38 : Call thisAsc(38)
    End Sub
    Private Sub A039_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A039.MouseDown
        ascSel = 39 : Call thisAsc(39)
    End Sub
    Private Sub A040_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A040.MouseDown
        ascSel = 40 : Call thisAsc(40)
    End Sub
    Private Sub A041_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A041.MouseDown
        ascSel = 41 : Call thisAsc(41)
    End Sub
    Private Sub A042_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A042.MouseDown
        ascSel = 42 : Call thisAsc(42)
    End Sub
    Private Sub A043_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A043.MouseDown
        ascSel = 43 : Call thisAsc(43)
    End Sub
    Private Sub A044_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A044.MouseDown
        ascSel = 44 : Call thisAsc(44)
    End Sub
    Private Sub A045_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A045.MouseDown
        ascSel = 45 : Call thisAsc(45)
    End Sub
    Private Sub A046_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A046.MouseDown
        ascSel = 46 : Call thisAsc(46)
    End Sub
    Private Sub A047_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A047.MouseDown
        ascSel = 47 : Call thisAsc(47)
    End Sub
    Private Sub A048_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A048.MouseDown
        ascSel = 48 : Call thisAsc(48)
    End Sub
    Private Sub A049_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A049.MouseDown
        ascSel = 49 : Call thisAsc(49)
    End Sub
    Private Sub A050_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A050.MouseDown
        ascSel = 50 : Call thisAsc(50)
    End Sub
    Private Sub A051_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A051.MouseDown
        ascSel = 51 : Call thisAsc(51)
    End Sub
    Private Sub A052_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A052.MouseDown
        ascSel = 52 : Call thisAsc(52)
    End Sub
    Private Sub A053_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A053.MouseDown
        ascSel = 53 : Call thisAsc(53)
    End Sub
    Private Sub A054_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A054.MouseDown
        ascSel = 54 : Call thisAsc(54)
    End Sub
    ''' <summary>
    ''' A second press on the same tile repeats both steps with the same number. Nothing here checks
    ''' whether ascSel already equals it, so thisAsc runs again on every press.
    ''' </summary>
    Private Sub A055_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A055.MouseDown
        ascSel = 55 : Call thisAsc(55)
    End Sub
End Class
