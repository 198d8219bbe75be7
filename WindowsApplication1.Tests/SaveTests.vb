Imports BitMiracle.LibTiff.Classic

Public Class SaveTests
    Inherits Started

    ''' <summary>
    ''' Picks the format, presses SAVE, answers the message that follows, and gives the path in
    ''' txtOutFileName, where the file should be.
    ''' </summary>
    Private Function Save(ByVal format As String) As String
        ' Changing the format reruns SetOutFileName, so the returned path carries the new format's
        ' extension.
        Form.cboFormat.SelectedItem = format
        ' The timer answers the completion message box that cmdSave_Click shows.
        AnswerDialog(DialogResult.OK)
        Form.cmdSave.PerformClick()
        Return Form.txtOutFileName.Text.Replace("\", "/")
    End Function

    ''' <summary>
    ''' Reads the whole file and keeps its first count bytes.
    ''' </summary>
    Private Shared Function Head(ByVal file As String, ByVal count As Integer) As Byte()
        Return IO.File.ReadAllBytes(file).Take(count).ToArray()
    End Function

    <Fact>
    Public Sub EachFormatWritesItsFileAtTheOutputName()
        ' Each format's first bytes must match a fixed signature. For EMF, bytes 40 to 43 are
        ' compared by reading 44 and skipping 40.
        Assert.Equal(New Byte() {&H42, &H4D}, Head(Save("BMP"), 2))
        Assert.Equal(New Byte() {&H20, &H45, &H4D, &H46}, Head(Save("EMF"), 44).Skip(40).ToArray())
        Assert.Equal(New Byte() {&H47, &H49, &H46, &H38}, Head(Save("GIF"), 4))
        Assert.Equal(New Byte() {&HFF, &HD8}, Head(Save("JPG"), 2))
        Assert.Equal(New Byte() {&H89, &H50, &H4E, &H47}, Head(Save("PNG"), 4))
        Assert.Equal(New Byte() {&H49, &H49, &H2A, &H0}, Head(Save("TIFF"), 4))
        Assert.Equal(New Byte() {&HD7, &HCD, &HC6, &H9A}, Head(Save("WMF"), 4))
        ' The saved PNG must keep the start picture's size and its pixel at 160,140.
        Using saved As New Bitmap(Save("PNG")), picture As Bitmap = StartPicture()
            Assert.Equal(picture.Size, saved.Size)
            Assert.Equal(picture.GetPixel(160, 140), saved.GetPixel(160, 140))
        End Using
    End Sub

    <Fact>
    Public Sub OutputNameCopiesTheLoadedFormatAndKeepsShortNames()
        Dim folder As String = Form.txtLoadFileName.Text.Substring(0, Form.txtLoadFileName.Text.LastIndexOf("\"))
        Form.cboFormat.SelectedItem = "JPG"
        ' cat.jpg and the JPG format share an extension, so _copy is added. PNG differs and only
        ' swaps the extension.
        Assert.Equal(folder & "\cat_copy.jpg", Form.txtOutFileName.Text)
        Form.cboFormat.SelectedItem = "PNG"
        Assert.Equal(folder & "\cat.png", Form.txtOutFileName.Text)
        ' One character is below SetOutFileName's two-character minimum, so the previous output
        ' name stays.
        Form.txtLoadFileName.Text = "x"
        Form.cboFormat.SelectedItem = "GIF"
        Assert.Equal(folder & "\cat.png", Form.txtOutFileName.Text)
    End Sub

    <Fact>
    Public Sub JpgQualitySetsTheEncoderQuality()
        Form.txtJPGQuality.Text = "100"
        ' Quality 10 must give under half the bytes of quality 100. An empty box leaves JpgQuality
        ' at 10, so the third file matches the second.
        Dim best As Long = New IO.FileInfo(Save("JPG")).Length
        Form.txtJPGQuality.Text = "10"
        Dim worst As Long = New IO.FileInfo(Save("JPG")).Length
        Assert.True(worst < best \ 2)
        Form.txtJPGQuality.Text = ""
        Assert.Equal(worst, New IO.FileInfo(Save("JPG")).Length)
    End Sub

    <Fact>
    Public Sub EachTiffOptionGivesTheCompressionItsLabelNames()
        Dim options As RadioButton() = {Form.optLZW, Form.optCCITT3, Form.optCCITT4, Form.optRLE, Form.optUncompressed}
        Dim expected As Compression() = {Compression.LZW, Compression.CCITTFAX3, Compression.CCITTFAX4, Compression.PACKBITS, Compression.NONE}
        For i As Integer = 0 To 4
            options(i).Checked = True
            Using tiff As Tiff = Tiff.Open(Save("TIFF"), "r")
                Assert.Equal(expected(i), CType(tiff.GetField(TiffTag.COMPRESSION)(0).ToInt(), Compression))
                ' The CCITT options, indexes 1 and 2, give 1 bit per sample, and the others give
                ' 8.
                Assert.Equal(If(i = 1 OrElse i = 2, 1, 8), tiff.GetField(TiffTag.BITSPERSAMPLE)(0).ToInt())
                ' IMAGELENGTH is the image height, which stays 240 whatever the compression.
                Assert.Equal(240, tiff.GetField(TiffTag.IMAGELENGTH)(0).ToInt())
            End Using
        Next
    End Sub

    <Fact>
    Public Sub SavingToAMissingFolderWritesNothingAndDoesNotThrow()
        ' The output name is rebuilt only when the format changes. Each format in the list differs
        ' from the one before it, and BMP comes last after the start BMP, so every save targets
        ' the missing folder.
        Form.txtLoadFileName.Text = "/no/such/folder/cat.jpg"
        For Each format As String In {"EMF", "GIF", "JPG", "PNG", "TIFF", "WMF", "BMP"}
            Assert.False(IO.File.Exists(Save(format)))
        Next
        ' Called directly, the control's save methods report the failure by returning False.
        Assert.False(Form.PictureViewerPro1.SaveAsPng("/no/such/folder/cat"))
        Assert.False(Form.PictureViewerPro1.SaveAsTif("/no/such/folder/cat"))
    End Sub
End Class
