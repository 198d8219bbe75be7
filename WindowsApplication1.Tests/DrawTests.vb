''' <summary>
''' Draws text and the logo onto the start picture through Form1's buttons, then checks the result
''' by counting screen pixels of given colours or by reading single image pixels. DrawStyle reloads
''' the file before each drawing, so counts do not pile up across styles. It then sets cboDrawStyle,
''' whose index picks the case in cmdDrawText_Click. The last tests check that empty number boxes
''' draw nothing and leave GetUndo at 0.
''' </summary>
Public Class DrawTests
    Inherits Started

    ''' <summary>
    ''' Draws Form1's text in one style on the picture as loaded, and counts the shown pixels of
    ''' each colour asked for.
    ''' </summary>
    Private Function DrawStyle(ByVal style As Integer, ByVal ParamArray colors As Color()) As Integer()
        ' Reloading from txtLoadFileName wipes the text the previous call drew.
        Form.cmdOriginal.PerformClick()
        Form.cboDrawStyle.SelectedIndex = style
        Form.cmdDrawText.PerformClick()
        ' The area is the view's top-left 320 by 240 pixels, which covers the image only when
        ' cboAlign is at index 2.
        Return colors.Select(Function(color) CountShown(color, New Rectangle(0, 0, 320, 240))).ToArray()
    End Function

    <Fact>
    Public Sub EachStyleDrawsItsTextDifferently()
        Form.cboAlign.SelectedIndex = 2
        PickColor(Form.cmdTextColor, Color.Red)
        Dim fill As Color = Color.FromArgb(0, 128, 255)
        ' Indexes follow cboDrawStyle's items: 0 FillOutline, 1 Normal, 2 Outline, 3 Rotate, 4
        ' Shadow, 5 WaterMark. fill is the RGB(0, 128, 255) that the FillOutline case passes, and
        ' white is the shadow colour.
        Dim plain As Integer() = DrawStyle(1, Color.Red, fill, Color.White)
        Dim outline As Integer() = DrawStyle(2, Color.Red, fill, Color.White)
        Dim filled As Integer() = DrawStyle(0, Color.Red, fill, Color.White)
        Dim shadow As Integer() = DrawStyle(4, Color.Red, fill, Color.White)
        Dim watermark As Integer() = DrawStyle(5, Color.Red, fill, Color.White)
        Dim rotated As Integer() = DrawStyle(3, Color.Red, fill, Color.White)
        Assert.True(plain(0) > 500)
        ' Outline text shows some red, but no more than half the red of plain text.
        Assert.InRange(outline(0), 1, plain(0) \ 2)
        Assert.True(filled(1) > 200)
        Assert.True(filled(0) > 0)
        Assert.True(shadow(2) > 200)
        Assert.Equal(0, watermark(0))
        Assert.True(rotated(0) > 200)
        ' Plain text adds no pure white, so the white counted for the shadow style comes from the
        ' shadow itself.
        Assert.Equal(0, plain(2))
        Assert.NotEqual(plain(0), rotated(0))
    End Sub

    <Fact>
    Public Sub BoldItalicAndSizeShow()
        Form.cboAlign.SelectedIndex = 2
        Form.txtFontSize.Text = "20"
        ' Each reading reloads and draws in Normal style, with txtFontSize passed as TextSize by
        ' cmdDrawText_Click.
        Dim regular As Integer = DrawStyle(1, Color.Black)(0)
        Form.chkBold.Checked = True
        Dim bold As Integer = DrawStyle(1, Color.Black)(0)
        Form.chkBold.Checked = False
        Form.txtFontSize.Text = "30"
        Dim larger As Integer = DrawStyle(1, Color.Black)(0)
        Form.txtFontSize.Text = "20"
        Form.chkItalic.Checked = True
        ' This draw skips DrawStyle, so the style stays Normal from the last call. Pixel 41,30 is
        ' later compared with upright text of the same size.
        Form.cmdOriginal.PerformClick()
        Form.cmdDrawText.PerformClick()
        Dim leftmost As Integer = Viewer.GetPixelColor(41, 30)
        ' Integer division rounds the thresholds down. For a regular count of 403, bold must
        ' exceed 503 and size 30 must exceed 604.
        Assert.True(bold > regular * 5 \ 4)
        Assert.True(larger > regular * 3 \ 2)
        Form.chkItalic.Checked = False
        Form.cmdOriginal.PerformClick()
        Form.cmdDrawText.PerformClick()
        Assert.NotEqual(leftmost, Viewer.GetPixelColor(41, 30))
    End Sub

    <Fact>
    Public Sub BoxesWithoutANumberDrawNothing()
        ' Each click fails a numeric check in its handler: the empty font size, the empty angle
        ' under Rotate Text, and the empty image width for both image buttons. No drawing happens,
        ' so GetUndo stays 0.
        Form.txtFontSize.Text = ""
        Form.cmdDrawText.PerformClick()
        Form.txtFontSize.Text = "45"
        Form.txtTextAngle.Text = ""
        Form.cboDrawStyle.SelectedIndex = 3
        Form.cmdDrawText.PerformClick()
        Form.txtDrawImageWidth.Text = ""
        Form.cmdDrawImage.PerformClick()
        Form.cmdDrawTransparencyImage.PerformClick()
        Assert.Equal(0, Viewer.GetUndo())
    End Sub

    <Fact>
    Public Sub DrawImagePutsTheLogoInItsRectangleAndUndoTakesItBack()
        Dim before As Integer = Viewer.GetPixelColor(40, 5)
        Form.cmdDrawImage.PerformClick()
        ' Form1_Load joins this path with a backslash, so it is changed to slashes before the
        ' Bitmap opens it.
        Using logo As New Bitmap(Form.txtDrawImage.Text.Replace("\", "/"))
            ' Logo pixels from 0,0 to 63,44 must appear in the viewer shifted by 40,5, the drawing
            ' position.
            For Each point As Point In {New Point(0, 0), New Point(31, 22), New Point(32, 23), New Point(63, 44)}
                Assert.Equal(ColorTranslator.ToOle(logo.GetPixel(point.X, point.Y)), Viewer.GetPixelColor(40 + point.X, 5 + point.Y))
            Next
        End Using
        Form.cmdUndo.PerformClick()
        Assert.Equal(before, Viewer.GetPixelColor(40, 5))
        ' One drawing leaves one undo step, so after Undo the button is disabled.
        Assert.False(Form.cmdUndo.Enabled)
    End Sub

    <Fact>
    Public Sub DrawTransparencyImageLeavesOutRedAndBlendsTheRest()
        ' Red is the colour passed as RGB(255, 0, 0) for leaving out, so the picture under the
        ' logo's red stays as it was.
        Dim underRed As Integer = Viewer.GetPixelColor(41, 6)
        Dim underBlue As Integer = Viewer.GetPixelColor(80, 35)
        Form.cmdDrawTransparencyImage.PerformClick()
        Assert.Equal(underRed, Viewer.GetPixelColor(41, 6))
        Dim picture As Color = ColorTranslator.FromOle(underBlue)
        Dim blended As Color = ColorTranslator.FromOle(Viewer.GetPixelColor(80, 35))
        ' logo.bmp is pure yellow there: 255, 255, 0 half through the picture.
        Assert.InRange(blended.R, (255 + picture.R) \ 2 - 1, (255 + picture.R) \ 2 + 1)
        ' Blue moves halfway toward the logo's zero blue. A picture blue of 101 must end between
        ' 49 and 51, since 101 \ 2 = 50.
        Assert.InRange(blended.B, picture.B \ 2 - 1, picture.B \ 2 + 1)
    End Sub
End Class
