''' <summary>
''' Builds sample Word documents through the AxImageViewer1 control in response to button clicks.
''' Each save handler queues text one character at a time with DocxAddChar, and some first queue
''' images with DocxAddImage. It then calls DocxCreateFile with a fixed path and shows a message
''' only when that call returns True. Three browse handlers share OpenFileDialog1 and put the chosen
''' image path into TextImage, TextImage1 or TextImage2, which the image handlers then read, so a
''' browse click must come before the matching save click. The form keeps no fields of its own, only
''' the text boxes and the control.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Writes four lines of 13 characters each with first argument 0, then saves them as
    ''' c:\test1.docx. Each character takes one DocxAddChar call. From one line to the next only the
    ''' formatting arguments change, so the four groups can be compared argument by argument.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The first argument is the page index, the third is the character's
        ' position in the line, and the fourth is the line index. "This is text1" has 13
        ' characters, so positions run from 0 to 12. A longer line needs one more call and the
        ' next position for each added character.
        AxImageViewer1.DocxAddChar(0, "T", 0, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        ' Every call in this first group passes 10 as the sixth argument, 0 as the seventh and
        ' eleventh arguments and False for all three trailing Boolean arguments. These are the
        ' base values that the following groups vary.
        AxImageViewer1.DocxAddChar(0, "h", 1, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "i", 2, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "s", 3, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, " ", 4, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "i", 5, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "s", 6, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, " ", 7, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "t", 8, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "e", 9, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "x", 10, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "t", 11, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "1", 12, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)

        ' Second line, line index 1: identical to the first group except that the first of the
        ' three trailing Boolean arguments is True and the last character is "2".
        AxImageViewer1.DocxAddChar(0, "T", 0, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "h", 1, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "i", 2, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "s", 3, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, " ", 4, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "i", 5, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "s", 6, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, " ", 7, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "t", 8, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "e", 9, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "x", 10, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "t", 11, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "2", 12, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)

        ' Third line, line index 2: keeps the first Boolean True, raises the sixth argument from
        ' 10 to 20 and changes the seventh argument from 255 to 0. The other arguments match the
        ' second group.
        AxImageViewer1.DocxAddChar(0, "T", 0, 2, "Arial", 20, 0, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "h", 1, 2, "Arial", 20, 0, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "i", 2, 2, "Arial", 20, 0, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "s", 3, 2, "Arial", 20, 0, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, " ", 4, 2, "Arial", 20, 0, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "i", 5, 2, "Arial", 20, 0, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "s", 6, 2, "Arial", 20, 0, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, " ", 7, 2, "Arial", 20, 0, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "t", 8, 2, "Arial", 20, 0, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "e", 9, 2, "Arial", 20, 0, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "x", 10, 2, "Arial", 20, 0, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "t", 11, 2, "Arial", 20, 0, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(0, "3", 12, 2, "Arial", 20, 0, 255, 255, 255, 0, 0, True, False, False)

        ' Fourth line, line index 3: same as the third group except that the eleventh argument
        ' goes from 0 to 255 and all three trailing Booleans are True.
        AxImageViewer1.DocxAddChar(0, "T", 0, 3, "Arial", 20, 0, 255, 255, 255, 255, 0, True, True, True)
        AxImageViewer1.DocxAddChar(0, "h", 1, 3, "Arial", 20, 0, 255, 255, 255, 255, 0, True, True, True)
        AxImageViewer1.DocxAddChar(0, "i", 2, 3, "Arial", 20, 0, 255, 255, 255, 255, 0, True, True, True)
        AxImageViewer1.DocxAddChar(0, "s", 3, 3, "Arial", 20, 0, 255, 255, 255, 255, 0, True, True, True)
        AxImageViewer1.DocxAddChar(0, " ", 4, 3, "Arial", 20, 0, 255, 255, 255, 255, 0, True, True, True)
        AxImageViewer1.DocxAddChar(0, "i", 5, 3, "Arial", 20, 0, 255, 255, 255, 255, 0, True, True, True)
        AxImageViewer1.DocxAddChar(0, "s", 6, 3, "Arial", 20, 0, 255, 255, 255, 255, 0, True, True, True)
        AxImageViewer1.DocxAddChar(0, " ", 7, 3, "Arial", 20, 0, 255, 255, 255, 255, 0, True, True, True)
        AxImageViewer1.DocxAddChar(0, "t", 8, 3, "Arial", 20, 0, 255, 255, 255, 255, 0, True, True, True)
        AxImageViewer1.DocxAddChar(0, "e", 9, 3, "Arial", 20, 0, 255, 255, 255, 255, 0, True, True, True)
        AxImageViewer1.DocxAddChar(0, "x", 10, 3, "Arial", 20, 0, 255, 255, 255, 255, 0, True, True, True)
        AxImageViewer1.DocxAddChar(0, "t", 11, 3, "Arial", 20, 0, 255, 255, 255, 255, 0, True, True, True)
        AxImageViewer1.DocxAddChar(0, "4", 12, 3, "Arial", 20, 0, 255, 255, 255, 255, 0, True, True, True)

        'Save docx file
        If AxImageViewer1.DocxCreateFile("c:\test1.docx") = True Then
            ' DocxCreateFile returns a Boolean and only True produces this message. A False result
            ' ends the handler with no notice, so a failed save shows nothing to the user.
            MessageBox.Show("save c:\test1.docx completed")
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Writes two 13-character lines and saves them to c:\test2.docx. Unlike Button1_Click, the
    ''' second line is sent with 1 as the first argument as well as 1 as the line index.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        AxImageViewer1.DocxAddChar(0, "T", 0, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "h", 1, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "i", 2, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "s", 3, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, " ", 4, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "i", 5, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "s", 6, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, " ", 7, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "t", 8, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "e", 9, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "x", 10, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "t", 11, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
        AxImageViewer1.DocxAddChar(0, "1", 12, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)

        ' Apart from the first argument being 1 and the final character, these calls use the same
        ' values as the second group in Button1_Click, with the first trailing Boolean True.
        AxImageViewer1.DocxAddChar(1, "T", 0, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(1, "h", 1, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(1, "i", 2, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(1, "s", 3, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(1, " ", 4, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(1, "i", 5, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(1, "s", 6, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(1, " ", 7, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(1, "t", 8, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(1, "e", 9, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(1, "x", 10, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(1, "t", 11, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)
        AxImageViewer1.DocxAddChar(1, "2", 12, 1, "Arial", 10, 255, 255, 255, 255, 0, 0, True, False, False)

        'Save docx file
        If AxImageViewer1.DocxCreateFile("c:\test2.docx") = True Then
            ' Shown only when DocxCreateFile returns True, the same check used after every save in
            ' this form.
            MessageBox.Show("save c:\test2.docx completed")
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick one image file and stores its full path in TextImage, which Button7_Click
    ''' reads. The filter string holds three description|pattern pairs, so the dialog offers TIF,
    ''' JPEG and PNG, with TIF selected first by the default FilterIndex of 1.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The filter is assigned on every click because OpenFileDialog1 is shared with
        ' Button8_Click and Button9_Click. All three assign the same string, so the order of
        ' clicks does not change what the dialog shows.
        OpenFileDialog1.Filter = "TIF (*.tif)|*.tif|JPEG (*.jpg)|*.jpg|PNG (*.png)|*.png"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' On Cancel this line is skipped and the text box keeps its earlier value, so a
            ' previously chosen path stays in effect.
            TextImage.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Adds the image named in TextImage, then one 13-character line with first argument 0, and
    ''' saves the result as c:\test3.docx. The path is checked only for being empty, so a path typed
    ''' into or left in the box is passed on as it stands.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' An empty box shows a prompt, and none of the DocxAddImage, DocxAddChar or DocxCreateFile
        ' calls run.
        If TextImage.Text = "" Then
            MessageBox.Show("Please select the image")
        Else
            ' The path string goes straight from the text box to DocxAddImage, with no check here
            ' that the file exists. The image is added before any text.
            AxImageViewer1.DocxAddImage(TextImage.Text)
            AxImageViewer1.DocxAddChar(0, "T", 0, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
            AxImageViewer1.DocxAddChar(0, "h", 1, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
            AxImageViewer1.DocxAddChar(0, "i", 2, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
            AxImageViewer1.DocxAddChar(0, "s", 3, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
            AxImageViewer1.DocxAddChar(0, " ", 4, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
            AxImageViewer1.DocxAddChar(0, "i", 5, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
            AxImageViewer1.DocxAddChar(0, "s", 6, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
            AxImageViewer1.DocxAddChar(0, " ", 7, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
            AxImageViewer1.DocxAddChar(0, "t", 8, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
            AxImageViewer1.DocxAddChar(0, "e", 9, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
            AxImageViewer1.DocxAddChar(0, "x", 10, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
            AxImageViewer1.DocxAddChar(0, "t", 11, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
            AxImageViewer1.DocxAddChar(0, "1", 12, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
            'Save docx file
            If AxImageViewer1.DocxCreateFile("c:\test3.docx") = True Then
                MessageBox.Show("save c:\test3.docx completed")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like Button6_Click but fills TextImage1, the first image used by Button10_Click. The
    ''' filter is reassigned here for the same shared-dialog reason.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        OpenFileDialog1.Filter = "TIF (*.tif)|*.tif|JPEG (*.jpg)|*.jpg|PNG (*.png)|*.png"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextImage1.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Works like Button6_Click but fills TextImage2, the second image used by Button10_Click.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        OpenFileDialog1.Filter = "TIF (*.tif)|*.tif|JPEG (*.jpg)|*.jpg|PNG (*.png)|*.png"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextImage2.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Requires both image paths and adds the images in the order TextImage1, then TextImage2. It
    ''' then writes one 13-character line with first argument 0 and another with first argument 1,
    ''' both at line index 0, and saves as c:\test4.docx.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' The checks are nested, so with both boxes empty only the prompt for image 1 appears.
        ' Image 2 is checked only once image 1 has a path.
        If TextImage1.Text = "" Then
            MessageBox.Show("Please select the image 1")
        Else
            If TextImage2.Text = "" Then
                MessageBox.Show("Please select the image 2")
            Else
                ' Both images are added before any DocxAddChar call, the same order Button7_Click
                ' uses for its single image. Swapping these two calls changes the order in which
                ' the control receives the images.
                AxImageViewer1.DocxAddImage(TextImage1.Text)
                AxImageViewer1.DocxAddImage(TextImage2.Text)
                AxImageViewer1.DocxAddChar(0, "T", 0, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(0, "h", 1, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(0, "i", 2, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(0, "s", 3, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(0, " ", 4, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(0, "i", 5, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(0, "s", 6, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(0, " ", 7, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(0, "t", 8, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(0, "e", 9, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(0, "x", 10, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(0, "t", 11, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(0, "1", 12, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)

                ' Unlike Button5_Click, this second group keeps line index 0 while the first
                ' argument is 1. Every formatting argument matches the first group, so the two
                ' lines differ only in that first argument and their final character.
                AxImageViewer1.DocxAddChar(1, "T", 0, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(1, "h", 1, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(1, "i", 2, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(1, "s", 3, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(1, " ", 4, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(1, "i", 5, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(1, "s", 6, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(1, " ", 7, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(1, "t", 8, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(1, "e", 9, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(1, "x", 10, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(1, "t", 11, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)
                AxImageViewer1.DocxAddChar(1, "2", 12, 0, "Arial", 10, 255, 255, 255, 255, 0, 0, False, False, False)

                'Save docx file
                If AxImageViewer1.DocxCreateFile("c:\test4.docx") = True Then
                    ' Reached only when both paths were non-empty and DocxCreateFile returned
                    ' True. Otherwise the handler ends after a prompt or with no message at all.
                    MessageBox.Show("save c:\test4.docx completed")
                End If
            End If
        End If
    End Sub
End Class
