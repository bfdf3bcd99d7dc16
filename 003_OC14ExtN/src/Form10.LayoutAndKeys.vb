' Lays out a grid of 255 controls, A001 to A255, whenever the form is resized, and shows a
' short-lived readout of key codes pressed or clicked on Button1. The resize handler fills columns
' top to bottom and sizes the form to fit them. Button1's click and key handlers share a gate:
' Timer1 blocks new input while it runs, and Timer3 later hides Panel2 and lifts the gate. F1 also
' starts a helper program. Timer2 separately writes the current hour and minute to the per-user
' settings store once per minute change.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    Private Sub Form10_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' With Resume Next, a failing assignment, such as one whose control is Nothing, is skipped
        ' and the loop goes on, so one bad control never stops the rest of the layout.
        On Error Resume Next
        ' Returns without moving anything while the window is minimized.
        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        ' px and py are the top-left corner of the next slot. Both start at a 16-pixel margin and
        ' only ever grow, so every pass rebuilds the layout from scratch.
        Dim px As Integer = 16, py As Integer = 16
        Dim i As Integer
        ' Each pass matches exactly one of the If lines below, so control i goes to the slot (px,
        ' py) in order. To add or remove a control, you must change the loop bound and the If
        ' chain together.
        For i = 1 To 255
            If i = 1 Then A001.Left = px : A001.Top = py
            If i = 2 Then A002.Left = px : A002.Top = py
            If i = 3 Then A003.Left = px : A003.Top = py
            If i = 4 Then A004.Left = px : A004.Top = py
            If i = 5 Then A005.Left = px : A005.Top = py
            If i = 6 Then A006.Left = px : A006.Top = py
            If i = 7 Then A007.Left = px : A007.Top = py
            If i = 8 Then A008.Left = px : A008.Top = py
            If i = 9 Then A009.Left = px : A009.Top = py
            If i = 10 Then A010.Left = px : A010.Top = py
            If i = 11 Then A011.Left = px : A011.Top = py
            If i = 12 Then A012.Left = px : A012.Top = py
            If i = 13 Then A013.Left = px : A013.Top = py
            If i = 14 Then A014.Left = px : A014.Top = py
            If i = 15 Then A015.Left = px : A015.Top = py
            If i = 16 Then A016.Left = px : A016.Top = py
            If i = 17 Then A017.Left = px : A017.Top = py
            If i = 18 Then A018.Left = px : A018.Top = py
            If i = 19 Then A019.Left = px : A019.Top = py
            If i = 20 Then A020.Left = px : A020.Top = py
            If i = 21 Then A021.Left = px : A021.Top = py
            If i = 22 Then A022.Left = px : A022.Top = py
            If i = 23 Then A023.Left = px : A023.Top = py
            If i = 24 Then A024.Left = px : A024.Top = py
            If i = 25 Then A025.Left = px : A025.Top = py
            If i = 26 Then A026.Left = px : A026.Top = py
            If i = 27 Then A027.Left = px : A027.Top = py
            If i = 28 Then A028.Left = px : A028.Top = py
            If i = 29 Then A029.Left = px : A029.Top = py
            If i = 30 Then A030.Left = px : A030.Top = py
            If i = 31 Then A031.Left = px : A031.Top = py
            If i = 32 Then A032.Left = px : A032.Top = py
            If i = 33 Then A033.Left = px : A033.Top = py
            If i = 34 Then A034.Left = px : A034.Top = py
            If i = 35 Then A035.Left = px : A035.Top = py
            If i = 36 Then A036.Left = px : A036.Top = py
            If i = 37 Then A037.Left = px : A037.Top = py
            If i = 38 Then A038.Left = px : A038.Top = py
            If i = 39 Then A039.Left = px : A039.Top = py
            If i = 40 Then A040.Left = px : A040.Top = py
            If i = 41 Then A041.Left = px : A041.Top = py
            If i = 42 Then A042.Left = px : A042.Top = py
            If i = 43 Then A043.Left = px : A043.Top = py
            If i = 44 Then A044.Left = px : A044.Top = py
            If i = 45 Then A045.Left = px : A045.Top = py
            If i = 46 Then A046.Left = px : A046.Top = py
            If i = 47 Then A047.Left = px : A047.Top = py
            If i = 48 Then A048.Left = px : A048.Top = py
            If i = 49 Then A049.Left = px : A049.Top = py
            If i = 50 Then A050.Left = px : A050.Top = py
            If i = 51 Then A051.Left = px : A051.Top = py
            If i = 52 Then A052.Left = px : A052.Top = py
            If i = 53 Then A053.Left = px : A053.Top = py
            If i = 54 Then A054.Left = px : A054.Top = py
            If i = 55 Then A055.Left = px : A055.Top = py
            If i = 56 Then A056.Left = px : A056.Top = py
            If i = 57 Then A057.Left = px : A057.Top = py
            If i = 58 Then A058.Left = px : A058.Top = py
            If i = 59 Then A059.Left = px : A059.Top = py
            If i = 60 Then A060.Left = px : A060.Top = py
            If i = 61 Then A061.Left = px : A061.Top = py
            If i = 62 Then A062.Left = px : A062.Top = py
            If i = 63 Then A063.Left = px : A063.Top = py
            If i = 64 Then A064.Left = px : A064.Top = py
            If i = 65 Then A065.Left = px : A065.Top = py
            If i = 66 Then A066.Left = px : A066.Top = py
            If i = 67 Then A067.Left = px : A067.Top = py
            If i = 68 Then A068.Left = px : A068.Top = py
            If i = 69 Then A069.Left = px : A069.Top = py
            If i = 70 Then A070.Left = px : A070.Top = py
            If i = 71 Then A071.Left = px : A071.Top = py
            If i = 72 Then A072.Left = px : A072.Top = py
            If i = 73 Then A073.Left = px : A073.Top = py
            If i = 74 Then A074.Left = px : A074.Top = py
            If i = 75 Then A075.Left = px : A075.Top = py
            If i = 76 Then A076.Left = px : A076.Top = py
            If i = 77 Then A077.Left = px : A077.Top = py
            If i = 78 Then A078.Left = px : A078.Top = py
            If i = 79 Then A079.Left = px : A079.Top = py
            If i = 80 Then A080.Left = px : A080.Top = py
            If i = 81 Then A081.Left = px : A081.Top = py
            If i = 82 Then A082.Left = px : A082.Top = py
            If i = 83 Then A083.Left = px : A083.Top = py
            If i = 84 Then A084.Left = px : A084.Top = py
            If i = 85 Then A085.Left = px : A085.Top = py
            If i = 86 Then A086.Left = px : A086.Top = py
            If i = 87 Then A087.Left = px : A087.Top = py
            If i = 88 Then A088.Left = px : A088.Top = py
            If i = 89 Then A089.Left = px : A089.Top = py
            If i = 90 Then A090.Left = px : A090.Top = py
            If i = 91 Then A091.Left = px : A091.Top = py
            If i = 92 Then A092.Left = px : A092.Top = py
            If i = 93 Then A093.Left = px : A093.Top = py
            If i = 94 Then A094.Left = px : A094.Top = py
            If i = 95 Then A095.Left = px : A095.Top = py
            If i = 96 Then A096.Left = px : A096.Top = py
            If i = 97 Then A097.Left = px : A097.Top = py
            If i = 98 Then A098.Left = px : A098.Top = py
            If i = 99 Then A099.Left = px : A099.Top = py
            If i = 100 Then A100.Left = px : A100.Top = py
            If i = 101 Then A101.Left = px : A101.Top = py
            If i = 102 Then A102.Left = px : A102.Top = py
            If i = 103 Then A103.Left = px : A103.Top = py
            If i = 104 Then A104.Left = px : A104.Top = py
            If i = 105 Then A105.Left = px : A105.Top = py
            If i = 106 Then A106.Left = px : A106.Top = py
            If i = 107 Then A107.Left = px : A107.Top = py
            If i = 108 Then A108.Left = px : A108.Top = py
            If i = 109 Then A109.Left = px : A109.Top = py
            If i = 110 Then A110.Left = px : A110.Top = py
            If i = 111 Then A111.Left = px : A111.Top = py
            If i = 112 Then A112.Left = px : A112.Top = py
            If i = 113 Then A113.Left = px : A113.Top = py
            If i = 114 Then A114.Left = px : A114.Top = py
            If i = 115 Then A115.Left = px : A115.Top = py
            If i = 116 Then A116.Left = px : A116.Top = py
            If i = 117 Then A117.Left = px : A117.Top = py
            If i = 118 Then A118.Left = px : A118.Top = py
            If i = 119 Then A119.Left = px : A119.Top = py
            If i = 120 Then A120.Left = px : A120.Top = py
            If i = 121 Then A121.Left = px : A121.Top = py
            If i = 122 Then A122.Left = px : A122.Top = py
            If i = 123 Then A123.Left = px : A123.Top = py
            If i = 124 Then A124.Left = px : A124.Top = py
            If i = 125 Then A125.Left = px : A125.Top = py
            If i = 126 Then A126.Left = px : A126.Top = py
            If i = 127 Then A127.Left = px : A127.Top = py
            If i = 128 Then A128.Left = px : A128.Top = py
            If i = 129 Then A129.Left = px : A129.Top = py
            If i = 130 Then A130.Left = px : A130.Top = py
            If i = 131 Then A131.Left = px : A131.Top = py
            If i = 132 Then A132.Left = px : A132.Top = py
            If i = 133 Then A133.Left = px : A133.Top = py
            If i = 134 Then A134.Left = px : A134.Top = py
            If i = 135 Then A135.Left = px : A135.Top = py
            If i = 136 Then A136.Left = px : A136.Top = py
            If i = 137 Then A137.Left = px : A137.Top = py
            If i = 138 Then A138.Left = px : A138.Top = py
            If i = 139 Then A139.Left = px : A139.Top = py
            If i = 140 Then A140.Left = px : A140.Top = py
            If i = 141 Then A141.Left = px : A141.Top = py
            If i = 142 Then A142.Left = px : A142.Top = py
            If i = 143 Then A143.Left = px : A143.Top = py
            If i = 144 Then A144.Left = px : A144.Top = py
            If i = 145 Then A145.Left = px : A145.Top = py
            If i = 146 Then A146.Left = px : A146.Top = py
            If i = 147 Then A147.Left = px : A147.Top = py
            If i = 148 Then A148.Left = px : A148.Top = py
            If i = 149 Then A149.Left = px : A149.Top = py
            If i = 150 Then A150.Left = px : A150.Top = py
            If i = 151 Then A151.Left = px : A151.Top = py
            If i = 152 Then A152.Left = px : A152.Top = py
            If i = 153 Then A153.Left = px : A153.Top = py
            If i = 154 Then A154.Left = px : A154.Top = py
            If i = 155 Then A155.Left = px : A155.Top = py
            If i = 156 Then A156.Left = px : A156.Top = py
            If i = 157 Then A157.Left = px : A157.Top = py
            If i = 158 Then A158.Left = px : A158.Top = py
            If i = 159 Then A159.Left = px : A159.Top = py
            If i = 160 Then A160.Left = px : A160.Top = py
            If i = 161 Then A161.Left = px : A161.Top = py
            If i = 162 Then A162.Left = px : A162.Top = py
            If i = 163 Then A163.Left = px : A163.Top = py
            If i = 164 Then A164.Left = px : A164.Top = py
            If i = 165 Then A165.Left = px : A165.Top = py
            If i = 166 Then A166.Left = px : A166.Top = py
            If i = 167 Then A167.Left = px : A167.Top = py
            If i = 168 Then A168.Left = px : A168.Top = py
            If i = 169 Then A169.Left = px : A169.Top = py
            If i = 170 Then A170.Left = px : A170.Top = py
            If i = 171 Then A171.Left = px : A171.Top = py
            If i = 172 Then A172.Left = px : A172.Top = py
            If i = 173 Then A173.Left = px : A173.Top = py
            If i = 174 Then A174.Left = px : A174.Top = py
            If i = 175 Then A175.Left = px : A175.Top = py
            If i = 176 Then A176.Left = px : A176.Top = py
            If i = 177 Then A177.Left = px : A177.Top = py
            If i = 178 Then A178.Left = px : A178.Top = py
            If i = 179 Then A179.Left = px : A179.Top = py
            If i = 180 Then A180.Left = px : A180.Top = py
            If i = 181 Then A181.Left = px : A181.Top = py
            If i = 182 Then A182.Left = px : A182.Top = py
            If i = 183 Then A183.Left = px : A183.Top = py
            If i = 184 Then A184.Left = px : A184.Top = py
            If i = 185 Then A185.Left = px : A185.Top = py
            If i = 186 Then A186.Left = px : A186.Top = py
            If i = 187 Then A187.Left = px : A187.Top = py
            If i = 188 Then A188.Left = px : A188.Top = py
            If i = 189 Then A189.Left = px : A189.Top = py
            If i = 190 Then A190.Left = px : A190.Top = py
            If i = 191 Then A191.Left = px : A191.Top = py
            If i = 192 Then A192.Left = px : A192.Top = py
            If i = 193 Then A193.Left = px : A193.Top = py
            If i = 194 Then A194.Left = px : A194.Top = py
            If i = 195 Then A195.Left = px : A195.Top = py
            If i = 196 Then A196.Left = px : A196.Top = py
            If i = 197 Then A197.Left = px : A197.Top = py
            If i = 198 Then A198.Left = px : A198.Top = py
            If i = 199 Then A199.Left = px : A199.Top = py
            If i = 200 Then A200.Left = px : A200.Top = py
            If i = 201 Then A201.Left = px : A201.Top = py
            If i = 202 Then A202.Left = px : A202.Top = py
            If i = 203 Then A203.Left = px : A203.Top = py
            If i = 204 Then A204.Left = px : A204.Top = py
            If i = 205 Then A205.Left = px : A205.Top = py
            If i = 206 Then A206.Left = px : A206.Top = py
            If i = 207 Then A207.Left = px : A207.Top = py
            If i = 208 Then A208.Left = px : A208.Top = py
            If i = 209 Then A209.Left = px : A209.Top = py
            If i = 210 Then A210.Left = px : A210.Top = py
            If i = 211 Then A211.Left = px : A211.Top = py
            If i = 212 Then A212.Left = px : A212.Top = py
            If i = 213 Then A213.Left = px : A213.Top = py
            If i = 214 Then A214.Left = px : A214.Top = py
            If i = 215 Then A215.Left = px : A215.Top = py
            If i = 216 Then A216.Left = px : A216.Top = py
            If i = 217 Then A217.Left = px : A217.Top = py
            If i = 218 Then A218.Left = px : A218.Top = py
            If i = 219 Then A219.Left = px : A219.Top = py
            If i = 220 Then A220.Left = px : A220.Top = py
            If i = 221 Then A221.Left = px : A221.Top = py
            If i = 222 Then A222.Left = px : A222.Top = py
            If i = 223 Then A223.Left = px : A223.Top = py
            If i = 224 Then A224.Left = px : A224.Top = py
            If i = 225 Then A225.Left = px : A225.Top = py
            If i = 226 Then A226.Left = px : A226.Top = py
            If i = 227 Then A227.Left = px : A227.Top = py
            If i = 228 Then A228.Left = px : A228.Top = py
            If i = 229 Then A229.Left = px : A229.Top = py
            If i = 230 Then A230.Left = px : A230.Top = py
            If i = 231 Then A231.Left = px : A231.Top = py
            If i = 232 Then A232.Left = px : A232.Top = py
            If i = 233 Then A233.Left = px : A233.Top = py
            If i = 234 Then A234.Left = px : A234.Top = py
            If i = 235 Then A235.Left = px : A235.Top = py
            If i = 236 Then A236.Left = px : A236.Top = py
            If i = 237 Then A237.Left = px : A237.Top = py
            If i = 238 Then A238.Left = px : A238.Top = py
            If i = 239 Then A239.Left = px : A239.Top = py
            If i = 240 Then A240.Left = px : A240.Top = py
            If i = 241 Then A241.Left = px : A241.Top = py
            If i = 242 Then A242.Left = px : A242.Top = py
            If i = 243 Then A243.Left = px : A243.Top = py
            If i = 244 Then A244.Left = px : A244.Top = py
            If i = 245 Then A245.Left = px : A245.Top = py
            If i = 246 Then A246.Left = px : A246.Top = py
            If i = 247 Then A247.Left = px : A247.Top = py
            If i = 248 Then A248.Left = px : A248.Top = py
            If i = 249 Then A249.Left = px : A249.Top = py
            If i = 250 Then A250.Left = px : A250.Top = py
            If i = 251 Then A251.Left = px : A251.Top = py
            If i = 252 Then A252.Left = px : A252.Top = py
            If i = 253 Then A253.Left = px : A253.Top = py
            If i = 254 Then A254.Left = px : A254.Top = py
            If i = 255 Then A255.Left = px : A255.Top = py
            ' Steps down by A001's height plus a 2-pixel gap. Every slot is sized from A001 alone,
            ' so controls of other sizes would overlap or leave gaps.
            py = py + A001.Height + 2
            ' Starts a new column when the next control would cross HiMeasure's height minus a
            ' 16-pixel margin. With A001 20 high, HiMeasure 400 high and A001 40 wide, py reaches
            ' 368 after 16 controls and 368+20 > 384, so each column holds 16. Columns wrap after
            ' controls 16, 32 and so on up to 240, which is 15 wraps, so px ends at 16 + 15*42 =
            ' 646.
            If py + A001.Height > HiMeasure.Height - 16 Then
                ' Goes back to the top margin and moves right by one control width plus the
                ' 2-pixel gap.
                py = 16 : px = px + A001.Width + 2
            End If
        Next
        ' px is the left edge of the last column, so adding two control widths covers that column
        ' plus a right margin. In the example above this gives 646 + 80 = 726. Positions depend on
        ' A001's size and HiMeasure.Height but not on Me.Width, so a Resize raised by this
        ' assignment lays the controls out the same way again.
        Me.Width = px + A001.Width * 2
    End Sub

    ''' <summary>
    ''' c is untyped, so it arrives as Object, and Str needs a numeric value. Str puts a leading
    ''' space before non-negative numbers, so 65 is shown as "ASCII-Code: 65". This method has no
    ''' error handler, so a non-numeric c raises an exception to the caller.
    ''' </summary>
    Public Sub thisAsc(ByVal c)
        Label1.Text = "ASCII-Code:" & Str(c)
    End Sub

    ''' <summary>
    ''' Turns Timer1 off on its first tick, so the input gate below stays closed for one Timer1
    ''' interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        Timer1.Enabled = False
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, _
          ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        ' While Timer1 runs, a click changes nothing, so repeated clicks cannot restart the
        ' display.
        If Timer1.Enabled Then Exit Sub
        ' Always reports 13, the Enter key's code, whatever caused the click. Unlike Str in the
        ' key handler, the text here has no space after the colon.
        Label3.Text = "ASCII-Code der gedrückten Taste: 13"
        Panel2.Visible = True
        ' Setting Enabled to False and then True restarts the timer's countdown from zero rather
        ' than letting a pending interval continue. The same pattern is used for Timer3.
        Timer1.Enabled = False
        Timer1.Enabled = True
        Timer3.Enabled = False
        Timer3.Enabled = True
    End Sub

    Private Sub Button1_KeyDown(ByVal sender As Object, _
          ByVal e As System.Windows.Forms.KeyEventArgs) _
          Handles Button1.KeyDown
        On Error Resume Next
        ' Uses the same Timer1 gate as the click handler, so clicks and key presses share one
        ' lockout period.
        If Timer1.Enabled Then Exit Sub
        ' e.KeyCode is a Keys value, and Str gives its number with a leading space. For letters
        ' and digits this equals the uppercase character code; other keys give their key value,
        ' for example 112 for F1 and 13 for Enter.
        Label3.Text = "ASCII-Code der gedrückten Taste:" & Str(e.KeyCode)
        Panel2.Visible = True
        Timer1.Enabled = False
        Timer1.Enabled = True
        Timer3.Enabled = False
        Timer3.Enabled = True
        ' F1 still goes through the gate and the display above before the helper program starts,
        ' so F1 is ignored while Timer1 runs.
        If e.KeyCode = Keys.F1 Then
            ' Shell returns as soon as the process starts, without waiting for it, so the wait
            ' cursor shows only for the launch itself. If the launch fails, Resume Next skips the
            ' error and the arrow cursor is still restored.
            Me.Cursor = Cursors.WaitCursor
            ' Starts ochelp.exe from the application's own folder with the argument 57, giving it
            ' a normal window with focus.
            Shell(My.Application.Info.DirectoryPath & _
                  "\ochelp.exe 57", AppWinStyle.NormalFocus)
            Me.Cursor = Cursors.Arrow
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        On Error Resume Next
        ' TimeString has the form HH:mm:ss, so its first five characters are the hour and minute,
        ' for example "14:07". Exits until that value differs from lastTS, so the settings store
        ' is written at most once per minute however often the timer ticks.
        If lastTS = Strings.Left(TimeString, 5) Then Exit Sub
        ' lastTS is updated before the write. A failed SaveSetting is skipped by Resume Next and
        ' is not retried in the same minute.
        lastTS = Strings.Left(TimeString, 5)
        ' SaveSetting stores the string under the current user's Visual Basic program-settings
        ' registry key, with "timestamp" as the section and "ascii" as the key name.
        SaveSetting("Operation Center Platform", "timestamp", "ascii", lastTS)
    End Sub

    ''' <summary>
    ''' Ends the display cycle: it reopens the input gate even if Timer1 is still running, and hides
    ''' the key-code panel.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        On Error Resume Next
        Timer1.Enabled = False
        Panel2.Visible = False
    End Sub
End Class
