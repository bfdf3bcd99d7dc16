' Downloads an RSS or Atom feed, decodes its entities and markup, and fills the Meldungen list
' with one entry per item, stored as the title, five hash signs, then the link. readRSSFeed sets a
' temporary registry flag before downloading and deletes it on each normal exit, so a flag still
' set on the next call disables the stored feed URL. It first fetches robots.txt from the feed's
' host to look for an opt-out marker, then reads the feed into one string, runs an ordered
' replacement table over it and walks the items with a GoTo loop. The shared fields
' insideReadingFeed, receiveOk, refreshCnt and windowMax tie it to Timer2 and to Form6.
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

    ''' <summary>
    ''' url is the full feed address; an empty url still runs through the download steps and ends in
    ''' the "no feed subscribed" label text.
    ''' </summary>
    Sub readRSSFeed(url As String)
        'daten aus einem RSS-Feed abrufen
        On Error Resume Next
        ' RSS_failed is written at the start of each fetch and deleted only on the normal exit
        ' paths, so a value of 1 here means the previous run never reached one of those exits.
        If GetSetting("Operation Center Platform", "temporary", "RSS_failed", 0) = 1 Then
            DeleteSetting("Operation Center Platform", "settings", "RSS_URL")
            DeleteSetting("Operation Center Platform", "temporary", "RSS_failed")
            MsgBox("Durch einen Fehler beim Zugriff auf den abonnierten RSS-Feed konnte der Schnellzugriff nicht geladen werden. Möglicherweise wird das verwendete Format nicht unterstützt. Der RSS-Feed wurde deshalb deaktiviert.", vbInformation, Me.Text)
            Exit Sub
        End If
        Dim zaehler As Integer
        Dim u As Integer
        ' These checks run before the reentrancy guard is set, so leaving here needs no reset of
        ' insideReadingFeed.
        If GetSetting("Operation Center Platform", "settings", "inet_blocked", 0) = 1 Then Exit Sub
        If GetSetting("Operation Center Platform", "settings", "RSS_BLOCKED", 0) = 1 Then
            MsgBox("Die RSS-Funktionalität steht zurzeit nicht zur Verfügung. Besuchen Sie https://www.brisario.com, um weitere Informationen zu erhalten.", MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' Reentrancy guard; every exit after this point must set insideReadingFeed back to 0, or
        ' later calls return here at once.
        If insideReadingFeed = 1 Then Exit Sub
        insideReadingFeed = 1
        SaveSetting("Operation Center Platform", "temporary", "RSS_failed", 1)
        Dim newurl As String
        zaehler = 0
        ' Keeps the url up to and including its third slash; for a url of the form scheme, two
        ' slashes, host, slash, path, that is scheme and host with a trailing slash, to which
        ' robots.txt is appended. If the url has fewer than three slashes, newurl stays empty.
        For u = 1 To Len(url)
            If Strings.Right(Strings.Left(url, u), 1) = "/" Then
                zaehler = zaehler + 1
            End If
            If zaehler = 3 Then
                newurl = Strings.Left(url, u)
                Exit For
            End If
        Next u
        ' The old temp file is removed first so that, if the download fails, File.Exists below is
        ' false and no stale robots.txt is read.
        Kill(WorkDir + "~rssfeedr.tmp")
        My.Computer.Network.DownloadFile(newurl & "robots.txt", WorkDir + "~rssfeedr.tmp", "", "", False, 30000, True)
        Dim filecontentNew As String
        Dim feedLine As String
        filecontentNew = ""
        feedLine = ""
        If System.IO.File.Exists(WorkDir + "~rssfeedr.tmp") Then
            ' Lines are joined with nothing between them, so the later tag searches work on one
            ' long string.
            FileOpen(1, WorkDir + "~rssfeedr.tmp", OpenMode.Input)
            While Not EOF(1)
                feedLine = LineInput(1)
                filecontentNew = filecontentNew & feedLine
            End While
            FileClose(1)
            Kill(WorkDir + "~rssfeedr.tmp")
        End If
        ' The markers are matched case-insensitively anywhere in robots.txt; finding either one
        ' aborts the fetch and clears both the failure flag and the guard.
        If InStr(filecontentNew, "#disallow_oc_rss_agent", CompareMethod.Text) > 0 Or InStr(filecontentNew, "#disallow_brisario_rss_agents", CompareMethod.Text) > 0 Then
            MsgBox("Der ausgewählte RSS-Feed kann seitens des Betreibers nicht in Operation Center angezeigt werden.", MsgBoxStyle.Critical, Me.Text)
            DeleteSetting("Operation Center Platform", "temporary", "RSS_failed")
            insideReadingFeed = 0
            Exit Sub
        End If
        ' Same pattern as for robots.txt: the old file is deleted so a failed download leaves no
        ' previous feed behind.
        Kill(WorkDir + "~rssfeed.tmp")
        My.Computer.Network.DownloadFile(url, WorkDir + "~rssfeed.tmp", "", "", False, 30000, True)
        ' The list is cleared before parsing, so after the parse an empty list means no item was
        ' found.
        Meldungen.Items.Clear()
        Dim linkStart As Integer
        Dim linkEnde As Integer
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
        feedLine = ""
        Dim dateilaenge As Integer = 0
        dateilaenge = FileLen(WorkDir + "~rssfeed.tmp")
        ' An empty file leaves filecontentNew as "", which finds no item and leads to the error
        ' text unless url is empty.
        If dateilaenge = 0 Then
        Else
            FileOpen(1, WorkDir + "~rssfeed.tmp", OpenMode.Input)
            While Not EOF(1)
                feedLine = LineInput(1)
                filecontentNew &= feedLine
            End While
            FileClose(1)
        End If
Ersatz:
        Dim searchFor() As String
        Dim replaceWith() As String
        Dim cnttext As Integer
        ' Entries 1 to 78 are used and index 0 is not. The loop bound at 78 must match the last
        ' entry.
        ReDim searchFor(100)
        ReDim replaceWith(100)
        ' Replacements run one after another in index order, so order matters. "&amp;auml;" (14)
        ' must come before "&amp;" (22); otherwise 22 would leave "&auml;", and entry 1 has
        ' already run.
        searchFor(1) = "&auml;"
        replaceWith(1) = "ä"
        searchFor(2) = "&ouml;"
        replaceWith(2) = "ö"
        searchFor(3) = "&uuml;"
        replaceWith(3) = "ü"
        searchFor(4) = "&Auml;"
        replaceWith(4) = "Ä"
        searchFor(5) = "&Ouml;"
        replaceWith(5) = "Ö"
        searchFor(6) = "&Uuml;"
        replaceWith(6) = "Ü"
        searchFor(7) = "&szlig;"
        replaceWith(7) = "ß"
        searchFor(8) = "&nbsp;"
        replaceWith(8) = " "
        searchFor(9) = "&quot;"
        replaceWith(9) = """"
        searchFor(10) = "<![CDATA["
        replaceWith(10) = ""
        searchFor(11) = "]]>"
        replaceWith(11) = ""
        searchFor(12) = "![CDATA["
        replaceWith(12) = ""
        searchFor(13) = "]]"
        replaceWith(13) = ""
        searchFor(14) = "&amp;auml;"
        replaceWith(14) = "ä"
        searchFor(15) = "&amp;ouml;"
        replaceWith(15) = "ö"
        searchFor(16) = "&amp;uuml;"
        replaceWith(16) = "ü"
        searchFor(17) = "&amp;Auml;"
        replaceWith(17) = "Ä"
        searchFor(18) = "&amp;Ouml;"
        replaceWith(18) = "Ö"
        searchFor(19) = "&amp;Uuml;"
        replaceWith(19) = "Ü"
        searchFor(20) = "&amp;szlig;"
        replaceWith(20) = "ß"
        searchFor(21) = "&amp;quot;"
        replaceWith(21) = """"
        searchFor(22) = "&amp;"
        replaceWith(22) = "&"
        searchFor(23) = "&sect;"
        replaceWith(23) = "§"
        searchFor(24) = "&reg;"
        replaceWith(24) = "®"
        searchFor(25) = "&copy;"
        replaceWith(25) = "©"
        searchFor(26) = "&deg;"
        replaceWith(26) = "°"
        searchFor(27) = "&#228;"
        replaceWith(27) = "ä"
        searchFor(28) = "&#246;"
        replaceWith(28) = "ö"
        searchFor(29) = "&#252;"
        replaceWith(29) = "ü"
        searchFor(30) = "&lt;"
        replaceWith(30) = "<"
        searchFor(31) = "&gt;"
        replaceWith(31) = ">"

        ' "&lt;" and "&gt;" (30, 31) run first, so an escaped "&lt;br&gt;" also becomes a line
        ' break here.
        searchFor(32) = "<br>"
        replaceWith(32) = vbNewLine
        searchFor(33) = "&#196;"
        replaceWith(33) = "Ä"
        searchFor(34) = "&#214;"
        replaceWith(34) = "Ö"
        searchFor(35) = "&#220;"
        replaceWith(35) = "Ü"
        searchFor(36) = "&#223;"
        replaceWith(36) = "ß"
        searchFor(37) = "&#34;"
        replaceWith(37) = """"
        searchFor(38) = "&#160;"
        replaceWith(38) = " "
        searchFor(39) = "&#38;"
        replaceWith(39) = "&"
        searchFor(40) = "&#167;"
        replaceWith(40) = "§"
        searchFor(41) = "&#174;"
        replaceWith(41) = "®"
        searchFor(42) = "&#169;"
        replaceWith(42) = "©"
        searchFor(43) = "&#176;"
        replaceWith(43) = "°"
        ' Entries 44 and 45 catch doubly escaped text: "&amp;lt;" becomes "&lt;" at entry 22,
        ' after 30 has run, and becomes "<" here.
        searchFor(44) = "&lt;"
        replaceWith(44) = "<"
        searchFor(45) = "&gt;"
        replaceWith(45) = ">"
        ' LineInput already drops line ends, so this only removes stray line-feed characters left
        ' inside a line.
        searchFor(46) = Chr(10)
        replaceWith(46) = ""
        searchFor(47) = "&#132;"
        replaceWith(47) = """"
        searchFor(48) = "&#147;"
        replaceWith(48) = """"
        searchFor(49) = "&#8222;"
        replaceWith(49) = """"
        searchFor(50) = "&#8221;"
        replaceWith(50) = """"
        searchFor(51) = "Ã¤"
        replaceWith(51) = "ä"
        searchFor(52) = "Ã¶"
        replaceWith(52) = "ö"
        searchFor(53) = "Ã¼"
        replaceWith(53) = "ü"
        searchFor(54) = "Ãx" & Chr(1)
        replaceWith(54) = "ß"
        searchFor(55) = "Ã" & Chr(30) & " "
        replaceWith(55) = "Ä"
        searchFor(56) = "Ã" & Chr(19) & " "
        replaceWith(56) = "Ö"
        searchFor(57) = "Ã" & Chr(83) & Chr(1)
        replaceWith(57) = "Ü"
        searchFor(58) = Chr(126) & Chr(1)
        replaceWith(58) = """"
        searchFor(59) = "â¬"
        replaceWith(59) = """"
        searchFor(60) = " S" & Chr(1) & " "
        replaceWith(60) = " "
        searchFor(61) = " S" & Chr(1) & ":"
        replaceWith(61) = ":"
        searchFor(62) = " S" & Chr(1) & ";"
        replaceWith(62) = ";"
        searchFor(63) = " S" & Chr(1) & "-"
        replaceWith(63) = "-"
        searchFor(64) = " S" & Chr(1) & "!"
        replaceWith(64) = "!"
        searchFor(65) = " S" & Chr(1) & "?"
        replaceWith(65) = "?"
        searchFor(66) = "<br/>"
        replaceWith(66) = vbNewLine
        searchFor(67) = "<br />"
        replaceWith(67) = vbNewLine
        searchFor(68) = "â€ž"
        replaceWith(68) = """"
        searchFor(69) = "â€œ"
        replaceWith(69) = """"
        searchFor(70) = "ÃŸ"
        replaceWith(70) = "ß"
        searchFor(71) = "Ã¨"
        replaceWith(71) = "è"
        searchFor(72) = "â€" & Chr(147)
        replaceWith(72) = "–"
        searchFor(73) = "Ãœ"
        replaceWith(73) = "Ü"
        searchFor(74) = "Ã" & Chr(132)
        replaceWith(74) = "Ä"
        searchFor(75) = "Ã–"
        replaceWith(75) = "Ö"
        searchFor(76) = "â€™"
        replaceWith(76) = "´"
        searchFor(77) = "Ã©"
        replaceWith(77) = "é"
        searchFor(78) = "â€š"
        replaceWith(78) = "‚"

        ' Replace with its default compare is case-sensitive, so "&Auml;" and "&auml;" need
        ' separate entries and only the exact spellings in the table are changed.
        For cnttext = 1 To 78
            filecontentNew = Replace(filecontentNew, searchFor(cnttext), replaceWith(cnttext))
        Next cnttext
        z = 1
        meldungenEnde = 1
        testenStart = 1
        testenEnd = 1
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
        Dim untagged As String
        Dim inText
        untagged = ""
        inText = 0
        ' Copies only the characters between a ">" and the next "<". Because inText starts at 0,
        ' everything before the first ">" is dropped, which removes the leading tag name left by
        ' the slice.
        For von = 1 To Len(copyright)
            If Strings.Right(Strings.Left(copyright, von), 1) = "<" Then inText = 0
            If inText = 1 Then untagged &= Strings.Right(Strings.Left(copyright, von), 1)
            If Strings.Right(Strings.Left(copyright, von), 1) = ">" Then inText = 1
        Next von
        copyright = untagged
        If Len(copyright) > 0 Then
            Label7.Text = "RSS-Feed © " & copyright
        Else
            Label7.Text = ""
        End If
        ' Keeps the label's right edge at Panel1's right edge whatever the text length.
        Label7.Left = Panel1.Width - Label7.Width
Weiter:
        ' Loop head: z is where the search for the next item starts, and oriz keeps it so the Atom
        ' fallback below searches from the same place.
        oriz = z
        z = InStr(z, filecontentNew, "<item>", CompareMethod.Text)
        If z = 0 Then
            z = oriz
            z = InStr(z, filecontentNew, "<entry>", CompareMethod.Text)
        End If
        ' No further item: the list is finished and the method reports status and exits.
        ' SelectedIndex = 0 on an empty list raises an error, which On Error Resume Next skips.
        If z = 0 Then
            Meldungen.SelectedIndex = 0
            If Meldungen.Items.Count = 0 Then
                ' An empty url is treated as "no feed subscribed" and not as an error, and the
                ' hand cursor marks Label1 as clickable.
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
                    ' Only when receiveOk is still 0, refreshCnt is set to the configured
                    ' RSS_refresh value minus three (10 gives 7, 15 gives 12, 20 gives 17, 30
                    ' gives 27); other values leave it unchanged.
                    If receiveOk = 0 Then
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
                ' reg4 defaults to 1, so the news sound plays after a successful parse unless the
                ' setting has been set to something else.
                If GetSetting("Operation Center Platform", "settings", "reg4", 1) = 1 Then
                    player = New SoundPlayer(HomeDir.ToString & "Platform\Ressourcen\Sound_News")
                    player.Load()
                    player.Play()
                End If
            End If
            ' Both exits through this block clear the failure flag and release the guard.
            DeleteSetting("Operation Center Platform", "temporary", "RSS_failed")
            insideReadingFeed = 0
            Exit Sub
        Else
            ' The end of the item bounds only the link check below; title and link are still
            ' searched from z onwards.
            meldungenEnde = InStr(z, filecontentNew, "</item>", CompareMethod.Text)
            If meldungenEnde = 0 Then meldungenEnde = InStr(z, filecontentNew, "</entry>", CompareMethod.Text)
        End If
        testenStart = InStr(z, filecontentNew, "<title>", CompareMethod.Text)
        testenEnd = InStr(z, filecontentNew, "</title>", CompareMethod.Text)
        titel = Strings.Right(Strings.Left(filecontentNew, testenEnd), testenEnd - testenStart)
        linkStart = InStr(z, filecontentNew, "<link>", CompareMethod.Text)
        ' RSS puts the address between <link> tags, while Atom uses a <link ...> element with the
        ' address in an attribute; in that case linkEnde is the ">" that closes the element.
        If linkStart = 0 Then
            linkStart = InStr(z, filecontentNew, "<link ", CompareMethod.Text)
            If linkStart > 0 Then
                linkEnde = InStr(linkStart, filecontentNew, ">", CompareMethod.Text)
            End If
        Else
            linkEnde = InStr(z, filecontentNew, "</link>", CompareMethod.Text)
        End If
        ' A link found only past this item's end belongs to the next item: this one has none.
        If meldungenEnde > 0 And linkStart > meldungenEnde Then linkStart = 0
        ' With both positions at 0, the slice below yields "" and the item is added with an empty
        ' link.
        If linkStart = 0 Then linkEnde = 0

        link = Strings.Right(Strings.Left(filecontentNew, linkEnde), linkEnde - linkStart)

        ' Only the attribute form contains " href". The Right call drops everything up to and
        ' including the character after " href", then up to three spaces, an "=", up to three
        ' spaces and an opening quote are trimmed, and the text is cut at the next space or quote.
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
            ' For a slice such as link href="a/b"/> the steps above leave a/b. The ">" prefix is
            ' needed because the untag loop keeps nothing before the first ">", which would
            ' otherwise return an empty link.
            link = ">" & link
        End If
        untagged = ""
        inText = 0
        For von = 1 To Len(titel)
            If Strings.Right(Strings.Left(titel, von), 1) = "<" Then inText = 0
            If inText = 1 Then untagged &= Strings.Right(Strings.Left(titel, von), 1)
            If Strings.Right(Strings.Left(titel, von), 1) = ">" Then inText = 1
        Next von
        titel = untagged
        untagged = ""
        inText = 0
        ' For the <link> form the slice is "link>address<", which this loop reduces to the address
        ' alone.
        For von = 1 To Len(link)
            If Strings.Right(Strings.Left(link, von), 1) = "<" Then inText = 0
            If inText = 1 Then untagged &= Strings.Right(Strings.Left(link, von), 1)
            If Strings.Right(Strings.Left(link, von), 1) = ">" Then inText = 1
        Next von
        link = untagged
        ' Readers of the list split each entry at "#####", so a title containing that sequence
        ' would split in the wrong place.
        Meldungen.Items.Add(titel & "#####" & link)
        ' Moving four characters past the start of the current "<item>" or "<entry>" makes the
        ' next InStr find the following item, so each item is added once and the loop ends when no
        ' further tag exists.
        z = z + 4
        GoTo Weiter
    End Sub
End Class
