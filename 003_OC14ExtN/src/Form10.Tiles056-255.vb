Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each cell A056 to A255 has its own handler of this shape. The digits in the control name,
    ''' the value stored in ascSel and the argument passed to thisAsc must all be the same number.
    ''' If the ascSel value and the thisAsc argument ever differ, the copy command puts a different
    ''' character on the clipboard from the one that was passed on. MouseDown fires for any mouse
    ''' button, so a right or middle press selects the cell just as a left press does. It fires when
    ''' the button goes down rather than on release, so a press that is dragged off the cell still
    ''' counts as a selection.
    ''' </summary>
    Private Sub A056_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A056.MouseDown
' ascSel is assigned before thisAsc is called. Anything that reads ascSel during that call
' therefore already sees the new code rather than the previous selection.
ascSel = 56: thisAsc(56)
    End Sub

    ''' <summary>
    ''' The Handles clause attaches this method to the MouseDown event of A057, which VB allows only
    ''' when A057 is declared WithEvents on the form. Renaming the cell without changing this clause
    ''' stops the project from compiling, so the cell cannot be left unhooked without anyone
    ''' noticing.
    ''' </summary>
    Private Sub A057_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A057.MouseDown
' Same pattern as A056. Only the number changes from cell to cell.
ascSel = 57: thisAsc(57)
    End Sub

    ''' <summary>
    ''' The first two cells, 56 and 57, copy the digits "8" and "9". Cell 58 gives ":", the first
    ''' character in this run that is not a digit. Deleting a cell from the form means deleting its
    ''' handler too, because the Handles clause needs the field to exist.
    ''' </summary>
    Private Sub A058_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A058.MouseDown
' The colon lets both statements share one line, and they still run left to right. The literal 58
' is an Integer and stays in ascSel until the copy handler passes it to Chr, which turns it into
' ":".
ascSel = 58: thisAsc(58)
    End Sub

    ''' <summary>
    ''' Neither sender nor e is read. The number written in the body is the only thing that
    ''' identifies the cell. If a second control were listed in this Handles clause, a press on that
    ''' control would also select 59.
    ''' </summary>
    Private Sub A059_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A059.MouseDown
' Pressing A059 sets ascSel to 59 and then runs thisAsc(59). Choosing Copy afterwards puts Chr(59)
' on the clipboard, which is ";".
ascSel = 59: thisAsc(59)
    End Sub

    Private Sub A060_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A060.MouseDown
' Each press overwrites ascSel without comparing it to the old value. Pressing A059 and then A060
' leaves 60 in ascSel, so the copy gives "<". The earlier press leaves no trace in ascSel.
ascSel = 60: thisAsc(60)
    End Sub

    ''' <summary>
    ''' MouseDown is raised only by the mouse. Tabbing to a cell, or pressing a key while a cell has
    ''' focus, runs none of these handlers, so the keyboard never changes ascSel through this code.
    ''' </summary>
    Private Sub A061_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A061.MouseDown
' A double-click raises MouseDown once for each press, so this line runs twice. ascSel is set to
' 61 both times and thisAsc(61) is called twice. A copy made afterwards still yields the single
' character "=".
ascSel = 61: thisAsc(61)
    End Sub

    ''' <summary>
    ''' e.Button, e.Clicks and the position of the press all go unused. The result depends only on
    ''' which cell raised the event, not on how it was pressed.
    ''' </summary>
    Private Sub A062_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A062.MouseDown
' If thisAsc(62) throws, ascSel already holds 62. A copy chosen afterwards therefore still puts
' ">" on the clipboard, even though the call did not finish.
ascSel = 62: thisAsc(62)
    End Sub

    Private Sub A063_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A063.MouseDown
' Code 63 is copied as "?". The copy handler reads only ascSel, so the clipboard text depends on
' the value ascSel holds at the moment Copy is chosen.
ascSel = 63: thisAsc(63)
    End Sub

    ''' <summary>
    ''' The control names carry three digits, as in A064, while the literals are written without the
    ''' leading zero, as 64. The padding exists only in the names. The stored value and the thisAsc
    ''' argument are plain Integers.
    ''' </summary>
    Private Sub A064_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A064.MouseDown
