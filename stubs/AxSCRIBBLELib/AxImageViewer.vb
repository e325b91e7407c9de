' Stand-in for AxSCRIBBLELib.AxImageViewer, the Windows Forms wrapper that the ActiveX importer
' generates on Windows for the ImageViewer control (SCRIBBLELib.ImageViewerClass). Neither ActiveX
' nor the control can be had here, so this plain Control holds only what Form1 uses, and its Docx
' members do their work with DocumentFormat.OpenXml.
Public Class AxImageViewer
    Inherits System.Windows.Forms.Control
    Implements System.ComponentModel.ISupportInitialize

    ' The document being built: characters by page index, line index and position in the line,
    ' and the images in the order they were added, one per page, each as its bytes, its content
    ' type, and its width and height in EMUs.
    Private pages As New Dictionary(Of Integer, Dictionary(Of Integer, SortedDictionary(Of Integer, Run)))
    Private images As New List(Of Tuple(Of Byte(), String, Long, Long))

    ''' <summary>
    ''' OcxState is a plain property here, so an assigned state is only kept; in a wrapper derived
    ''' from AxHost, the state is loaded into the ActiveX control when that control is created.
    ''' </summary>
    Public Property OcxState As System.Windows.Forms.AxHost.State

    ''' <summary>
    ''' Both initialization methods are empty in this stub, so nothing is deferred or created. In a
    ''' wrapper derived from AxHost, EndInit is where the underlying ActiveX control gets created
    ''' once the form's designer code has set its properties.
    ''' </summary>
    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub

    Public Function DocxAddChar(ByVal iPageNo As Short, ByVal strChar As String, ByVal iCol As Integer, ByVal iRow As Integer, ByVal strFontName As String, ByVal iFontSize As Short, ByVal iBgColorR As Short, ByVal iBgColorG As Short, ByVal iBgColorB As Short, ByVal iFgColorR As Short, ByVal iFgColorG As Short, ByVal iFgColorB As Short, ByVal bBold As Boolean, ByVal bItalic As Boolean, ByVal bUnderline As Boolean) As Boolean
        Dim properties As New RunProperties()
        properties.RunFonts = New RunFonts() With {.Ascii = strFontName, .HighAnsi = strFontName, .ComplexScript = strFontName}
        If bBold Then properties.Bold = New Bold()
        If bItalic Then properties.Italic = New Italic()
        properties.Color = New Color() With {.Val = String.Format("{0:X2}{1:X2}{2:X2}", iFgColorR, iFgColorG, iFgColorB)}
        properties.FontSize = New FontSize() With {.Val = (iFontSize * 2).ToString()}
        If bUnderline Then properties.Underline = New Underline() With {.Val = UnderlineValues.Single}
        properties.Shading = New Shading() With {.Val = ShadingPatternValues.Clear, .Color = "auto", .Fill = String.Format("{0:X2}{1:X2}{2:X2}", iBgColorR, iBgColorG, iBgColorB)}

        If Not pages.ContainsKey(iPageNo) Then pages(iPageNo) = New Dictionary(Of Integer, SortedDictionary(Of Integer, Run))
        If Not pages(iPageNo).ContainsKey(iRow) Then pages(iPageNo)(iRow) = New SortedDictionary(Of Integer, Run)
        pages(iPageNo)(iRow)(iCol) = New Run(properties, New Text(strChar) With {.Space = DocumentFormat.OpenXml.SpaceProcessingModeValues.Preserve})
        Return True
    End Function

    Public Function DocxAddImage(ByVal strImageFile As String) As Boolean
        Try
            Dim data = File.ReadAllBytes(strImageFile)
            Using image = System.Drawing.Image.FromStream(New MemoryStream(data))
                Dim format = image.RawFormat.Guid
                Dim contentType = System.Drawing.Imaging.ImageCodecInfo.GetImageDecoders().First(Function(codec) codec.FormatID = format).MimeType
                ' 914400 EMUs to the inch, at 96 dpi where the file gives no resolution.
                Dim dpiX = If(image.HorizontalResolution > 0, image.HorizontalResolution, 96)
                Dim dpiY = If(image.VerticalResolution > 0, image.VerticalResolution, 96)
                images.Add(Tuple.Create(data, contentType, CLng(image.Width * 914400L / dpiX), CLng(image.Height * 914400L / dpiY)))
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function DocxCreateFile(ByVal strDocxFile As String) As Boolean
        Try
            Using document = WordprocessingDocument.Create(strDocxFile, DocumentFormat.OpenXml.WordprocessingDocumentType.Document)
                Dim mainPart = document.AddMainDocumentPart()
                Dim body As New Body()
                mainPart.Document = New Document(body)
                Dim lastPage = Math.Max(images.Count - 1, If(pages.Count = 0, 0, pages.Keys.Max()))
                For page = 0 To lastPage
                    Dim paragraphs As New List(Of Paragraph)
                    If page < images.Count Then paragraphs.Add(ImageParagraph(mainPart, images(page), page + 1))
                    If pages.ContainsKey(page) Then
                        For row = 0 To pages(page).Keys.Max()
                            paragraphs.Add(If(pages(page).ContainsKey(row), New Paragraph(pages(page)(row).Values), New Paragraph()))
                        Next
                    End If
                    If paragraphs.Count = 0 Then paragraphs.Add(New Paragraph())
                    If page > 0 Then paragraphs(0).PrependChild(New ParagraphProperties(New PageBreakBefore()))
                    body.Append(paragraphs)
                Next
            End Using
            Return True
        Catch ex As IOException
            Return False
        Catch ex As UnauthorizedAccessException
            Return False
        Finally
            pages.Clear()
            images.Clear()
        End Try
    End Function

    ' A paragraph holding the image inline at its own size.
    Private Function ImageParagraph(ByVal mainPart As MainDocumentPart, ByVal image As Tuple(Of Byte(), String, Long, Long), ByVal id As Integer) As Paragraph
        Dim imagePart = mainPart.AddImagePart(image.Item2)
        imagePart.FeedData(New MemoryStream(image.Item1))
        Dim name = "Picture " & id
        Dim picture As New PIC.Picture(
            New PIC.NonVisualPictureProperties(New PIC.NonVisualDrawingProperties() With {.Id = CUInt(id), .Name = name}, New PIC.NonVisualPictureDrawingProperties()),
            New PIC.BlipFill(New A.Blip() With {.Embed = mainPart.GetIdOfPart(imagePart)}, New A.Stretch(New A.FillRectangle())),
            New PIC.ShapeProperties(
                New A.Transform2D(New A.Offset() With {.X = 0L, .Y = 0L}, New A.Extents() With {.Cx = image.Item3, .Cy = image.Item4}),
                New A.PresetGeometry(New A.AdjustValueList()) With {.Preset = A.ShapeTypeValues.Rectangle}))
        Dim inline As New DW.Inline(
            New DW.Extent() With {.Cx = image.Item3, .Cy = image.Item4},
            New DW.DocProperties() With {.Id = CUInt(id), .Name = name},
            New A.Graphic(New A.GraphicData(picture) With {.Uri = "http://schemas.openxmlformats.org/drawingml/2006/picture"}))
        Return New Paragraph(New Run(New Drawing(inline)))
    End Function
End Class
