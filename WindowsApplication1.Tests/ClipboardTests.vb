''' <summary>
''' Checks the viewer's clipboard round trip through Form1's buttons on the 320 by 240 start
''' picture. One test pastes a whole-image copy back over a rotated image. The other pastes a
''' selection marked by mouse as an image of the marked size. Each test compares one pixel read
''' before the copy with the pasted result.
''' </summary>
Public Class ClipboardTests
    Inherits Started

    <Fact>
    Public Sub PasteBringsBackTheCopiedImage()
        Dim corner As Integer = Viewer.GetPixelColor(0, 0)
        Form.cmdCopyToClipboard.PerformClick()
        Form.cmdRotate90.PerformClick()
        ' Paste replaces the rotated 240 by 320 image, so the size goes back to 320 by 240.
        Form.cmdPasteFromClipboard.PerformClick()
        Assert.Equal(320, Viewer.GetWidth())
        Assert.Equal(240, Viewer.GetHeight())
        Assert.Equal(corner, Viewer.GetPixelColor(0, 0))
    End Sub

    <Fact>
    Public Sub CopySelectionCopiesTheMarkedPartAlone()
        ' Index 2 is "2 - Top Left", so view points and image pixels share coordinates.
        Form.cboAlign.SelectedIndex = 2
        Dim inside As Integer = Viewer.GetPixelColor(120, 110)
        Form.chkSelectionMode.Checked = True
        Mouse("Down", MouseButtons.Left, 100, 100)
        Mouse("Move", MouseButtons.Left, 200, 150)
        Mouse("Up", MouseButtons.Left, 200, 150)
        Form.cmdCopySelectionToClipboard.PerformClick()
        Form.cmdPasteFromClipboard.PerformClick()
        ' The drag from 100,100 to 200,150 marks 100 by 50 pixels, and image pixel 120,110 lands
        ' at 120 - 100, 110 - 100 = 20,10 in the pasted copy.
        Assert.Equal(100, Viewer.GetWidth())
        Assert.Equal(50, Viewer.GetHeight())
        Assert.Equal(inside, Viewer.GetPixelColor(20, 10))
    End Sub
End Class