' Code 64 is copied as "@", the code just before the run of capital letters.
ascSel = 64: thisAsc(64)
    End Sub

    ''' <summary>
    ''' Codes 65 to 90 hold the capital letters in alphabetical order. A letter's cell number is
    ''' therefore 64 plus its position in the alphabet: "C" is the third letter, which gives 67 and
    ''' cell A067.
    ''' </summary>
    Private Sub A065_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A065.MouseDown
ascSel = 65: thisAsc(65)
    End Sub

    Private Sub A066_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A066.MouseDown
' Code 66 is copied as "B", one above the 65 that gives "A".
ascSel = 66: thisAsc(66)
    End Sub

    ''' <summary>
    ''' These handlers run on the UI thread that owns the form, and the copy handler runs on that
    ''' same thread when its menu item is clicked. ascSel is therefore written and read on one
    ''' thread.
    ''' </summary>
    Private Sub A067_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A067.MouseDown
ascSel = 67: thisAsc(67)
    End Sub

    Private Sub A068_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A068.MouseDown
ascSel = 68: thisAsc(68)
    End Sub

    Private Sub A069_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A069.MouseDown
' Code 69 copies "E". Because the letter codes have no gaps, neighbouring cells differ by exactly
' one, so A069 and A070 give "E" and "F".
ascSel = 69: thisAsc(69)
    End Sub

    Private Sub A070_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A070.MouseDown
ascSel = 70: thisAsc(70)
    End Sub

    Private Sub A071_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A071.MouseDown
ascSel = 71: thisAsc(71)
    End Sub

    Private Sub A072_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A072.MouseDown
' Code 72 copies "H". Modifier keys are not read here, so holding Shift while pressing a letter
' cell does not change its case; A072 always stores 72.
ascSel = 72: thisAsc(72)
    End Sub

    Private Sub A073_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A073.MouseDown
' Code 73 copies "I". Working back from the code, 73 - 64 = 9, which marks "I" as the ninth
' letter.
ascSel = 73: thisAsc(73)
    End Sub

    Private Sub A074_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A074.MouseDown
ascSel = 74: thisAsc(74)
    End Sub

    Private Sub A075_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A075.MouseDown
ascSel = 75: thisAsc(75)
    End Sub

    Private Sub A076_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A076.MouseDown
ascSel = 76: thisAsc(76)
    End Sub

    Private Sub A077_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A077.MouseDown
ascSel = 77: thisAsc(77)
    End Sub

    Private Sub A078_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A078.MouseDown
' Code 78 copies "N", the fourteenth letter, since 64 + 14 = 78.
ascSel = 78: thisAsc(78)
    End Sub

    Private Sub A079_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A079.MouseDown
' Code 79 copies the capital letter "O", not the digit zero, which would be code 48.
ascSel = 79: thisAsc(79)
    End Sub

    Private Sub A080_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A080.MouseDown
ascSel = 80: thisAsc(80)
    End Sub

    Private Sub A081_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A081.MouseDown
ascSel = 81: thisAsc(81)
    End Sub

    Private Sub A082_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A082.MouseDown
ascSel = 82: thisAsc(82)
    End Sub

    Private Sub A083_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A083.MouseDown
ascSel = 83: thisAsc(83)
    End Sub

    Private Sub A084_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A084.MouseDown
ascSel = 84: thisAsc(84)
    End Sub

    Private Sub A085_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A085.MouseDown
ascSel = 85: thisAsc(85)
    End Sub

    Private Sub A086_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A086.MouseDown
ascSel = 86: thisAsc(86)
    End Sub

    Private Sub A087_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A087.MouseDown
' Code 87 copies "W". Its lowercase form sits 32 higher, at 119 in cell A119.
ascSel = 87: thisAsc(87)
    End Sub

    Private Sub A088_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A088.MouseDown
