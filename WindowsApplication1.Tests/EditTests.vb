''' <summary>
''' Drives the zoom, rotate, flip, resize, crop, undo, reload and browse buttons on the 320 by 240
''' start picture. Zoom results are read from txtCurWidth and txtCurHeight, which the zoom handlers
''' refresh. Edits are checked through GetWidth, GetHeight and the undo state that CheckUndo copies
''' into the Undo button. One marked pixel is followed through each turn and flip.
''' </summary>
Public Class EditTests
    Inherits Started

    <Fact>
    Public Sub ZoomInThenOutShowsFifteenSixteenths()
        ' 320 × 1.25 = 400, then 400 × 0.75 = 300 and 240 × 0.9375 = 225.
        Form.cmdZoomIn.PerformClick()
        Assert.Equal("400", Form.txtCurWidth.Text)
        Form.cmdZoomOut.PerformClick()
        Assert.Equal("300", Form.txtCurWidth.Text)
        Assert.Equal("225", Form.txtCurHeight.Text)
    End Sub

    <Fact>
    Public Sub FitsSizeTheImageToTheView()
        ' These are the factors that make the width or the height fill the view. Zoom to fit uses
        ' the smaller one: a 400 by 240 view gives 1.25 and 1, so the image stays 320 by 240.
        Dim width As Double = View.Width / 320
        Dim height As Double = View.Height / 240
        Form.cmdZoomToFit.PerformClick()
        Assert.Equal(CStr(Math.Round(320 * Math.Min(width, height))), Form.txtCurWidth.Text)
        Assert.Equal(CStr(Math.Round(240 * Math.Min(width, height))), Form.txtCurHeight.Text)
        Form.cmdZoomByWidth.PerformClick()
        ' By width, the current width equals the view's, and the height grows by the same factor.
        Assert.Equal(CStr(View.Width), Form.txtCurWidth.Text)
        Assert.Equal(CStr(Math.Round(240 * width)), Form.txtCurHeight.Text)
        Form.cmdZoomByHeight.PerformClick()
        Assert.Equal(CStr(Math.Round(320 * height)), Form.txtCurWidth.Text)
        Assert.Equal(CStr(View.Height), Form.txtCurHeight.Text)
        ' Fit to window fills both sides, so the image's proportions are not kept.
        Form.cmdFitToWindow.PerformClick()
        Assert.Equal(CStr(View.Width), Form.txtCurWidth.Text)
        Assert.Equal(CStr(View.Height), Form.txtCurHeight.Text)
    End Sub

    <Fact>
    Public Sub RotationsAndFlipsTurnThePixels()
        ' Draw Image puts the logo's red corner at 40,5; each turn moves that pixel.
        Form.cmdDrawImage.PerformClick()
        Dim red As Integer = Viewer.GetPixelColor(40, 5)
        ' A 90 degree turn sends 40,5 of a 320 by 240 image to 239 - 5, 40 = 234,40 of the 240 by
        ' 320 result.
        Form.cmdRotate90.PerformClick()
        Assert.Equal(240, Viewer.GetWidth())
        Assert.Equal(320, Viewer.GetHeight())
        Assert.Equal(red, Viewer.GetPixelColor(234, 40))
        Form.cmdRotate180.PerformClick()
        ' Each turn acts on the previous result: 180 degrees sends 234,40 to 239 - 234, 319 - 40 =
        ' 5,279.
        Assert.Equal(red, Viewer.GetPixelColor(5, 279))
        Form.cmdRotate270.PerformClick()
        ' 270 degrees brings back a 320 by 240 image with the pixel at 279, 239 - 5 = 234.
        Assert.Equal(red, Viewer.GetPixelColor(279, 234))
        Form.cmdHFlip.PerformClick()
        ' The horizontal flip mirrors x to 319 - 279 = 40. The vertical flip then mirrors y to 239
        ' - 234 = 5, the starting point.
        Assert.Equal(red, Viewer.GetPixelColor(40, 234))
        Form.cmdVFlip.PerformClick()
        Assert.Equal(red, Viewer.GetPixelColor(40, 5))
    End Sub

    <Fact>
    Public Sub RotateByAngleGrowsTheCanvasWithBackColorCorners()
        Form.txtAngle.Text = "45"
        Form.cmdRotateByAngle.PerformClick()
        ' A 45 degree turn needs (320 + 240) × cos 45° ≈ 396 pixels on each side. The corners
        ' outside the turned picture take the view's BackColor.
        Assert.Equal(396, Viewer.GetWidth())
        Assert.Equal(396, Viewer.GetHeight())
        Assert.Equal(ColorTranslator.ToOle(View.BackColor), Viewer.GetPixelColor(0, 0))
    End Sub

    <Fact>
    Public Sub ResizeResamplesToTheCurrentSizeBoxes()
        ' After the zoom the boxes hold 400 by 300. Overwriting them shows that Resize uses the
        ' boxes, and the current width afterwards is the resized 100.
        Form.cmdZoomIn.PerformClick()
        Form.txtCurWidth.Text = "100"
        Form.txtCurHeight.Text = "80"
        Form.cmdResize.PerformClick()
        Assert.Equal(100, Viewer.GetWidth())
        Assert.Equal(80, Viewer.GetHeight())
        Assert.Equal(100, Viewer.GetCurrentImageWidth())
    End Sub

    <Fact>
    Public Sub CropKeepsTheRectangle()
        Dim inside As Integer = Viewer.GetPixelColor(150, 120)
        ' Crop width and height keep the boxes' start values, which the asserts show give 200 by
        ' 200. Image pixel 150,120 moves by -100,-20 to 50,100.
        Form.txtCropLeft.Text = "100"
        Form.txtCropTop.Text = "20"
        Form.cmdCrop.PerformClick()
        Assert.Equal("200", Form.txtCurWidth.Text)
        Assert.Equal("200", Form.txtCurHeight.Text)
        Assert.Equal(inside, Viewer.GetPixelColor(50, 100))
    End Sub

    <Fact>
    Public Sub BoxesWithoutANumberEditNothing()
        ' Each handler's IsNumeric check fails, so the size stays and no undo step is made.
        Form.txtAngle.Text = ""
        Form.cmdRotateByAngle.PerformClick()
        Form.txtCurWidth.Text = ""
        Form.cmdResize.PerformClick()
        Form.txtCropLeft.Text = "left"
        Form.cmdCrop.PerformClick()
        Assert.Equal(320, Viewer.GetWidth())
        Assert.Equal(0, Viewer.GetUndo())
    End Sub

    <Fact>
    Public Sub UndoStepsBackOneEditAtATimeAndGreysOutAtTheStart()
        ' Two edits leave two undo steps. Each Undo removes one, and CheckUndo disables the button
        ' at zero.
        Form.cmdRotate90.PerformClick()
        Form.cmdCrop.PerformClick()
        Assert.True(Form.cmdUndo.Enabled)
        Form.cmdUndo.PerformClick()
        Assert.Equal(240, Viewer.GetWidth())
        Assert.Equal(320, Viewer.GetHeight())
        Assert.True(Form.cmdUndo.Enabled)
        Form.cmdUndo.PerformClick()
        Assert.Equal(320, Viewer.GetWidth())
        Assert.False(Form.cmdUndo.Enabled)
    End Sub

    <Fact>
    Public Sub BackToOriginalReloadsTheFile()
        ' Reloading replaces both the crop and the zoom, restores 320 in both width boxes and
        ' leaves no undo step.
        Form.cmdCrop.PerformClick()
        Form.cmdZoomIn.PerformClick()
        Form.cmdOriginal.PerformClick()
        Assert.Equal("320", Form.txtWidth.Text)
        Assert.Equal("320", Form.txtCurWidth.Text)
        Assert.Equal(0, Viewer.GetUndo())
    End Sub

    <Fact>
    Public Sub BrowseOpensAnotherPicture()
        Dim other As String = Path.Combine(Path.GetTempPath(), "browsed.png")
        Using picture As New Bitmap(50, 40)
            picture.Save(other, Imaging.ImageFormat.Png)
        End Using
        ' Mono's dialog opens in the folder it used last; if that folder is gone, it stops on a
        ' message box.
        Form.OpenFileDialog1.InitialDirectory = Path.GetTempPath()
        ' ChooseFile types the path once the dialog opens. cboFormat is still BMP, and png differs
        ' from bmp, so SetOutFileName gives browsed.bmp.
        AnswerDialog(DialogResult.OK, Sub(dialog) ChooseFile(dialog, other))
        Form.cmdBrowse.PerformClick()
        Assert.Equal(other, Form.txtLoadFileName.Text)
        Assert.Equal(Path.Combine(Path.GetTempPath(), "browsed.bmp"), Form.txtOutFileName.Text)
        Assert.Equal("50", Form.txtWidth.Text)
        Assert.Equal("40", Form.txtCurHeight.Text)
        ' Cancel skips the whole load, so the loaded name stays.
        AnswerDialog(DialogResult.Cancel)
        Form.cmdBrowse.PerformClick()
        Assert.Equal(other, Form.txtLoadFileName.Text)
    End Sub
End Class
