''' <summary>
''' Checks what the viewer draws and reports by comparing screenshots from Shown with the start file
''' read directly. Most tests set alignment to Top Left, so a view point and the image pixel with
''' the same coordinates coincide. Mouse events are raised straight on the inner control, and the
''' mode checkboxes decide whether a drag pans or marks a selection.
''' </summary>
Public Class ViewTests
    Inherits Started

    <Fact>
    Public Sub AlignmentTopLeftPutsTheImageAtTheOrigin()
        Form.cboAlign.SelectedIndex = 2
        Using shot As Bitmap = Shown(), picture As Bitmap = StartPicture()
            Assert.Equal(picture.GetPixel(0, 0).ToArgb(), shot.GetPixel(0, 0).ToArgb())
            Assert.Equal(picture.GetPixel(picture.Width - 1, picture.Height - 1).ToArgb(), shot.GetPixel(picture.Width - 1, picture.Height - 1).ToArgb())
            ' Just past the image's bottom-right corner, the background shows in BackColor.
            Assert.Equal(View.BackColor.ToArgb(), shot.GetPixel(picture.Width + 2, picture.Height + 2).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub BackColorFillsTheBackground()
        PickColor(Form.cmdBackColor, Color.Red)
        Using shot As Bitmap = Shown()
            Assert.Equal(Color.Red.ToArgb(), shot.GetPixel(2, 2).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub BackStyleCrossDrawsAHatchInTheForeColor()
        PickColor(Form.cmdForeColor, Color.Blue)
        ' Index 5 is "5 - Cross", and cboBackStyle_SelectedIndexChanged passes the index on as the
        ' BackStyle.
        Form.cboBackStyle.SelectedIndex = 5
        ' One line across and one down in each 8 x 8 cell of the cross hatch.
        Assert.Equal(15, CountShown(Color.Blue, New Rectangle(0, 0, 8, 8)))
    End Sub

    <Fact>
    Public Sub BorderIsDrawnRoundTheImageInItsColorAndWidth()
        Form.cboAlign.SelectedIndex = 2
        PickColor(Form.cmdBorderColor, Color.Lime)
        Form.txtBorderWidth.Text = "5"
        ' Moving focus from the box to another control raises Validated, where
        ' txtBorderWidth_Validated applies the width.
        Form.txtBorderWidth.Focus()
        Form.cboAlign.Focus()
        Form.chkShowBorder.Checked = True
        Using shot As Bitmap = Shown(), picture As Bitmap = StartPicture()
            ' The image ends at x = Width - 1, so Width + 1 falls inside a 5-pixel border.
            Assert.Equal(Color.Lime.ToArgb(), shot.GetPixel(picture.Width + 1, 50).ToArgb())
            ' Leaving the box empty keeps the width it had.
            Form.txtBorderWidth.Text = ""
            Form.txtBorderWidth.Focus()
            Form.cboAlign.Focus()
            Assert.Equal(5.0, Viewer.BorderWidth)
            Form.chkShowBorder.Checked = False
            Using plain As Bitmap = Shown()
                Assert.Equal(View.BackColor.ToArgb(), plain.GetPixel(picture.Width + 1, 50).ToArgb())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub MouseReadsPositionAndPixelColorOfTheImage()
        Form.cboAlign.SelectedIndex = 2
        ' The MouseMove handler writes the position boxes first, then reads the pixel there from
        ' those boxes.
        Mouse("Move", MouseButtons.None, 150, 125)
        Assert.Equal("150", Form.txtMousePosX.Text)
        Assert.Equal("125", Form.txtMousePosY.Text)
        Using picture As Bitmap = StartPicture()
            Dim pixel As Color = picture.GetPixel(150, 125)
            Assert.Equal(CStr(pixel.R), Form.txtR.Text)
            Assert.Equal(CStr(pixel.G), Form.txtG.Text)
            Assert.Equal(CStr(pixel.B), Form.txtB.Text)
            ' The colour number is R + 256 × G + 65536 × B. For 10, 20, 30 that is 10 + 5120 +
            ' 1966080 = 1971210.
            Assert.Equal(CStr(pixel.R + 256 * pixel.G + 65536 * pixel.B), Form.txtPixelColor.Text)
            ' Clearing the box shows that MouseDown rewrites it from the last moved-to position.
            Form.txtPixelColor.Text = ""
            Mouse("Down", MouseButtons.Left, 150, 125)
            Assert.Equal(CStr(pixel.R + 256 * pixel.G + 65536 * pixel.B), Form.txtPixelColor.Text)
        End Using
        ' The view's far corner lies outside the image, where the pixel getters give -1.
        Mouse("Move", MouseButtons.None, View.Width - 1, View.Height - 1)
        Assert.Equal("-1", Form.txtPixelColor.Text)
        Assert.Equal("-1", Form.txtR.Text)
    End Sub

    <Fact>
    Public Sub MovementModeDragPansAnImageLargerThanTheView()
        ' Five zoom-ins scale by 1.25 ^ 5 ≈ 3.05, so the image overruns the view and can be
        ' panned.
        For i As Integer = 1 To 5
            Form.cmdZoomIn.PerformClick()
        Next
        ' The image x under view point 10,10 is read before and after a drag of 100 pixels to the
        ' left.
        Mouse("Move", MouseButtons.None, 10, 10)
        Dim before As Integer = CInt(Form.txtMousePosX.Text)
        Mouse("Down", MouseButtons.Left, 300, 300)
        Mouse("Move", MouseButtons.Left, 200, 300)
        Mouse("Up", MouseButtons.Left, 200, 300)
        Mouse("Move", MouseButtons.None, 10, 10)
        ' 100 view pixels at a zoom of 1.25 ^ 5 are 32 image pixels.
        Assert.InRange(CInt(Form.txtMousePosX.Text) - before, 32, 33)
    End Sub

    <Fact>
    Public Sub SelectionModeMarksARectangleInsteadOfPanning()
        For i As Integer = 1 To 5
            Form.cmdZoomIn.PerformClick()
        Next
        Mouse("Move", MouseButtons.None, 10, 10)
        Dim before As String = Form.txtMousePosX.Text
        ' Checking selection mode unchecks movement mode through the paired CheckedChanged
        ' handlers.
        Form.chkSelectionMode.Checked = True
        Assert.False(Form.chkMovementMode.Checked)
        Mouse("Down", MouseButtons.Left, 100, 100)
        Mouse("Move", MouseButtons.Left, 300, 200)
        Mouse("Up", MouseButtons.Left, 300, 200)
        ' The rectangle's dashed top edge, on whole image pixels near the view's y = 100.
        Assert.InRange(CountShown(Color.Black, New Rectangle(140, 94, 21, 7)), 5, 21)
        Mouse("Move", MouseButtons.None, 10, 10)
        ' The same view point still maps to the same image x, so the drag marked a selection
        ' without panning.
        Assert.Equal(before, Form.txtMousePosX.Text)
    End Sub
End Class