ascSel = 88: thisAsc(88)
    End Sub

    Private Sub A089_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A089.MouseDown
' Code 89 copies "Y", the second-to-last capital letter.
ascSel = 89: thisAsc(89)
    End Sub

    ''' <summary>
    ''' Code 90 is the last capital letter, "Z", since 64 + 26 = 90. The codes right after it are
    ''' punctuation, not lowercase letters.
    ''' </summary>
    Private Sub A090_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A090.MouseDown
ascSel = 90: thisAsc(90)
    End Sub

    Private Sub A091_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A091.MouseDown
' Code 91 copies "[". Codes 91 to 96 form a run of six punctuation characters between "Z" at 90
' and "a" at 97.
ascSel = 91: thisAsc(91)
    End Sub

    Private Sub A092_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A092.MouseDown
' Code 92 copies a backslash. It reaches the clipboard as one plain character, because
' Clipboard.SetText stores the text as given and does not read it as an escape.
ascSel = 92: thisAsc(92)
    End Sub

    Private Sub A093_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A093.MouseDown
' Codes 93 to 96 copy "]", "^", "_" and the grave accent, in that order.
ascSel = 93: thisAsc(93)
    End Sub

    Private Sub A094_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A094.MouseDown
ascSel = 94: thisAsc(94)
    End Sub

    Private Sub A095_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A095.MouseDown
ascSel = 95: thisAsc(95)
    End Sub

    Private Sub A096_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A096.MouseDown
ascSel = 96: thisAsc(96)
    End Sub

    ''' <summary>
    ''' Codes 97 to 122 hold the lowercase letters, each 32 above its capital. "A" is 65 and "a" is
    ''' 97, so the lowercase cell for any capital letter is that letter's number plus 32.
    ''' </summary>
    Private Sub A097_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A097.MouseDown
' Code 97 copies "a". The copy handler applies no case conversion of its own, so pressing A097
' rather than A065 is what decides that the result is lowercase.
ascSel = 97: thisAsc(97)
    End Sub

    Private Sub A098_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A098.MouseDown
ascSel = 98: thisAsc(98)
    End Sub

    Private Sub A099_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A099.MouseDown
