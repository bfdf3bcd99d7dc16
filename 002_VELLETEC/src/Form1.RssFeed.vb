Imports System.Drawing.Drawing2D.GraphicsPath
Imports System.Threading
Imports System.Threading.Timer
Imports System.Media
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Bitmap
Imports System.Drawing.Image
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Sub readRSSFeed(url As String)
        'daten aus einem RSS-Feed abrufen
        On Error Resume Next
        ' RSS_failed is set before any download and removed only where the item loop ends. Finding
        ' it still set means the previous call never got that far, so the subscribed URL is
        ' dropped and nothing is fetched.
        If GetSetting("Operation Center Platform", "temporary", "RSS_failed", 0) = 1 Then
            DeleteSetting("Operation Center Platform", "settings", "RSS_URL")
            DeleteSetting("Operation Center Platform", "temporary", "RSS_failed")
            MsgBox("Durch einen Fehler beim Zugriff auf den abonnierten RSS-Feed konnte der Schnellzugriff nicht geladen werden. Möglicherweise wird das verwendete Format nicht unterstützt. Der RSS-Feed wurde deshalb deaktiviert.", vbInformation, Me.Text)
            Exit Sub
        End If
        Dim zaehler As Integer
        Dim u As Integer
        If GetSetting("Operation Center Platform", "settings", "inet_blocked", 0) = 1 Then Exit Sub
        If GetSetting("Operation Center Platform", "settings", "RSS_BLOCKED", 0) = 1 Then
            MsgBox("Die RSS-Funktionalität steht zurzeit nicht zur Verfügung. Besuchen Sie https://www.brisario.com, um weitere Informationen zu erhalten.", MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' Guards against re-entry while a read is running. It is cleared only at the normal end of
        ' the loop.
        If insideReadingFeed = 1 Then Exit Sub
        insideReadingFeed = 1
        SaveSetting("Operation Center Platform", "temporary", "RSS_failed", 1)
        Dim newurl As String
        zaehler = 0
        For u = 1 To Len(url)
            If Strings.Right(Strings.Left(url, u), 1) = "/" Then
                zaehler = zaehler + 1
            End If
            If zaehler = 3 Then
                newurl = Strings.Left(url, u)
                Exit For
            End If
        Next u
        ' Removing any old copy first means File.Exists below only sees this download. Errors from
        ' a missing file are swallowed by On Error Resume Next.
        Kill(WorkDir + "~rssfeedr.tmp")
        My.Computer.Network.DownloadFile(newurl & "robots.txt", WorkDir + "~rssfeedr.tmp", "", "", False, 30000, True)
        Dim filecontentNew As String
        Dim oldcnt As String
        filecontentNew = ""
        oldcnt = ""
        If System.IO.File.Exists(WorkDir + "~rssfeedr.tmp") Then
            FileOpen(1, WorkDir + "~rssfeedr.tmp", OpenMode.Input)
            ' LineInput drops line breaks, so lines are joined with no separator.
            While Not EOF(1)
                oldcnt = LineInput(1)
                filecontentNew = filecontentNew & oldcnt
            End While
            FileClose(1)
            Kill(WorkDir + "~rssfeedr.tmp")
        End If
        ' The opt-out markers are matched case-insensitively anywhere in robots.txt.
        If InStr(filecontentNew, "#disallow_oc_rss_agent", CompareMethod.Text) > 0 Or InStr(filecontentNew, "#disallow_brisario_rss_agents", CompareMethod.Text) > 0 Then
            MsgBox("Der ausgewählte RSS-Feed kann seitens des Betreibers nicht in Operation Center angezeigt werden.", MsgBoxStyle.Critical, Me.Text)
            DeleteSetting("Operation Center Platform", "temporary", "RSS_failed")
            insideReadingFeed = 0
            Exit Sub
        End If
        Kill(WorkDir + "~rssfeed.tmp")
        My.Computer.Network.DownloadFile(url, WorkDir + "~rssfeed.tmp", "", "", False, 30000, True)
        Meldungen.Items.Clear()
        Dim linkStart As Integer
        Dim linkEnde As Integer
        Dim descriptionStart As Integer
        Dim descriptionEnde As Integer
        Dim copyright As String
        Dim titel As String

        Dim z As Integer
        Dim meldungenEnde As Integer
        Dim link As String
        Dim testenStart As Integer
        Dim testenEnd As Integer
        Dim hrefnr As Integer
        Dim von As Integer
        Dim oriz As Integer
        Dim player As SoundPlayer
        oriz = 1
        filecontentNew = ""
        oldcnt = ""
        Dim dateilaenge As Integer = 0
        ' If no file was downloaded, FileLen raises, dateilaenge keeps 0 and the content stays
        ' empty, so the item search below finds nothing.
        dateilaenge = FileLen(WorkDir + "~rssfeed.tmp")
        If dateilaenge = 0 Then
        Else
            FileOpen(1, WorkDir + "~rssfeed.tmp", OpenMode.Input)
            While Not EOF(1)
                oldcnt = LineInput(1)
                filecontentNew &= oldcnt
            End While
            FileClose(1)
        End If
Ersatz:
        Dim text1() As String
        Dim text2() As String
        Dim cnttext As Integer
        ' Entries 1 to 78 are used and index 0 is not. The loop bound at 278 must match the last
        ' entry.
        ReDim text1(100)
        ReDim text2(100)
        ' Replacements run one after another in index order, so order matters. "&amp;auml;" (14)
        ' must come before "&amp;" (22); otherwise 22 would leave "&auml;", and entry 1 has
        ' already run.
        text1(1) = "&auml;"
        text2(1) = "ä"
        text1(2) = "&ouml;"
        text2(2) = "ö"
        text1(3) = "&uuml;"
        text2(3) = "ü"
        text1(4) = "&Auml;"
        text2(4) = "Ä"
        text1(5) = "&Ouml;"
        text2(5) = "Ö"
        text1(6) = "&Uuml;"
        text2(6) = "Ü"
        text1(7) = "&szlig;"
        text2(7) = "ß"
        text1(8) = "&nbsp;"
        text2(8) = " "
        text1(9) = "&quot;"
        text2(9) = """"
        text1(10) = "<![CDATA["
        text2(10) = ""
        text1(11) = "]]>"
        text2(11) = ""
        text1(12) = "![CDATA["
        text2(12) = ""
        text1(13) = "]]"
        text2(13) = ""
        text1(14) = "&amp;auml;"
        text2(14) = "ä"
        text1(15) = "&amp;ouml;"
        text2(15) = "ö"
        text1(16) = "&amp;uuml;"
        text2(16) = "ü"
        text1(17) = "&amp;Auml;"
        text2(17) = "Ä"
        text1(18) = "&amp;Ouml;"
        text2(18) = "Ö"
        text1(19) = "&amp;Uuml;"
        text2(19) = "Ü"
        text1(20) = "&amp;szlig;"
        text2(20) = "ß"
        text1(21) = "&amp;quot;"
        text2(21) = """"
        text1(22) = "&amp;"
        text2(22) = "&"
        text1(23) = "&sect;"
        text2(23) = "§"
        text1(24) = "&reg;"
        text2(24) = "®"
        text1(25) = "&copy;"
        text2(25) = "©"
        text1(26) = "&deg;"
        text2(26) = "°"
        text1(27) = "&#228;"
        text2(27) = "ä"
        text1(28) = "&#246;"
        text2(28) = "ö"
        text1(29) = "&#252;"
        text2(29) = "ü"
        text1(30) = "&lt;"
        text2(30) = "<"
        text1(31) = "&gt;"
        text2(31) = ">"

        ' "&lt;" and "&gt;" (30, 31) run first, so an escaped "&lt;br&gt;" also becomes a line
        ' break here.
        text1(32) = "<br>"
        text2(32) = vbNewLine
        text1(33) = "&#196;"
        text2(33) = "Ä"
        text1(34) = "&#214;"
        text2(34) = "Ö"
        text1(35) = "&#220;"
        text2(35) = "Ü"
        text1(36) = "&#223;"
        text2(36) = "ß"
        text1(37) = "&#34;"
        text2(37) = """"
        text1(38) = "&#160;"
        text2(38) = " "
        text1(39) = "&#38;"
        text2(39) = "&"
        text1(40) = "&#167;"
        text2(40) = "§"
        text1(41) = "&#174;"
        text2(41) = "®"
        text1(42) = "&#169;"
        text2(42) = "©"
        text1(43) = "&#176;"
        text2(43) = "°"
        text1(44) = "&lt;"
        text2(44) = "<"
        text1(45) = "&gt;"
        text2(45) = ">"
        text1(46) = Chr(10)
        text2(46) = ""
        text1(47) = "&#132;"
        text2(47) = """"
        text1(48) = "&#147;"
        text2(48) = """"
        text1(49) = "&#8222;"
        text2(49) = """"
        text1(50) = "&#8221;"
        text2(50) = """"
        text1(51) = "Ã¤"
        text2(51) = "ä"
        text1(52) = "Ã¶"
        text2(52) = "ö"
        text1(53) = "Ã¼"
        text2(53) = "ü"
        text1(54) = "Ãx" & Chr(1)
        text2(54) = "ß"
        text1(55) = "Ã" & Chr(30) & " "
        text2(55) = "Ä"
        text1(56) = "Ã" & Chr(19) & " "
        text2(56) = "Ö"
        text1(57) = "Ã" & Chr(83) & Chr(1)
        text2(57) = "Ü"
        text1(58) = Chr(126) & Chr(1)
        text2(58) = """"
        text1(59) = "â¬"
        text2(59) = """"
        text1(60) = " S" & Chr(1) & " "
        text2(60) = " "
        text1(61) = " S" & Chr(1) & ":"
        text2(61) = ":"
        text1(62) = " S" & Chr(1) & ";"
        text2(62) = ";"
        text1(63) = " S" & Chr(1) & "-"
        text2(63) = "-"
        text1(64) = " S" & Chr(1) & "!"
        text2(64) = "!"
        text1(65) = " S" & Chr(1) & "?"
        text2(65) = "?"
        text1(66) = "<br/>"
        text2(66) = vbNewLine
        text1(67) = "<br />"
        text2(67) = vbNewLine
        text1(68) = "â€ž"
        text2(68) = """"
        text1(69) = "â€œ"
        text2(69) = """"
        text1(70) = "ÃŸ"
        text2(70) = "ß"
        text1(71) = "Ã¨"
        text2(71) = "è"
        text1(72) = "â€" & Chr(147)
        text2(72) = "–"
        text1(73) = "Ãœ"
        text2(73) = "Ü"
        text1(74) = "Ã" & Chr(132)
        text2(74) = "Ä"
        text1(75) = "Ã–"
        text2(75) = "Ö"
        text1(76) = "â€™"
        text2(76) = "´"
        text1(77) = "Ã©"
        text2(77) = "é"
        text1(78) = "â€š"
        text2(78) = "‚"

        For cnttext = 1 To 78
            filecontentNew = Replace(filecontentNew, text1(cnttext), text2(cnttext))
        Next cnttext
        z = 1
        meldungenEnde = 1
        testenStart = 1
        testenEnd = 1
        descriptionStart = 1
        descriptionEnde = 1
        linkStart = 1
        linkEnde = 1
        hrefnr = 1

        testenStart = InStr(1, filecontentNew, "<copyright>", CompareMethod.Text)
        testenEnd = InStr(1, filecontentNew, "</copyright>", CompareMethod.Text)
        copyright = Strings.Right(Strings.Left(filecontentNew, testenEnd), testenEnd - testenStart)
        copyright = copyright.Replace("<![CDATA[", "")
        copyright = copyright.Replace("<![CData[", "")
        copyright = copyright.Replace("<![Cdata[", "")
        copyright = copyright.Replace("<![cdata[", "")
        copyright = copyright.Replace("<![cData[", "")
        copyright = copyright.Replace("<![cDATA[", "")
        copyright = copyright.Replace("]]>", "")
        Dim cnt1 As String
        Dim flag1
        cnt1 = ""
        flag1 = 0
        For von = 1 To Len(copyright)
            If Strings.Right(Strings.Left(copyright, von), 1) = "<" Then flag1 = 0
            If flag1 = 1 Then cnt1 &= Strings.Right(Strings.Left(copyright, von), 1)
            If Strings.Right(Strings.Left(copyright, von), 1) = ">" Then flag1 = 1
        Next von
        copyright = cnt1
        If Len(copyright) > 0 Then
            Label7.Text = "RSS-Feed © " & copyright
        Else
            Label7.Text = ""
        End If
        ' Aligns the label's right edge with the panel's.
        Label7.Left = Panel1.Width - Label7.Width
Weiter:
        oriz = z
        ' Searches for the next "<item>" from z, or for "<entry>" when no item remains.
        z = InStr(z, filecontentNew, "<item>", CompareMethod.Text)
        If z = 0 Then
            z = oriz
            z = InStr(z, filecontentNew, "<entry>", CompareMethod.Text)
        End If
        If z = 0 Then
            Meldungen.SelectedIndex = 0
            If Meldungen.Items.Count = 0 Then
                If url = "" Then
                    Label1.Text = "Noch kein RSS-Feed abonniert"
                    If windowMax = 1 Then Form6.Label1.Text = Label1.Text
                    Label1.Cursor = Cursors.Hand
                    If windowMax = 1 Then Form6.Label1.Cursor = Cursors.Hand
                    receiveOk = 1
                Else
                    Label1.Text = "Fehler beim Abruf des RSS-Feeds"
                    If windowMax = 1 Then Form6.Label1.Text = Label1.Text
                    Label1.Cursor = Cursors.Arrow
                    If windowMax = 1 Then Form6.Label1.Cursor = Cursors.Arrow
                    If receiveOk = 0 Then
                        ' Maps the refresh setting 10, 15, 20 or 30 to a value 3 lower. Other
                        ' values leave refreshCnt unchanged. This is done only while receiveOk is
                        ' still 0.
                        If GetSetting("Operation Center Platform", "settings", "RSS_refresh", "10") = "10" Then refreshCnt = 7
                        If GetSetting("Operation Center Platform", "settings", "RSS_refresh", "10") = "15" Then refreshCnt = 12
                        If GetSetting("Operation Center Platform", "settings", "RSS_refresh", "10") = "20" Then refreshCnt = 17
                        If GetSetting("Operation Center Platform", "settings", "RSS_refresh", "10") = "30" Then refreshCnt = 27
                        receiveOk = 1
                    End If
                    Timer2.Enabled = True
                End If
            Else
                receiveOk = 1
                Label1.Cursor = Cursors.Hand
                If windowMax = 1 Then Form6.Label1.Cursor = Cursors.Hand
                Timer2.Enabled = True
                ' The sound plays whenever at least one item was listed and reg4 is 1, which is
                ' the default.
                If GetSetting("Operation Center Platform", "settings", "reg4", 1) = 1 Then
                    player = New SoundPlayer(HomeDir.ToString & "Platform\Ressourcen\Sound_News")
                    player.Load()
                    player.Play()
                End If
            End If
            ' Clearing the flag marks this read as completed for the check at the top.
            DeleteSetting("Operation Center Platform", "temporary", "RSS_failed")
            insideReadingFeed = 0
            Exit Sub
        Else
            meldungenEnde = InStr(z, filecontentNew, "</item>", CompareMethod.Text)
            If meldungenEnde = 0 Then meldungenEnde = InStr(z, filecontentNew, "</entry>", CompareMethod.Text)
        End If
        testenStart = InStr(z, filecontentNew, "<title>", CompareMethod.Text)
        testenEnd = InStr(z, filecontentNew, "</title>", CompareMethod.Text)
        titel = Strings.Right(Strings.Left(filecontentNew, testenEnd), testenEnd - testenStart)
        linkStart = InStr(z, filecontentNew, "<link>", CompareMethod.Text)
        If linkStart = 0 Then
            ' A link tag with attributes. linkEnde is the ">" closing that tag.
            linkStart = InStr(z, filecontentNew, "<link ", CompareMethod.Text)
            If linkStart > 0 Then
                linkEnde = InStr(linkStart, filecontentNew, ">", CompareMethod.Text)
            End If
        Else
            linkEnde = InStr(z, filecontentNew, "</link>", CompareMethod.Text)
        End If
        ' A link found only past this item's end belongs to the next item: this one has none.
        If meldungenEnde > 0 And linkStart > meldungenEnde Then linkStart = 0
        If linkStart = 0 Then linkEnde = 0

        link = Strings.Right(Strings.Left(filecontentNew, linkEnde), linkEnde - linkStart)

        hrefnr = InStr(1, link, " href", CompareMethod.Text)
        If hrefnr > 0 Then
            link = Strings.Right(link, Len(link) - hrefnr - 5)
            If Strings.Left(link, 1) = " " Then link = Strings.Right(link, Len(link) - 1)
            If Strings.Left(link, 1) = " " Then link = Strings.Right(link, Len(link) - 1)
            If Strings.Left(link, 1) = " " Then link = Strings.Right(link, Len(link) - 1)
            If Strings.Left(link, 1) = "=" Then link = Strings.Right(link, Len(link) - 1)
            If Strings.Left(link, 1) = " " Then link = Strings.Right(link, Len(link) - 1)
            If Strings.Left(link, 1) = " " Then link = Strings.Right(link, Len(link) - 1)
            If Strings.Left(link, 1) = " " Then link = Strings.Right(link, Len(link) - 1)
            If Strings.Left(link, 1) = """" Then link = Strings.Right(link, Len(link) - 1)
            For u = 1 To Len(link)
                If Strings.Right(Strings.Left(link, u), 1) = " " Or Strings.Right(Strings.Left(link, u), 1) = """" Then
                    link = Strings.Left(link, u - 1)
                    Exit For
                End If
            Next u
Ref2:
            ' The leading ">" makes the tag-strip loop keep the whole URL. That loop drops
            ' everything before the first ">".
            link = ">" & link
        End If
        cnt1 = ""
        flag1 = 0
        For von = 1 To Len(titel)
            If Strings.Right(Strings.Left(titel, von), 1) = "<" Then flag1 = 0
            If flag1 = 1 Then cnt1 &= Strings.Right(Strings.Left(titel, von), 1)
            If Strings.Right(Strings.Left(titel, von), 1) = ">" Then flag1 = 1
        Next von
        titel = cnt1
        cnt1 = ""
        flag1 = 0
        For von = 1 To Len(link)
            If Strings.Right(Strings.Left(link, von), 1) = "<" Then flag1 = 0
            If flag1 = 1 Then cnt1 &= Strings.Right(Strings.Left(link, von), 1)
            If Strings.Right(Strings.Left(link, von), 1) = ">" Then flag1 = 1
        Next von
        link = cnt1
        ' Each entry is stored as title, then "#####", then link. The link may be empty.
        Meldungen.Items.Add(titel & "#####" & link)
        ' Moves past the current "<item>" or "<entry>" so the next search finds the following one.
        ' The loop ends only when no further item or entry is found.
        z = z + 4
        GoTo Weiter
    End Sub
End Class
