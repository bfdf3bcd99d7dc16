' Prints the control's own rich text page by page through PrintDocument, letting the rich-edit
' control lay out and draw each page. StartPrinting resets the shared LastPos cursor and applies
' Form8's page settings. Each PrintPage call then renders from LastPos onward, stores where
' drawing stopped and asks for another page until the text is used up.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Public Class PrintHandler
    Inherits RichTextBox

    Private LastPos As Integer

    Private Declare Function SendMessage Lib "USER32" Alias "SendMessageA" _
    (ByVal hWnd As IntPtr, _
    ByVal msg As Integer, _
    ByVal wp As IntPtr, _
    ByVal lp As IntPtr) As IntPtr

    ''' <summary>
    ''' Field order and types follow the native FORMATRANGE layout, because the structure is
    ''' marshalled directly into the message parameter.
    ''' </summary>
    Private Structure FormatRange
        Dim hdc As IntPtr
        Dim hdcTarget As IntPtr
        Dim PrintingDimensions_Left As Integer
        Dim PrintingDimensions_Top As Integer
        Dim PrintingDimensions_Right As Integer
        Dim PrintingDimensions_Bottom As Integer
        Dim PageDimensions_Left As Integer
        Dim PageDimensions_Top As Integer
        Dim PageDimensions_Right As Integer
        Dim PageDimensions_Bottom As Integer
        Dim StartPos As Integer
        Dim EndPos As Integer
    End Structure

    Sub StartPrinting()
        On Error Resume Next
        ' Resetting here makes a repeated print job start again at the first character.
        LastPos = 0
        Me.PrintDocument.DefaultPageSettings = Form8.PageSetupDialog1.PageSettings
        Me.PrintDocument.Print()
    End Sub

    ReadOnly Property PrintDocument() As PrintDocument
        Get
            If DocumentToPrint Is Nothing Then
                DocumentToPrint = New PrintDocument
            End If
            Return DocumentToPrint
        End Get
    End Property

    Private WithEvents DocumentToPrint As PrintDocument

    Private Sub DocumentToPrint_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
    Handles DocumentToPrint.PrintPage
        On Error Resume Next

        Dim Range As FormatRange
        Range.StartPos = LastPos
        Range.EndPos = Me.TextLength
        Range.hdc = e.Graphics.GetHdc
        Range.hdcTarget = Range.hdc

        ' The bounds are in hundredths of an inch and the message expects twips, so each is
        ' multiplied by 14.4; for example, 850 becomes 12240.
        Range.PageDimensions_Top = e.PageBounds.Top * 14.4
        Range.PageDimensions_Bottom = e.PageBounds.Bottom * 14.4
        Range.PageDimensions_Left = e.PageBounds.Left * 14.4
        Range.PageDimensions_Right = e.PageBounds.Right * 14.4

        Range.PrintingDimensions_Top = e.MarginBounds.Top * 14.4
        Range.PrintingDimensions_Bottom = e.MarginBounds.Bottom * 14.4
        Range.PrintingDimensions_Left = e.MarginBounds.Left * 14.4
        Range.PrintingDimensions_Right = e.MarginBounds.Right * 14.4

        Dim lParam As IntPtr = Marshal.AllocCoTaskMem(Marshal.SizeOf(Range))
        Marshal.StructureToPtr(Range, lParam, False)
        Dim wParam As New IntPtr(1)

        ' &H439 is EM_FORMATRANGE. A wParam of 1 makes the control draw instead of only measure,
        ' and the result is the first character that did not fit.
        Dim Result As IntPtr = SendMessage(Me.Handle, &H439, wParam, lParam)
        Marshal.FreeCoTaskMem(lParam)
        e.Graphics.ReleaseHdc(Range.hdc)
        LastPos = Result.ToInt32
        ' For example, with 5000 characters and a page ending at 2100, another page is requested
        ' and starts at 2100.
        If LastPos < Me.TextLength Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If

    End Sub

End Class