ascSel = 99: thisAsc(99)
    End Sub

    ''' <summary>
    ''' Going from A099 to A100, the name gains a third significant digit while keeping the same
    ''' width. Sorted as text, the cells therefore still run in numeric order; an unpadded A56 would
    ''' sort after A100.
    ''' </summary>
    Private Sub A100_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A100.MouseDown
' Code 100 copies "d", the fourth lowercase letter, since 96 + 4 = 100.
ascSel = 100: thisAsc(100)
    End Sub

    Private Sub A101_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A101.MouseDown
ascSel = 101: thisAsc(101)
    End Sub

    Private Sub A102_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A102.MouseDown
ascSel = 102: thisAsc(102)
    End Sub

    Private Sub A103_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A103.MouseDown
ascSel = 103: thisAsc(103)
    End Sub

    Private Sub A104_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A104.MouseDown
ascSel = 104: thisAsc(104)
    End Sub

    Private Sub A105_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A105.MouseDown
ascSel = 105: thisAsc(105)
    End Sub

    Private Sub A106_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A106.MouseDown
ascSel = 106: thisAsc(106)
    End Sub

    Private Sub A107_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A107.MouseDown
ascSel = 107: thisAsc(107)
    End Sub

    Private Sub A108_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A108.MouseDown
ascSel = 108: thisAsc(108)
    End Sub

    Private Sub A109_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A109.MouseDown
' Code 109 copies "m", the thirteenth letter, since 96 + 13 = 109. Its capital "M" sits 32 lower,
' at 77.
ascSel = 109: thisAsc(109)
    End Sub

    Private Sub A110_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A110.MouseDown
ascSel = 110: thisAsc(110)
    End Sub

    Private Sub A111_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A111.MouseDown
ascSel = 111: thisAsc(111)
    End Sub

    Private Sub A112_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A112.MouseDown
ascSel = 112: thisAsc(112)
    End Sub

    Private Sub A113_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A113.MouseDown
ascSel = 113: thisAsc(113)
    End Sub

    Private Sub A114_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A114.MouseDown
ascSel = 114: thisAsc(114)
    End Sub

    Private Sub A115_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A115.MouseDown
ascSel = 115: thisAsc(115)
    End Sub

    Private Sub A116_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A116.MouseDown
ascSel = 116: thisAsc(116)
    End Sub

    Private Sub A117_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A117.MouseDown
' Code 117 copies "u". Pressing A085 instead gives "U", because 117 - 32 = 85.
ascSel = 117: thisAsc(117)
    End Sub

    Private Sub A118_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A118.MouseDown
ascSel = 118: thisAsc(118)
    End Sub

    Private Sub A119_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A119.MouseDown
ascSel = 119: thisAsc(119)
    End Sub

    Private Sub A120_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A120.MouseDown
' Code 120 copies "x". Its capital "X" is at 88, and 88 + 32 = 120.
ascSel = 120: thisAsc(120)
    End Sub

    Private Sub A121_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A121.MouseDown
ascSel = 121: thisAsc(121)
    End Sub

    ''' <summary>
    ''' Code 122 is "z", the last lowercase letter, since 96 + 26 = 122. The four codes after it are
    ''' punctuation.
    ''' </summary>
    Private Sub A122_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A122.MouseDown
ascSel = 122: thisAsc(122)
    End Sub

    Private Sub A123_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A123.MouseDown
' Code 123 copies "{", 124 copies "|" and 125 copies "}".
ascSel = 123: thisAsc(123)
    End Sub

    Private Sub A124_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A124.MouseDown
ascSel = 124: thisAsc(124)
    End Sub

    Private Sub A125_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A125.MouseDown
ascSel = 125: thisAsc(125)
    End Sub

    ''' <summary>
    ''' Pressing A126 stores 126, and Chr(126) gives "~", the last printable character before 127.
    ''' </summary>
    Private Sub A126_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A126.MouseDown
' Codes 56 to 126 fall inside the 7-bit range. Chr returns the same character for these on every
' system, whatever the code page.
ascSel = 126: thisAsc(126)
    End Sub

    ''' <summary>
    ''' Chr(127) returns the DEL control character, which has no visible glyph. Pasting it may
    ''' therefore show nothing, even though one character was copied.
    ''' </summary>
    Private Sub A127_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A127.MouseDown
