''' <summary>
''' Checks the state Form1_Load leaves behind. The size and resolution boxes must equal the start
''' file's own values, and the font list must hold as many entries as FontFamily.Families with the
''' first selected. The output name must be cat.bmp beside the program, movement mode must be on and
''' Undo must be disabled.
''' </summary>
Public Class StartTests
    Inherits Started

    <Fact>
    Public Sub LoadFillsSizesResolutionFontsAndOutputName()
        Using picture As Bitmap = StartPicture()
            Assert.Equal(CStr(picture.Width), Form.txtWidth.Text)
            Assert.Equal(CStr(picture.Height), Form.txtHeight.Text)
            Assert.Equal(CStr(picture.Width), Form.txtCurWidth.Text)
            Assert.Equal(CStr(picture.Height), Form.txtCurHeight.Text)
            Assert.Equal(CStr(CInt(picture.HorizontalResolution)), Form.txtHResolution.Text)
            Assert.Equal(CStr(CInt(picture.VerticalResolution)), Form.txtVResolution.Text)
        End Using
        Assert.Equal(FontFamily.Families.Length, Form.cboFont.Items.Count)
        Assert.Equal(0, Form.cboFont.SelectedIndex)
        Assert.Equal(Path.Combine(Application.StartupPath, "cat.bmp"), Form.txtOutFileName.Text.Replace("\", "/"))
        Assert.True(Form.chkMovementMode.Checked)
        Assert.False(Form.chkSelectionMode.Checked)
        Assert.False(Form.cmdUndo.Enabled)
    End Sub
End Class
