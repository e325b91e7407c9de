' Each test drives a real Form1 as a user would: it clicks its buttons and answers the dialogs
' they open. Form1 saves to c:\testN.docx, which under Mono is a file of that name in the current
' folder, so each test works in its own temporary folder.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly previousFolder As String = Environment.CurrentDirectory
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As New WindowsApplication1.Form1()
    ' The text of each message box that came, in order.
    Private ReadOnly messages As New List(Of String)
    ' The timer waiting for the next dialog of a click.
    Private watcher As Timer

    Shared Sub New()
        ' Mono's file dialog falls back to the desktop folder when the folder it showed last, an
        ' earlier test's, is gone. Such a machine may have no desktop folder.
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Path.GetTempPath())
    End Sub

    Public Sub New()
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        Environment.CurrentDirectory = previousFolder
        Directory.Delete(folder, True)
    End Sub

    ' Clicks the button and answers each dialog it opens.
    Private Sub Click(ByVal button As String, Optional ByVal fileName As String = Nothing)
        Answer(fileName)
        CType(form.Controls.Find(button, True)(0), Button).PerformClick()
        watcher.Dispose()
    End Sub

    ' Waits for the next dialog and answers it: a message box is read and closed with OK; the file
    ' dialog gets fileName typed and Open pressed, or Cancel when there is none. A timer does not
    ' tick while its own Tick runs, so each answer starts a new one for a dialog it may open.
    Private Sub Answer(ByVal fileName As String)
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialogs = Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form AndAlso f.Visible).ToList()
                If dialogs.Count = 0 Then Return
                timer.Dispose()
                Answer(fileName)
                Dim dialog = dialogs.Last()
                Dim buttons = dialog.Controls.OfType(Of Button)()
                Dim nameBox = dialog.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                If nameBox IsNot Nothing Then
                    If fileName IsNot Nothing Then nameBox.Text = fileName
                    buttons.First(Function(b) b.Text = If(fileName Is Nothing, "Cancel", "Open")).PerformClick()
                Else
                    messages.Add(CStr(dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(dialog)))
                    buttons.First().PerformClick()
                End If
            End Sub
        timer.Start()
        watcher = timer
    End Sub

    Private Function Box(ByVal name As String) As TextBox
        Return CType(form.Controls.Find(name, True)(0), TextBox)
    End Function

    Private Function MakeImage(ByVal name As String, ByVal width As Integer, ByVal height As Integer, ByVal format As System.Drawing.Imaging.ImageFormat) As String
        Using bitmap As New System.Drawing.Bitmap(width, height)
            bitmap.Save(name, format)
        End Using
        Return Path.Combine(folder, name)
    End Function

    ' The pages of a saved document, each paragraph as its image's type and size in pixels at
    ' 96 dpi, or as its text followed by the formats of its characters.
    Private Function Pages(ByVal file As String) As String()()
        Dim result As New List(Of List(Of String))
        Using document = WordprocessingDocument.Open(file, False)
            For Each paragraph In document.MainDocumentPart.Document.Body.Elements(Of Paragraph)()
                If result.Count = 0 OrElse paragraph.ParagraphProperties?.PageBreakBefore IsNot Nothing Then result.Add(New List(Of String))
                Dim inline = paragraph.Descendants(Of DocumentFormat.OpenXml.Drawing.Wordprocessing.Inline)().FirstOrDefault()
                If inline IsNot Nothing Then
                    Dim blip = inline.Descendants(Of DocumentFormat.OpenXml.Drawing.Blip)().First()
                    result.Last().Add($"{document.MainDocumentPart.GetPartById(blip.Embed).ContentType} {inline.Extent.Cx.Value \ 9525}x{inline.Extent.Cy.Value \ 9525}")
                ElseIf paragraph.InnerText = "" Then
                    result.Last().Add("")
                Else
                    Dim formats = paragraph.Elements(Of Run)().Select(
                        Function(r) $"{r.RunProperties.RunFonts.Ascii} {CInt(r.RunProperties.FontSize.Val) / 2}pt {r.RunProperties.Color.Val} on {r.RunProperties.Shading.Fill}" &
                            If(r.RunProperties.Bold IsNot Nothing, " bold", "") & If(r.RunProperties.Italic IsNot Nothing, " italic", "") &
                            If(r.RunProperties.Underline?.Val?.Value = UnderlineValues.Single, " underline", ""))
                    result.Last().Add($"{paragraph.InnerText} ({String.Join("; ", formats.Distinct())})")
                End If
            Next
        End Using
        Return result.Select(Function(page) page.ToArray()).ToArray()
    End Function

    <Fact>
    Public Sub Button1WritesFourFormattedLinesOnOnePage()
        Click("Button1")

        Assert.Equal({"save c:\test1.docx completed"}, messages)
        Assert.Equal(New String()() {New String() {
            "This is text1 (Arial 10pt FF0000 on FFFFFF)",
            "This is text2 (Arial 10pt FF0000 on FFFFFF bold)",
            "This is text3 (Arial 20pt FF0000 on 00FFFF bold)",
            "This is text4 (Arial 20pt FFFF00 on 00FFFF bold italic underline)"}}, Pages("c:\test1.docx"))
    End Sub

    <Fact>
    Public Sub Button5PutsTheSecondLineOnPage2AfterAnEmptyLine()
        Click("Button5")

        Assert.Equal({"save c:\test2.docx completed"}, messages)
        Assert.Equal(New String()() {
            New String() {"This is text1 (Arial 10pt FF0000 on FFFFFF)"},
            New String() {"", "This is text2 (Arial 10pt FF0000 on FFFFFF bold)"}}, Pages("c:\test2.docx"))
    End Sub

    <Fact>
    Public Sub Button6FillsTheImageBoxAndCancelLeavesIt()
        Dim image = MakeImage("picked.png", 4, 4, System.Drawing.Imaging.ImageFormat.Png)

        Click("Button6", image)
        Assert.Equal(image, Box("TextImage").Text)
        Click("Button6")
        Assert.Equal(image, Box("TextImage").Text)
    End Sub

    <Fact>
    Public Sub Button7AsksForAnImageThenWritesTheImageAboveTheLine()
        Click("Button7")
        Assert.Equal({"Please select the image"}, messages)
        Assert.False(File.Exists("c:\test3.docx"))

        Box("TextImage").Text = MakeImage("photo.jpg", 30, 20, System.Drawing.Imaging.ImageFormat.Jpeg)
        Click("Button7")
        Assert.Equal(New String()() {New String() {"image/jpeg 30x20", "This is text1 (Arial 10pt FF0000 on FFFFFF)"}}, Pages("c:\test3.docx"))
    End Sub

    <Fact>
    Public Sub Button7WritesOnlyTheLineWhenTheFileIsNoImage()
        File.WriteAllText("notes.tif", "not an image")
        Box("TextImage").Text = Path.Combine(folder, "notes.tif")

        Click("Button7")

        Assert.Equal({"save c:\test3.docx completed"}, messages)
        Assert.Equal(New String()() {New String() {"This is text1 (Arial 10pt FF0000 on FFFFFF)"}}, Pages("c:\test3.docx"))
    End Sub

    <Fact>
    Public Sub Button8AndButton9EachFillTheirOwnBox()
        Dim first = MakeImage("first.png", 4, 4, System.Drawing.Imaging.ImageFormat.Png)
        Dim second = MakeImage("second.png", 4, 4, System.Drawing.Imaging.ImageFormat.Png)

        Click("Button8", first)
        Click("Button9", second)

        Assert.Equal(first, Box("TextImage1").Text)
        Assert.Equal(second, Box("TextImage2").Text)
    End Sub

    <Fact>
    Public Sub Button10AsksForEachImageThenPutsOneImageAndLineOnEachPage()
        Dim first = MakeImage("first.png", 40, 20, System.Drawing.Imaging.ImageFormat.Png)
        Dim second = MakeImage("second.tif", 10, 30, System.Drawing.Imaging.ImageFormat.Tiff)

        Box("TextImage2").Text = second
        Click("Button10")
        Box("TextImage1").Text = first
        Box("TextImage2").Text = ""
        Click("Button10")
        Assert.Equal({"Please select the image 1", "Please select the image 2"}, messages)
        Assert.False(File.Exists("c:\test4.docx"))

        Box("TextImage2").Text = second
        Click("Button10")
        Assert.Equal(New String()() {
            New String() {"image/png 40x20", "This is text1 (Arial 10pt FF0000 on FFFFFF)"},
            New String() {"image/tiff 10x30", "This is text2 (Arial 10pt FF0000 on FFFFFF)"}}, Pages("c:\test4.docx"))
    End Sub

    <Fact>
    Public Sub AFailedSaveShowsNoMessageAndLeavesNothingForTheNextSave()
        Directory.CreateDirectory("c:\test1.docx")

        Click("Button1")
        Click("Button5")

        Assert.Equal({"save c:\test2.docx completed"}, messages)
        Dim saved = Pages("c:\test2.docx")
        Assert.Equal(2, saved.Length)
        Assert.Equal(New String() {"This is text1 (Arial 10pt FF0000 on FFFFFF)"}, saved(0))
    End Sub
End Class