' 127 is the last code that Chr maps without going through a code page.
ascSel = 127: thisAsc(127)
    End Sub

    ''' <summary>
    ''' Under the Windows-1252 code page, Chr(128) returns U+20AC rather than U+0080. For codes 128
    ''' to 159, the number in ascSel and the Unicode value of the copied character therefore need
    ''' not match.
    ''' </summary>
    Private Sub A128_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A128.MouseDown
' From 128 upward, Chr converts the code through the ANSI code page of the current culture. The
' character copied for 128 to 255 can therefore differ between machines or user settings with
' different code pages, even though ascSel holds the same number.
ascSel = 128: thisAsc(128)
    End Sub

    Private Sub A129_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A129.MouseDown
' The handler treats 129 exactly like the ASCII codes. Only the later Chr call is different, and
' it runs at copy time rather than here.
ascSel = 129: thisAsc(129)
    End Sub

    Private Sub A130_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A130.MouseDown
' The conversion happens when Copy is chosen, not when the cell is pressed. If the current culture
' changes between pressing A130 and copying, a different character is copied, while ascSel still
' holds 130.
ascSel = 130: thisAsc(130)
    End Sub

    Private Sub A131_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A131.MouseDown
ascSel = 131: thisAsc(131)
    End Sub

    Private Sub A132_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A132.MouseDown
ascSel = 132: thisAsc(132)
    End Sub

    Private Sub A133_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A133.MouseDown
ascSel = 133: thisAsc(133)
    End Sub

    Private Sub A134_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A134.MouseDown
ascSel = 134: thisAsc(134)
    End Sub

    Private Sub A135_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A135.MouseDown
ascSel = 135: thisAsc(135)
    End Sub

    Private Sub A136_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A136.MouseDown
ascSel = 136: thisAsc(136)
    End Sub

    Private Sub A137_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A137.MouseDown
ascSel = 137: thisAsc(137)
    End Sub

    Private Sub A138_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A138.MouseDown
' Nothing here looks at whether 138 has a printable character in the active code page. The number
' is stored and passed to thisAsc unchanged, whatever the mapping turns out to be.
ascSel = 138: thisAsc(138)
    End Sub

    Private Sub A139_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A139.MouseDown
ascSel = 139: thisAsc(139)
    End Sub

    ''' <summary>
    ''' Under Windows-1252, most codes from 128 to 159 map to punctuation and letters outside the
    ''' Latin-1 block, and a few have no assigned character at all.
    ''' </summary>
    Private Sub A140_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A140.MouseDown
ascSel = 140: thisAsc(140)
    End Sub

    Private Sub A141_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A141.MouseDown
ascSel = 141: thisAsc(141)
    End Sub

    Private Sub A142_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A142.MouseDown
ascSel = 142: thisAsc(142)
    End Sub

    Private Sub A143_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A143.MouseDown
ascSel = 143: thisAsc(143)
    End Sub

    Private Sub A144_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A144.MouseDown
ascSel = 144: thisAsc(144)
    End Sub

    Private Sub A145_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A145.MouseDown
ascSel = 145: thisAsc(145)
    End Sub

    Private Sub A146_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A146.MouseDown
ascSel = 146: thisAsc(146)
    End Sub

    Private Sub A147_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A147.MouseDown
ascSel = 147: thisAsc(147)
    End Sub

    Private Sub A148_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A148.MouseDown
ascSel = 148: thisAsc(148)
    End Sub

    Private Sub A149_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A149.MouseDown
ascSel = 149: thisAsc(149)
    End Sub

    Private Sub A150_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A150.MouseDown
' Pressing A150 again while it is already selected repeats both steps. Nothing skips the thisAsc
' call when the code has not changed.
ascSel = 150: thisAsc(150)
    End Sub

    Private Sub A151_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A151.MouseDown
ascSel = 151: thisAsc(151)
    End Sub

    Private Sub A152_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A152.MouseDown
ascSel = 152: thisAsc(152)
    End Sub

    Private Sub A153_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A153.MouseDown
ascSel = 153: thisAsc(153)
    End Sub

    Private Sub A154_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A154.MouseDown
ascSel = 154: thisAsc(154)
    End Sub

    Private Sub A155_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A155.MouseDown
ascSel = 155: thisAsc(155)
    End Sub

    Private Sub A156_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A156.MouseDown
ascSel = 156: thisAsc(156)
    End Sub

    Private Sub A157_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A157.MouseDown
ascSel = 157: thisAsc(157)
    End Sub

    Private Sub A158_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A158.MouseDown
ascSel = 158: thisAsc(158)
    End Sub

    Private Sub A159_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A159.MouseDown
ascSel = 159: thisAsc(159)
    End Sub

    ''' <summary>
    ''' Under Windows-1252, codes 160 to 255 give the character whose Unicode value equals the code,
    ''' so 160 copies U+00A0, a no-break space. Other ANSI code pages map the same numbers to other
    ''' characters.
    ''' </summary>
    Private Sub A160_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A160.MouseDown
ascSel = 160: thisAsc(160)
    End Sub

    Private Sub A161_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A161.MouseDown
ascSel = 161: thisAsc(161)
    End Sub

    Private Sub A162_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A162.MouseDown
ascSel = 162: thisAsc(162)
    End Sub

    Private Sub A163_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A163.MouseDown
ascSel = 163: thisAsc(163)
    End Sub

    Private Sub A164_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A164.MouseDown
ascSel = 164: thisAsc(164)
    End Sub

    Private Sub A165_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A165.MouseDown
