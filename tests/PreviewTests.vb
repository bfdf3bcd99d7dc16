' OCPreviewExt.exe /xmldoc_preview, started as the main program starts it.
Public Class PreviewTests

    ''' <summary>
    ''' Packs the given XML as the only entry of a new zip and hands the zip to the program through
    ''' the temporary setting. It returns the preview text written to ~preview.tmp, or Nothing when
    ''' no such file appears.
    ''' </summary>
    Private Function Preview(docName As String, entry As String, xml As String) As String
        Dim work = NewDir()
        Dim doc = Path.Combine(NewDir(), docName)
        Using z = ZipFile.Open(doc, ZipArchiveMode.Create)
            ' UTF-8 without a byte order mark, so the entry starts with the XML declaration
            ' itself.
            Using w As New StreamWriter(z.CreateEntry(entry).Open(), New Text.UTF8Encoding(False))
                w.Write(xml)
            End Using
        End Using
        SaveSetting(App, "boot", "workdir", work)
        SaveSetting(App, "temporary", "xmldoc_preview", doc)
        RunProgram("OCPreviewExt.exe", "/xmldoc_preview")
        ' Whatever the document, the program must clear the setting and leave the Preview folder
        ' empty.
        Assert.Equal("", GetSetting(App, "temporary", "xmldoc_preview", ""))
        Assert.Empty(Directory.GetFileSystemEntries(Path.Combine(work, "Preview")))
        Dim tmp = Path.Combine(work, "~preview.tmp")
        Return If(File.Exists(tmp), File.ReadAllText(tmp), Nothing)
    End Function

    <Fact>
    Sub DocxGivesItsParagraphs()
        Dim text = Preview("brief.docx", "word/document.xml",
            "<?xml version=""1.0"" encoding=""UTF-8""?><w:document><w:body><w:p><w:pPr><w:jc w:val=""left""/></w:pPr><w:r><w:t>Erste Zeile, mit Komma</w:t></w:r></w:p>" &
            "<w:p><w:pPr/><w:r><w:t>Grüße aus Köln</w:t></w:r></w:p></w:body></w:document>")
        ' Splitting on both line endings and dropping empty entries lets either line ending pass.
        Assert.Equal({"Erste Zeile, mit Komma", "Grüße aus Köln"}, text.Trim().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries))
    End Sub

    <Fact>
    Sub OdtGivesItsParagraphs()
        Dim text = Preview("brief.odt", "content.xml",
            "<?xml version=""1.0"" encoding=""UTF-8""?><office:document-content><office:body><office:text><text:p text:style-name=""P1"">Erste Zeile</text:p>" &
            "<text:p text:style-name=""P1"">Grüße aus Köln</text:p></office:text></office:body></office:document-content>")
        Assert.Equal({"Erste Zeile", "Grüße aus Köln"}, text.Trim().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries))
    End Sub

    <Fact>
    Sub ZipWithoutDocumentWritesNoPreview()
        ' A zip with no known document entry gives no preview file.
        Assert.Null(Preview("bild.zip", "pictures/a.xml", "<a>nichts</a>"))
    End Sub

End Class
