''' <summary>
''' Prints either a text document or an image handed over through registry settings under "Operation
''' Center Platform", then ends the application. Drucken loads "~print.rtf" or "~print.txt" from the
''' stored work directory into RichTextBox1, deletes both files and runs the page setup and print
''' dialogs. DruckenImg loads the image named by the "printimg" setting and prints PrintDocument1,
''' whose PrintPage handler centres and scales it. Each method keeps the chosen orientation in its
''' own setting for the next run, and either one ends the process when a dialog is cancelled.
''' </summary>
Public Class Form8

    Public Sub Drucken()

        On Error Resume Next
        DeleteSetting("Operation Center Platform", "OC_Acc", "md5_param")

        Dim workdir As String
        ' The directory is joined to the file names with no separator added, so it must end with
        ' one; an empty value ends the process at once.
        workdir = GetSetting("Operation Center Platform", "boot", "workdir", "")
        If workdir = "" Then
            End
        End If

        RichTextBox1.Clear()

        ' The RTF file is used when both exist; if neither exists, On Error Resume Next skips the
        ' load error and the box stays empty.
        If My.Computer.FileSystem.FileExists(workdir & "~print.rtf") = True Then
            RichTextBox1.LoadFile(workdir & "~print.rtf", RichTextBoxStreamType.RichText)
        Else
            RichTextBox1.LoadFile(workdir & "~print.txt", RichTextBoxStreamType.PlainText)
        End If

        ' Both temporary files are removed on every call; On Error Resume Next skips the error
        ' from deleting a file that is not there.
        Kill(workdir & "~print.rtf")
        Kill(workdir & "~print.txt")


        PrintDialog1.Document = RichTextBox1.PrintDocument


        ' Zuerst die Seitenformat-Abfrage einblenden
        PageSetupDialog1.Document = PrintDocument1

        ' The setting defaults to 0, so portrait is preselected until a landscape choice has been
        ' saved.
        If GetSetting("Operation Center Platform", "Settings", "Print_Orientation", 0) = 1 Then
            PageSetupDialog1.PageSettings.Landscape = True
        Else
            PageSetupDialog1.PageSettings.Landscape = False
        End If

        ' Cancelling page setup ends the application without printing.
        If PageSetupDialog1.ShowDialog() = DialogResult.OK Then

        Else
            End
            Application.Exit()
            Exit Sub
        End If

        ' Stores the orientation picked in the dialog for the next call.
        If PageSetupDialog1.PageSettings.Landscape = True Then
            SaveSetting("Operation Center Platform", "Settings", "Print_Orientation", 1)
        Else
            SaveSetting("Operation Center Platform", "Settings", "Print_Orientation", 0)
        End If

        ' Dann das Druck-Dialog  aufrufen
        If PrintDialog1.ShowDialog() = DialogResult.Cancel Then End

        RichTextBox1.StartPrinting()

        End

    End Sub

    Public Sub DruckenImg()

        On Error Resume Next

        ' An empty or stale path fails the existence check, so the error is shown and the
        ' application quits.
        Dim imagePath As String = GetSetting("Operation Center Platform", "OC_Acc", "printimg", "")

        If IO.File.Exists(imagePath) = False Then
            MsgBox("Es trat ein Fehler auf.", vbCritical, "Drucken")
            End
            Application.Exit()
            Exit Sub
        End If

        PictureBox1.Image = Image.FromFile(imagePath)
        ' Because errors are skipped, a file that cannot be read as an image leaves Image as
        ' Nothing, which is caught here.
        If PictureBox1.Image Is Nothing Then MsgBox("Es trat ein Fehler auf.", vbCritical, "Drucken") : End

        ' The image path is used only once, so the next run does not print the same image again.
        DeleteSetting("Operation Center Platform", "OC_Acc", "printimg")
        DeleteSetting("Operation Center Platform", "OC_Acc", "md5_param")

        ' Zuerst die Seitenformat-Abfrage einblenden
        PageSetupDialog1.Document = PrintDocument1

        If GetSetting("Operation Center Platform", "Settings", "Print_Orientation_Img", 0) = 1 Then
            PageSetupDialog1.PageSettings.Landscape = True
        Else
            PageSetupDialog1.PageSettings.Landscape = False
        End If


        If PageSetupDialog1.ShowDialog() = DialogResult.OK Then

            ' Dann das Druck-Dialog  aufrufen
            If PrintDialog1.ShowDialog() = DialogResult.OK Then

                If PageSetupDialog1.PageSettings.Landscape = True Then
                    SaveSetting("Operation Center Platform", "Settings", "Print_Orientation_Img", 1)
                    PrintDocument1.DefaultPageSettings.Landscape = True
                Else
                    SaveSetting("Operation Center Platform", "Settings", "Print_Orientation_Img", 0)
                    PrintDocument1.DefaultPageSettings.Landscape = False
                End If


                PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
                PrintDocument1.PrinterSettings.PrinterName = PrintDialog1.PrinterSettings.PrinterName
                PrintDocument1.Print()
                Me.Close()
            End If

        End If

        ' Reached after printing, and also when either dialog is cancelled, in which case nothing
        ' is printed.
        Application.Exit()

    End Sub

    Private Sub Form8_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        On Error Resume Next

        ' The image fills 85% of the page width and is centred. With 850x1100 bounds and a 400x300
        ' image: width 850-127=723, height 723/1.333≈542, left 425-361=64, top 550-271=279.
        Dim imageWidth As Integer = PageSetupDialog1.PageSettings.Bounds.Width - Fix(PageSetupDialog1.PageSettings.Bounds.Width * 0.15)
        Dim imageHeight As Integer = imageWidth / (PictureBox1.Image.Width / PictureBox1.Image.Height)
        Dim imageLeft As Integer = (PageSetupDialog1.PageSettings.Bounds.Width / 2) - Fix(imageWidth / 2)
        Dim imageTop As Integer

        ' If the image is too tall, it is refitted to 85% of the page height instead. A 300x900
        ' image gives a height of 2169, which is over 1100-128=972, so height becomes 935, width
        ' 312 and left 269.
        If imageHeight > (PageSetupDialog1.PageSettings.Bounds.Height - imageLeft * 2) Then

            imageHeight = PageSetupDialog1.PageSettings.Bounds.Height - Fix(PageSetupDialog1.PageSettings.Bounds.Height * 0.15)
            imageWidth = imageHeight / (PictureBox1.Image.Height / PictureBox1.Image.Width)
            imageLeft = (PageSetupDialog1.PageSettings.Bounds.Width) / 2 - Fix(imageWidth / 2)

        End If

        imageTop = PageSetupDialog1.PageSettings.Bounds.Height / 2 - Fix(imageHeight / 2)

        e.Graphics.DrawImage(PictureBox1.Image, imageLeft, imageTop, imageWidth, imageHeight)


    End Sub

End Class