ascSel = 165: thisAsc(165)
    End Sub

    Private Sub A166_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A166.MouseDown
ascSel = 166: thisAsc(166)
    End Sub

    Private Sub A167_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A167.MouseDown
ascSel = 167: thisAsc(167)
    End Sub

    Private Sub A168_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A168.MouseDown
ascSel = 168: thisAsc(168)
    End Sub

    Private Sub A169_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A169.MouseDown
ascSel = 169: thisAsc(169)
    End Sub

    Private Sub A170_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A170.MouseDown
ascSel = 170: thisAsc(170)
    End Sub

    Private Sub A171_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A171.MouseDown
ascSel = 171: thisAsc(171)
    End Sub

    Private Sub A172_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A172.MouseDown
ascSel = 172: thisAsc(172)
    End Sub

    Private Sub A173_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A173.MouseDown
' Under Windows-1252, 173 becomes U+00AD, a soft hyphen. Many editors do not draw a soft hyphen,
' so the paste may look empty.
ascSel = 173: thisAsc(173)
    End Sub

    Private Sub A174_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A174.MouseDown
ascSel = 174: thisAsc(174)
    End Sub

    Private Sub A175_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A175.MouseDown
ascSel = 175: thisAsc(175)
    End Sub

    Private Sub A176_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A176.MouseDown
ascSel = 176: thisAsc(176)
    End Sub

    Private Sub A177_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A177.MouseDown
ascSel = 177: thisAsc(177)
    End Sub

    Private Sub A178_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A178.MouseDown
ascSel = 178: thisAsc(178)
    End Sub

    Private Sub A179_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A179.MouseDown
ascSel = 179: thisAsc(179)
    End Sub

    Private Sub A180_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A180.MouseDown
ascSel = 180: thisAsc(180)
    End Sub

    Private Sub A181_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A181.MouseDown
ascSel = 181: thisAsc(181)
    End Sub

    Private Sub A182_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A182.MouseDown
ascSel = 182: thisAsc(182)
    End Sub

    Private Sub A183_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A183.MouseDown
ascSel = 183: thisAsc(183)
    End Sub

    Private Sub A184_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A184.MouseDown
ascSel = 184: thisAsc(184)
    End Sub

    Private Sub A185_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A185.MouseDown
ascSel = 185: thisAsc(185)
    End Sub

    Private Sub A186_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A186.MouseDown
ascSel = 186: thisAsc(186)
    End Sub

    Private Sub A187_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A187.MouseDown
ascSel = 187: thisAsc(187)
    End Sub

    Private Sub A188_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A188.MouseDown
ascSel = 188: thisAsc(188)
    End Sub

    Private Sub A189_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A189.MouseDown
ascSel = 189: thisAsc(189)
    End Sub

    Private Sub A190_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A190.MouseDown
ascSel = 190: thisAsc(190)
    End Sub

    Private Sub A191_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A191.MouseDown
ascSel = 191: thisAsc(191)
    End Sub

    Private Sub A192_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A192.MouseDown
' Under Windows-1252, codes 192 to 255 are the Latin-1 accented letters plus two signs, at 215 and
' 247. For example, 192 copies U+00C0.
ascSel = 192: thisAsc(192)
    End Sub

    Private Sub A193_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A193.MouseDown
ascSel = 193: thisAsc(193)
    End Sub

    Private Sub A194_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A194.MouseDown
ascSel = 194: thisAsc(194)
    End Sub

    Private Sub A195_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A195.MouseDown
ascSel = 195: thisAsc(195)
    End Sub

    Private Sub A196_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A196.MouseDown
ascSel = 196: thisAsc(196)
    End Sub

    Private Sub A197_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A197.MouseDown
ascSel = 197: thisAsc(197)
    End Sub

    Private Sub A198_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A198.MouseDown
ascSel = 198: thisAsc(198)
    End Sub

    Private Sub A199_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A199.MouseDown
ascSel = 199: thisAsc(199)
    End Sub

    Private Sub A200_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A200.MouseDown
ascSel = 200: thisAsc(200)
    End Sub

    Private Sub A201_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A201.MouseDown
ascSel = 201: thisAsc(201)
    End Sub

    Private Sub A202_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A202.MouseDown
ascSel = 202: thisAsc(202)
    End Sub

    Private Sub A203_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A203.MouseDown
ascSel = 203: thisAsc(203)
    End Sub

    Private Sub A204_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A204.MouseDown
ascSel = 204: thisAsc(204)
    End Sub

    Private Sub A205_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A205.MouseDown
ascSel = 205: thisAsc(205)
    End Sub

    Private Sub A206_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A206.MouseDown
ascSel = 206: thisAsc(206)
    End Sub

    Private Sub A207_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A207.MouseDown
ascSel = 207: thisAsc(207)
    End Sub

    Private Sub A208_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A208.MouseDown
ascSel = 208: thisAsc(208)
    End Sub

    Private Sub A209_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A209.MouseDown
ascSel = 209: thisAsc(209)
    End Sub

    Private Sub A210_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A210.MouseDown
ascSel = 210: thisAsc(210)
    End Sub

    Private Sub A211_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A211.MouseDown
ascSel = 211: thisAsc(211)
    End Sub

    Private Sub A212_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A212.MouseDown
ascSel = 212: thisAsc(212)
    End Sub

    Private Sub A213_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A213.MouseDown
ascSel = 213: thisAsc(213)
    End Sub

    Private Sub A214_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A214.MouseDown
ascSel = 214: thisAsc(214)
    End Sub

    Private Sub A215_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A215.MouseDown
' Under Windows-1252, 215 copies U+00D7, the multiplication sign, which is one of the two
' non-letters between 192 and 255.
ascSel = 215: thisAsc(215)
    End Sub

    Private Sub A216_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A216.MouseDown
ascSel = 216: thisAsc(216)
    End Sub

    Private Sub A217_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A217.MouseDown
ascSel = 217: thisAsc(217)
    End Sub

    Private Sub A218_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A218.MouseDown
ascSel = 218: thisAsc(218)
    End Sub

    Private Sub A219_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A219.MouseDown
ascSel = 219: thisAsc(219)
    End Sub

    Private Sub A220_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A220.MouseDown
ascSel = 220: thisAsc(220)
    End Sub

    Private Sub A221_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A221.MouseDown
ascSel = 221: thisAsc(221)
    End Sub

    Private Sub A222_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A222.MouseDown
ascSel = 222: thisAsc(222)
    End Sub

    Private Sub A223_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A223.MouseDown
ascSel = 223: thisAsc(223)
    End Sub

    Private Sub A224_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A224.MouseDown
ascSel = 224: thisAsc(224)
    End Sub

    Private Sub A225_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A225.MouseDown
' Under Windows-1252, 225 copies U+00E1. Subtracting 32 gives 193, whose capital is U+00C1, the
' same 32 offset seen in the ASCII letters.
ascSel = 225: thisAsc(225)
    End Sub

    Private Sub A226_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A226.MouseDown
ascSel = 226: thisAsc(226)
    End Sub

    Private Sub A227_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A227.MouseDown
ascSel = 227: thisAsc(227)
    End Sub

    Private Sub A228_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A228.MouseDown
' A press on any cell in this range stores a value from 56 to 255. Once one of these cells has
' been pressed, the copy no longer sees the unpressed state described in the copy handler.
ascSel = 228: thisAsc(228)
    End Sub

    Private Sub A229_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A229.MouseDown
ascSel = 229: thisAsc(229)
    End Sub

    Private Sub A230_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A230.MouseDown
ascSel = 230: thisAsc(230)
    End Sub

    Private Sub A231_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A231.MouseDown
ascSel = 231: thisAsc(231)
    End Sub

    Private Sub A232_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A232.MouseDown
ascSel = 232: thisAsc(232)
    End Sub

    Private Sub A233_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A233.MouseDown
ascSel = 233: thisAsc(233)
    End Sub

    Private Sub A234_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A234.MouseDown
ascSel = 234: thisAsc(234)
    End Sub

    Private Sub A235_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A235.MouseDown
ascSel = 235: thisAsc(235)
    End Sub

    Private Sub A236_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A236.MouseDown
ascSel = 236: thisAsc(236)
    End Sub

    Private Sub A237_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A237.MouseDown
ascSel = 237: thisAsc(237)
    End Sub

    Private Sub A238_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A238.MouseDown
ascSel = 238: thisAsc(238)
    End Sub

    Private Sub A239_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A239.MouseDown
ascSel = 239: thisAsc(239)
    End Sub

    Private Sub A240_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A240.MouseDown
ascSel = 240: thisAsc(240)
    End Sub

    Private Sub A241_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A241.MouseDown
ascSel = 241: thisAsc(241)
    End Sub

    Private Sub A242_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A242.MouseDown
ascSel = 242: thisAsc(242)
    End Sub

    Private Sub A243_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A243.MouseDown
ascSel = 243: thisAsc(243)
    End Sub

    Private Sub A244_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A244.MouseDown
ascSel = 244: thisAsc(244)
    End Sub

    Private Sub A245_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A245.MouseDown
ascSel = 245: thisAsc(245)
    End Sub

    Private Sub A246_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A246.MouseDown
ascSel = 246: thisAsc(246)
    End Sub

    Private Sub A247_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A247.MouseDown
' Under Windows-1252, 247 copies U+00F7, the division sign.
ascSel = 247: thisAsc(247)
    End Sub

    Private Sub A248_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A248.MouseDown
ascSel = 248: thisAsc(248)
    End Sub

    Private Sub A249_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A249.MouseDown
ascSel = 249: thisAsc(249)
    End Sub

    Private Sub A250_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A250.MouseDown
ascSel = 250: thisAsc(250)
    End Sub

    Private Sub A251_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A251.MouseDown
ascSel = 251: thisAsc(251)
    End Sub

    Private Sub A252_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A252.MouseDown
ascSel = 252: thisAsc(252)
    End Sub

    Private Sub A253_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A253.MouseDown
ascSel = 253: thisAsc(253)
    End Sub

    Private Sub A254_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A254.MouseDown
' Under Windows-1252, 254 copies U+00FE. Its capital, U+00DE, sits at 222, which is 254 - 32.
ascSel = 254: thisAsc(254)
    End Sub

    ''' <summary>
    ''' Under Windows-1252, 255 copies U+00FF. This last cell follows the same path as every other:
    ''' ascSel gets 255, thisAsc(255) runs, and Chr converts 255 only when Copy is chosen.
    ''' </summary>
    Private Sub A255_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles A255.MouseDown
' 255 is the highest code in the table. It is also the highest single-byte value, so every code a
' cell can store stays within the range Chr accepts without raising ArgumentException.
ascSel = 255: thisAsc(255)
    End Sub


    ''' <summary>
    ''' This is the only place the clipboard is touched. Pressing a cell never changes the
    ''' clipboard. Copying twice without pressing another cell copies the same character again,
    ''' because ascSel is not cleared after use.
    ''' </summary>
    Private Sub KopierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KopierenToolStripMenuItem.Click
        ' Chr converts the Object in ascSel to an Integer at run time. Before any cell has been
        ' pressed, ascSel is still Nothing, which converts to 0 here. For a pressed cell the
        ' result is a one-character string, for example 65 becomes "A". Clipboard.SetText replaces
        ' everything currently on the clipboard and stores the string as Unicode text. A code from
        ' 128 to 255 is first turned into its code-page character by Chr, and it is that Unicode
        ' character, not the raw byte value, that later pastes into other documents. Clipboard
        ' access requires the calling thread to be in single-threaded apartment mode; this handler
        ' runs on the thread that raised the menu item's Click event.
        Clipboard.SetText(Chr(ascSel))
    End Sub
End Class
