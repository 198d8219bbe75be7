' Connects a form's buttons, lists and text boxes to an embedded picture viewer control that
' loads, zooms, rotates, flips, crops, resizes, annotates, copies, saves and prints an image. Most
' handlers check text box values with IsNumeric and then pass the strings straight to control
' calls, relying on implicit conversion. After each editing call, CheckUndo asks the control
' whether an undo step exists and enables cmdUndo to match. After size-changing calls, the current
' width and height are read back into txtCurWidth and txtCurHeight, which cmdResize also reads as
' its target. SetOutFileName keeps txtOutFileName derived from txtLoadFileName and cboFormat, and
' cmdSave removes that name's extension before calling the save method for the chosen format.
Imports PICTUREVIEWERPROLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets cmdUndo.Enabled from the control's undo state: a GetUndo result of 0 disables the
    ''' button and any other value enables it. Handlers call this after each editing operation so
    ''' the button reflects the latest state.
    ''' </summary>
    Sub CheckUndo()
        Dim nHasUndo As Integer
        nHasUndo = PictureViewerPro1.GetUndo()
        If nHasUndo = 0 Then
            cmdUndo.Enabled = False
        Else
            cmdUndo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Derives the save path in txtOutFileName from the loaded path in txtLoadFileName and the
    ''' chosen format. With "C:\pics\cat.jpg" and "JPG" the extensions match, so it gives
    ''' "C:\pics\cat_copy.jpg" and a save does not overwrite the source. With "PNG" it gives
    ''' "C:\pics\cat.png". Text shorter than 2 characters leaves txtOutFileName unchanged.
    ''' </summary>
    Sub SetOutFileName()
        Dim LoadFileName As String
        Dim OutFileName As String
        Dim LimitPos As Integer
        Dim Length As Integer
        Dim ExtName As String

        LoadFileName = txtLoadFileName.Text
        Length = LoadFileName.Length
        If Length < 2 Then
            Exit Sub
        End If
        ' LastIndexOf returns -1 when the name has no dot. LastIndexOfAny also returns -1 when
        ' there is no slash, so for "photo" the test below is -1 <= -1 and the whole text is taken
        ' as the base name.
        LimitPos = LoadFileName.LastIndexOf(".")
        ' A file name with no extension, even in a folder whose name has a dot, is taken whole.
        If LimitPos <= LoadFileName.LastIndexOfAny("\/".ToCharArray()) Then
            LimitPos = Length
        End If
        OutFileName = LoadFileName.Substring(0, LimitPos)
        ' Math.Min keeps the start index within the string. When LimitPos equals Length, the start
        ' is Length and ExtName is "". Trailing-dot input gives the same result: for "cat."
        ' LimitPos is 3, the start is 4, and the output becomes "cat.png" when the format is PNG.
        ExtName = LoadFileName.Substring(Math.Min(LimitPos + 1, Length))
        ' The match ignores case but needs the exact spelling. "C:\pics\cat.jpeg" with JPG gives
        ' "C:\pics\cat.jpg", not a _copy name, and "scan.tif" with TIFF gives "scan.tiff".
        If ExtName.ToLower() = cboFormat.Text.ToLower() Then
            txtOutFileName.Text = OutFileName + "_copy." + cboFormat.Text.ToLower()
        Else
            txtOutFileName.Text = OutFileName + "." + cboFormat.Text.ToLower()
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim nIndex As Integer

        cboFormat.Items.Add("BMP")
        cboFormat.Items.Add("EMF")
        cboFormat.Items.Add("GIF")
        cboFormat.Items.Add("JPG")
        cboFormat.Items.Add("PNG")
        cboFormat.Items.Add("TIFF")
        cboFormat.Items.Add("WMF")
        ' Changing the index from none to 0 raises cboFormat_SelectedIndexChanged. That calls
        ' SetOutFileName before txtLoadFileName is filled in below, so the name is derived again
        ' after the load.
        cboFormat.SelectedIndex = 0
        cboAlign.Items.Add("0 - None")
        cboAlign.Items.Add("1 - Top")
        cboAlign.Items.Add("2 - Top Left")
        cboAlign.Items.Add("3 - Top Right")
        cboAlign.Items.Add("4 - Center")
        cboAlign.Items.Add("5 - Bottom")
        cboAlign.Items.Add("6 - Bottom Left")
        cboAlign.Items.Add("7 - Bottom Right")
        ' The index is passed straight to VFPAlign, both here and in
        ' cboAlign_SelectedIndexChanged. Each item's position must therefore equal the number in
        ' its text, so index 4 is "4 - Center".
        cboAlign.SelectedIndex = 4
        cboBackStyle.Items.Add("0 - Solid")
        cboBackStyle.Items.Add("1 - Horizontal")
        cboBackStyle.Items.Add("2 - Vertical")
        cboBackStyle.Items.Add("3 - Forward Diagonal")
        cboBackStyle.Items.Add("4 - Backward Diagonal")
        cboBackStyle.Items.Add("5 - Cross")
        cboBackStyle.Items.Add("6 - Diagonal Cross")
        cboBackStyle.Items.Add("7 - 5 Percent")
        cboBackStyle.Items.Add("8 - 10 Percent")
        cboBackStyle.Items.Add("9 - 20 Percent")
        cboBackStyle.Items.Add("10 - 25 Percent")
        cboBackStyle.Items.Add("11 - 30 Percent")
        cboBackStyle.Items.Add("12 - 40 Percent")
        cboBackStyle.Items.Add("13 - 50 Percent")
        cboBackStyle.Items.Add("14 - 60 Percent")
        cboBackStyle.Items.Add("15 - 70 Percent")
        cboBackStyle.Items.Add("16 - 75 Percent")
        cboBackStyle.Items.Add("17 - 80 Percent")
        cboBackStyle.Items.Add("18 - 90 Percent")
        cboBackStyle.Items.Add("19 - Light Downward Diagonal")
        cboBackStyle.Items.Add("20 - Light Upward Diagonal")
        cboBackStyle.Items.Add("21 - Dark Downward Diagonal")
        cboBackStyle.Items.Add("22 - Dark Upward Diagonal")
        cboBackStyle.Items.Add("23 - Wide Downward Diagonal")
        cboBackStyle.Items.Add("24 - Wide Upward Diagonal")
        cboBackStyle.Items.Add("25 - Light Vertical")
        cboBackStyle.Items.Add("26 - Light Horizontal")
        cboBackStyle.Items.Add("27 - Narrow Vertical")
        cboBackStyle.Items.Add("28 - Narrow Horizontal")
        cboBackStyle.Items.Add("29 - Dark Vertical")
        cboBackStyle.Items.Add("30 - Dark Horizontal")
        cboBackStyle.Items.Add("31 - Dashed Downward Diagonal")
        cboBackStyle.Items.Add("32 - Dashed Upward Diagonal")
        cboBackStyle.Items.Add("33 - Dashed Horizontal")
        cboBackStyle.Items.Add("34 - Dashed Vertical")
        cboBackStyle.Items.Add("35 - Small Confetti")
        cboBackStyle.Items.Add("36 - Large Confetti")
        cboBackStyle.Items.Add("37 - Zig Zag")
        cboBackStyle.Items.Add("38 - Wave")
        cboBackStyle.Items.Add("39 - Diagonal Brick")
        cboBackStyle.Items.Add("40 - Horizontal Brick")
        cboBackStyle.Items.Add("41 - Weave")
        cboBackStyle.Items.Add("42 - Plaid")
        cboBackStyle.Items.Add("43 - Divot")
        cboBackStyle.Items.Add("44 - Dotted Grid")
        cboBackStyle.Items.Add("45 - Dotted Diamond")
        cboBackStyle.Items.Add("46 - Shingle")
        cboBackStyle.Items.Add("47 - Trellis")
        cboBackStyle.Items.Add("48 - Sphere")
        cboBackStyle.Items.Add("49 - Small Grid")
        cboBackStyle.Items.Add("50 - Small Checker Board")
        cboBackStyle.Items.Add("51 - Large Checker Board")
        cboBackStyle.Items.Add("52 - Outlined Diamond")
        cboBackStyle.Items.Add("53 - Solid Diamond")
        cboBackStyle.SelectedIndex = 0
        ' Font names come from the control itself, indexed from 0 to GetTextFontCount() - 1. A
        ' count of 0 runs no iterations.
        For nIndex = 0 To PictureViewerPro1.GetTextFontCount() - 1
            cboFont.Items.Add(PictureViewerPro1.GetTextFont(nIndex))
        Next nIndex
        cboFont.SelectedIndex = 0
        cboDrawStyle.Items.Add("FillOutline Text")
        cboDrawStyle.Items.Add("Normal Text")
        cboDrawStyle.Items.Add("Outline Text")
        cboDrawStyle.Items.Add("Rotate Text")
        cboDrawStyle.Items.Add("Shadow Text")
        cboDrawStyle.Items.Add("WaterMark Text")
        ' cmdDrawText chooses the drawing call by this list's index, so these items must stay in
        ' the order of its Select Case. Index 1 gives plain DrawText.
        cboDrawStyle.SelectedIndex = 1
        ' The starting image and the overlay image are expected next to the executable.
        txtLoadFileName.Text = Application.StartupPath() + "\cat.jpg"
        txtDrawImage.Text = Application.StartupPath() + "\logo.bmp"
        ' After the load, the original size, the current displayed size and both resolutions are
        ' copied into text boxes. cmdBrowse_Click and cmdOriginal_Click repeat the same sequence
        ' after their loads.
        PictureViewerPro1.LoadImage(txtLoadFileName.Text)
        txtWidth.Text = PictureViewerPro1.GetWidth()
        txtHeight.Text = PictureViewerPro1.GetHeight()
        txtCurWidth.Text = PictureViewerPro1.GetCurrentImageWidth()
        txtCurHeight.Text = PictureViewerPro1.GetCurrentImageHeight()
        txtHResolution.Text = PictureViewerPro1.GetHResolution()
        txtVResolution.Text = PictureViewerPro1.GetVResolution()
        ' This needs txtLoadFileName and the cboFormat selection set first, because both feed the
        ' derived name.
        SetOutFileName()
        ' If this changes the box, chkMovementMode_CheckedChanged runs, turns movement mode on and
        ' clears selection mode.
        chkMovementMode.Checked = True
        PictureViewerPro1.VFPAlign = cboAlign.SelectedIndex
        PictureViewerPro1.ShowBorder = chkShowBorder.Checked
    End Sub

    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click
        ' Each filter entry is a description and a semicolon-separated pattern list, separated by
        ' "|". The same string is set in cmdBrowseImage_Click, because both handlers share
        ' OpenFileDialog1.
        OpenFileDialog1.Filter = "All Picture Types|*.bmp;*.dib;*.gif;*.png;*.jpg;*.jpe;*.jpeg;*.tif;*.tiff;*.wmf;*.emf|Bitmaps (*.bmp;*.dib)|*.bmp;*.dib|GIF Images (*.gif)|*.gif|PNG Images (*.png)|*.png|" & "JPEG Images (*.jpg;*jpe;*.jpeg)|*.jpg;*.jpe;*.jpeg|TIFF Images(*.tif,*.tiff)|*.tif;*.tiff|Metafiles (*.wmf;*emf)|*.wmf;*emf|All Files (*.*)|*.*"
        If (OpenFileDialog1.ShowDialog() = DialogResult.OK) Then
            ' An empty file name leaves the current path and image unchanged.
            If (Len(OpenFileDialog1.FileName()) = 0) Then
                Exit Sub
            End If
            txtLoadFileName.Text = OpenFileDialog1.FileName()
            ' The output name is refreshed from the new path before loading, so txtOutFileName
            ' always follows txtLoadFileName.
            SetOutFileName()
            PictureViewerPro1.LoadImage(txtLoadFileName.Text)
            txtWidth.Text = PictureViewerPro1.GetWidth()
            txtHeight.Text = PictureViewerPro1.GetHeight()
            txtCurWidth.Text = PictureViewerPro1.GetCurrentImageWidth()
            txtCurHeight.Text = PictureViewerPro1.GetCurrentImageHeight()
            txtHResolution.Text = PictureViewerPro1.GetHResolution()
            txtVResolution.Text = PictureViewerPro1.GetVResolution()
            PictureViewerPro1.VFPAlign = cboAlign.SelectedIndex
            PictureViewerPro1.ShowBorder = chkShowBorder.Checked
        End If
    End Sub

    Private Sub cmdZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomIn.Click
        ' ZoomValue is set before every Zoom call, so each click applies 1.25 regardless of any
        ' earlier zoom-out. The resulting size is then read back into the current-size boxes.
        PictureViewerPro1.ZoomValue = 1.25
        PictureViewerPro1.Zoom()
        txtCurWidth.Text = PictureViewerPro1.GetCurrentImageWidth()
        txtCurHeight.Text = PictureViewerPro1.GetCurrentImageHeight()
    End Sub

    Private Sub cmdZoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomOut.Click
        ' Uses the same pattern as zoom-in, with a factor of 0.75 set before the call.
        PictureViewerPro1.ZoomValue = 0.75
        PictureViewerPro1.Zoom()
        txtCurWidth.Text = PictureViewerPro1.GetCurrentImageWidth()
        txtCurHeight.Text = PictureViewerPro1.GetCurrentImageHeight()
    End Sub

    Private Sub cmdZoomToFit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomToFit.Click
        ' The control chooses the fitted size itself. Reading it back keeps txtCurWidth and
        ' txtCurHeight, which cmdResize uses, in step with what is shown.
        PictureViewerPro1.ZoomToFit()
        txtCurWidth.Text = PictureViewerPro1.GetCurrentImageWidth()
        txtCurHeight.Text = PictureViewerPro1.GetCurrentImageHeight()
    End Sub


    Private Sub cmdZoomByWidth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomByWidth.Click
        PictureViewerPro1.ZoomToFitByWidth()
        txtCurWidth.Text = PictureViewerPro1.GetCurrentImageWidth()
        txtCurHeight.Text = PictureViewerPro1.GetCurrentImageHeight()
    End Sub

    Private Sub cmdZoomByHeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomByHeight.Click
        PictureViewerPro1.ZoomToFitByHeight()
        txtCurWidth.Text = PictureViewerPro1.GetCurrentImageWidth()
        txtCurHeight.Text = PictureViewerPro1.GetCurrentImageHeight()
    End Sub

    Private Sub cmdRotate90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRotate90.Click
        ' Each rotation and flip handler makes one control call and then refreshes the undo
        ' button. None of them reads the size back into the current-size boxes.
        PictureViewerPro1.Rotate90()
        CheckUndo()
    End Sub

    Private Sub cmdRotate180_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRotate180.Click
        PictureViewerPro1.Rotate180()
        CheckUndo()
    End Sub

    Private Sub cmdRotate270_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRotate270.Click
        PictureViewerPro1.Rotate270()
        CheckUndo()
    End Sub

    Private Sub cmdHFlip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHFlip.Click
        PictureViewerPro1.Flip(False)
        CheckUndo()
    End Sub

    Private Sub cmdVFlip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVFlip.Click
        PictureViewerPro1.Flip(True)
        CheckUndo()
    End Sub

    Private Sub cmdRotateByAngle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRotateByAngle.Click
        ' Text that is not numeric makes the click do nothing. Numeric text is passed as a string
        ' and converted implicitly to the control's parameter type.
        If Not IsNumeric(txtAngle.Text) Then
            Exit Sub
        End If
        PictureViewerPro1.RotateByAngle(txtAngle.Text)
        CheckUndo()
    End Sub

    Private Sub cmdCopyToClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopyToClipboard.Click
        PictureViewerPro1.CopyToClipboard()
    End Sub

    Private Sub cmdCopySelectionToClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopySelectionToClipboard.Click
        PictureViewerPro1.CopySelectionToClipboard()
    End Sub

    Private Sub cmdPasteFromClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPasteFromClipboard.Click
        PictureViewerPro1.PasteFromClipboard()
    End Sub

    Private Sub cboFormat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFormat.SelectedIndexChanged
        ' Re-derives the output name whenever the format changes. For example, "C:\pics\cat.jpg"
        ' becomes "C:\pics\cat.png" with PNG and "C:\pics\cat_copy.jpg" when switched back to JPG.
        SetOutFileName()
    End Sub

    Private Sub cmdUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUndo.Click
        ' CheckUndo runs after the undo, so the button becomes disabled once GetUndo reports no
        ' steps left. Undo can change the image size, so the size is read back as well.
        PictureViewerPro1.Undo()
        CheckUndo()
        txtCurWidth.Text = PictureViewerPro1.GetCurrentImageWidth()
        txtCurHeight.Text = PictureViewerPro1.GetCurrentImageHeight()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim LimitPos As Integer
        Dim OutFileName As String
        Dim saveformat As String

        ' Only the last dot counts. "C:\pics\cat_copy.jpg" is passed to the save call as
        ' "C:\pics\cat_copy".
        LimitPos = txtOutFileName.Text.LastIndexOf(".")
        OutFileName = txtOutFileName.Text.Substring(0, LimitPos)
        ' The Case labels match the upper-case items added to cboFormat in Form1_Load, so the
        ' comparison depends on that exact text.
        saveformat = cboFormat.Text
        Select Case saveformat
            Case "BMP"
                PictureViewerPro1.SaveAsBmp(OutFileName)
            Case "EMF"
                PictureViewerPro1.SaveAsEmf(OutFileName)
            Case "GIF"
                PictureViewerPro1.SaveAsGif(OutFileName)
            Case "JPG"
                ' The text box value is converted implicitly to the property's type. Text that is
                ' not a number keeps the quality as it was.
                If IsNumeric(txtJPGQuality.Text) Then
                    PictureViewerPro1.JpgQuality = txtJPGQuality.Text
                End If
                PictureViewerPro1.SaveAsJpg(OutFileName)
            Case "PNG"
                PictureViewerPro1.SaveAsPng(OutFileName)
            Case "TIFF"
                ' The options are tested in this order and each checked one overwrites the
                ' previous setting, so the last checked one wins. With none checked,
                ' TiffCompression keeps whatever value it had before.
                If (optLZW.Checked = True) Then
                    PictureViewerPro1.TiffCompression = TiffCompression.CompressionLZW
                End If
                If (optCCITT3.Checked = True) Then
                    PictureViewerPro1.TiffCompression = TiffCompression.CompressionCCITT3
                End If
                If (optCCITT4.Checked = True) Then
                    PictureViewerPro1.TiffCompression = TiffCompression.CompressionCCITT4
                End If
                If (optRLE.Checked = True) Then
                    PictureViewerPro1.TiffCompression = TiffCompression.CompressionRle
                End If
                If (optUncompressed.Checked = True) Then
                    PictureViewerPro1.TiffCompression = TiffCompression.CompressionNone
                End If
                PictureViewerPro1.SaveAsTif(OutFileName)
            Case "WMF"
                PictureViewerPro1.SaveAsWmf(OutFileName)
        End Select
        ' The message shows the full name from txtOutFileName, including the extension that was
        ' removed for the save call.
        MsgBox("Save " + txtOutFileName.Text + " is completed!")
    End Sub

    Private Sub cboAlign_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAlign.SelectedIndexChanged
        ' Pushes the new index straight to the control, following the index-equals-number rule set
        ' up in Form1_Load.
        PictureViewerPro1.VFPAlign = cboAlign.SelectedIndex
    End Sub

    Private Sub chkMovementMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMovementMode.CheckedChanged
        ' Keeps the two modes mutually exclusive. Changing chkSelectionMode here raises its own
        ' handler, which sets this box to the value it already has. CheckedChanged only fires on a
        ' change, so the exchange stops after one round.
        If chkMovementMode.Checked = True Then
            PictureViewerPro1.MovementMode = True
            chkSelectionMode.Checked = False
            PictureViewerPro1.SelectionMode = False
        Else
            PictureViewerPro1.MovementMode = False
            chkSelectionMode.Checked = True
            PictureViewerPro1.SelectionMode = True
        End If
    End Sub

    Private Sub chkSelectionMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelectionMode.CheckedChanged
        ' Mirrors chkMovementMode_CheckedChanged, so clearing either box turns the other mode on.
        If chkSelectionMode.Checked = True Then
            PictureViewerPro1.SelectionMode = True
            chkMovementMode.Checked = False
            PictureViewerPro1.MovementMode = False
        Else
            PictureViewerPro1.SelectionMode = False
            chkMovementMode.Checked = True
            PictureViewerPro1.MovementMode = True
        End If
    End Sub

    Private Sub cmdBrowseImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowseImage.Click
        OpenFileDialog1.Filter = "All Picture Types|*.bmp;*.dib;*.gif;*.png;*.jpg;*.jpe;*.jpeg;*.tif;*.tiff;*.wmf;*.emf|Bitmaps (*.bmp;*.dib)|*.bmp;*.dib|GIF Images (*.gif)|*.gif|PNG Images (*.png)|*.png|" & "JPEG Images (*.jpg;*jpe;*.jpeg)|*.jpg;*.jpe;*.jpeg|TIFF Images(*.tif,*.tiff)|*.tif;*.tiff|Metafiles (*.wmf;*emf)|*.wmf;*emf|All Files (*.*)|*.*"
        If (OpenFileDialog1.ShowDialog() = DialogResult.OK) Then
            If (Len(OpenFileDialog1.FileName()) = 0) Then
                Exit Sub
            End If
            ' This only stores the path. cmdDrawImage_Click and cmdDrawTransparencyImage_Click
            ' read it when they draw.
            txtDrawImage.Text = OpenFileDialog1.FileName()
        End If
    End Sub

    Private Sub cmdDrawImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDrawImage.Click
        ' VB And evaluates all four checks, and any non-numeric box makes the click do nothing.
        ' The image path itself is passed without any check.
        If Not (IsNumeric(txtDrawImagePosX.Text) And IsNumeric(txtDrawImagePosY.Text) And IsNumeric(txtDrawImageWidth.Text) And IsNumeric(txtDrawImageHeight.Text)) Then
            Exit Sub
        End If
        PictureViewerPro1.DrawImage(txtDrawImage.Text, txtDrawImagePosX.Text, txtDrawImagePosY.Text, txtDrawImageWidth.Text, txtDrawImageHeight.Text)
        CheckUndo()
    End Sub

    Private Sub cmdDrawTransparencyImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDrawTransparencyImage.Click
        If Not (IsNumeric(txtDrawImagePosX.Text) And IsNumeric(txtDrawImagePosY.Text) And IsNumeric(txtDrawImageWidth.Text) And IsNumeric(txtDrawImageHeight.Text) And IsNumeric(txtAlpha.Text)) Then
            Exit Sub
        End If
        ' RGB(255, 0, 0) packs red into the low byte and yields 255, which is passed as a fixed
        ' color argument. The alpha value comes from txtAlpha after the numeric check above.
        PictureViewerPro1.DrawTransparencyImage(txtDrawImage.Text, txtDrawImagePosX.Text, txtDrawImagePosY.Text, txtDrawImageWidth.Text, txtDrawImageHeight.Text, RGB(255, 0, 0), txtAlpha.Text)
        CheckUndo()
    End Sub

    Private Sub PictureViewerPro1_MouseDownEvent(ByVal sender As System.Object, ByVal e As AxPICTUREVIEWERPROLib._DPictureViewerProEvents_MouseDownEvent) Handles PictureViewerPro1.MouseDownEvent
        ' Uses the coordinates the most recent MouseMoveEvent wrote into txtMousePosX and
        ' txtMousePosY, not the coordinates in the event arguments.
        txtPixelColor.Text = PictureViewerPro1.GetPixelColor(txtMousePosX.Text, txtMousePosY.Text)
        txtR.Text = PictureViewerPro1.GetPixelRed(txtMousePosX.Text, txtMousePosY.Text)
        txtG.Text = PictureViewerPro1.GetPixelGreen(txtMousePosX.Text, txtMousePosY.Text)
        txtB.Text = PictureViewerPro1.GetPixelBlue(txtMousePosX.Text, txtMousePosY.Text)
    End Sub

    Private Sub PictureViewerPro1_MouseMoveEvent(ByVal sender As System.Object, ByVal e As AxPICTUREVIEWERPROLib._DPictureViewerProEvents_MouseMoveEvent) Handles PictureViewerPro1.MouseMoveEvent
        ' Position comes from the control's own getters. The text boxes then act as the coordinate
        ' source for the pixel queries below and for MouseDownEvent.
        txtMousePosX.Text = PictureViewerPro1.GetMouseXpos()
        txtMousePosY.Text = PictureViewerPro1.GetMouseYpos()
        txtPixelColor.Text = PictureViewerPro1.GetPixelColor(txtMousePosX.Text, txtMousePosY.Text)
        txtR.Text = PictureViewerPro1.GetPixelRed(txtMousePosX.Text, txtMousePosY.Text)
        txtG.Text = PictureViewerPro1.GetPixelGreen(txtMousePosX.Text, txtMousePosY.Text)
        txtB.Text = PictureViewerPro1.GetPixelBlue(txtMousePosX.Text, txtMousePosY.Text)
    End Sub

    Private Sub cmdFitToWindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFitToWindow.Click
        ' Like the zoom handlers, this reads the resulting size back so cmdResize starts from what
        ' is displayed.
        PictureViewerPro1.FitToWindow()
        txtCurWidth.Text = PictureViewerPro1.GetCurrentImageWidth()
        txtCurHeight.Text = PictureViewerPro1.GetCurrentImageHeight()
    End Sub

    Private Sub cmdResize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResize.Click
        ' The target size is read from the same boxes that zoom, crop and undo overwrite, so a
        ' typed size must be applied before any of those run.
        If Not (IsNumeric(txtCurWidth.Text) And IsNumeric(txtCurHeight.Text)) Then
            Exit Sub
        End If
        PictureViewerPro1.VFPResize(txtCurWidth.Text, txtCurHeight.Text)
        CheckUndo()
    End Sub

    Private Sub cmdCrop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCrop.Click
        If Not (IsNumeric(txtCropLeft.Text) And IsNumeric(txtCropTop.Text) And IsNumeric(txtCropWidth.Text) And IsNumeric(txtCropHeight.Text)) Then
            Exit Sub
        End If
        ' The four crop values are checked for numeric text and then passed as left, top, width
        ' and height.
        PictureViewerPro1.Crop(txtCropLeft.Text, txtCropTop.Text, txtCropWidth.Text, txtCropHeight.Text)
        CheckUndo()
        ' A crop changes the image size, so the size is read back after the undo state is
        ' refreshed.
        txtCurWidth.Text = PictureViewerPro1.GetCurrentImageWidth()
        txtCurHeight.Text = PictureViewerPro1.GetCurrentImageHeight()
    End Sub

    Private Sub cmdOriginal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOriginal.Click
        ' The image is reloaded from the txtLoadFileName path, which replaces all edits made since
        ' the last load.
        PictureViewerPro1.LoadImage(txtLoadFileName.Text)
        txtWidth.Text = PictureViewerPro1.GetWidth()
        txtHeight.Text = PictureViewerPro1.GetHeight()
        txtCurWidth.Text = PictureViewerPro1.GetCurrentImageWidth()
        txtCurHeight.Text = PictureViewerPro1.GetCurrentImageHeight()
        txtHResolution.Text = PictureViewerPro1.GetHResolution()
        txtVResolution.Text = PictureViewerPro1.GetVResolution()
        ' This repeats the same alignment and border settings applied after the loads in
        ' Form1_Load and cmdBrowse_Click.
        PictureViewerPro1.VFPAlign = cboAlign.SelectedIndex
        PictureViewerPro1.ShowBorder = chkShowBorder.Checked
    End Sub

    Private Sub cmdBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBorderColor.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            ' The border, fore, back and text color handlers all share ColorDialog1. It keeps its
            ' Color between openings, so each dialog starts from the last color chosen in any of
            ' them.
            PictureViewerPro1.BorderColor = ColorDialog1.Color()
        End If
    End Sub

    Private Sub cmdForeColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdForeColor.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            PictureViewerPro1.ForeColor = ColorDialog1.Color()
        End If
    End Sub

    Private Sub cmdBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBackColor.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            PictureViewerPro1.BackColor = ColorDialog1.Color()
        End If
    End Sub

    Private Sub chkShowBorder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowBorder.CheckedChanged
        ' Copies the check state into ShowBorder. Form1_Load and the load handlers push the same
        ' value after each load.
        If chkShowBorder.Checked = True Then
            PictureViewerPro1.ShowBorder = True
        Else
            PictureViewerPro1.ShowBorder = False
        End If
    End Sub

    Private Sub cmdTextColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTextColor.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            PictureViewerPro1.TextColor = ColorDialog1.Color()
        End If
    End Sub

    Private Sub cmdDrawText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDrawText.Click
        ' Only the size and position are checked here. txtTextAngle is checked inside the rotate
        ' case only.
        If Not (IsNumeric(txtFontSize.Text) And IsNumeric(txtDrawPosX.Text) And IsNumeric(txtDrawPosY.Text)) Then
            Exit Sub
        End If
        ' Font, size, bold and italic are set on the control before the draw call, so every
        ' drawing style uses them.
        PictureViewerPro1.TextFont = cboFont.Text
        PictureViewerPro1.TextSize = txtFontSize.Text
        PictureViewerPro1.TextBold = chkBold.Checked
        PictureViewerPro1.TextItalic = chkItalic.Checked
        Select Case cboDrawStyle.SelectedIndex
            Case 0
                ' ChrW(10), a line feed, joins the two text boxes so the control receives two
                ' lines. Each case below builds the same string.
                PictureViewerPro1.DrawFillOutlineText(txtDrawPosX.Text, txtDrawPosY.Text, txtDrawText.Text & ChrW(10) & txtDrawText2.Text, RGB(0, 128, 255))

            Case 1
                PictureViewerPro1.DrawText(txtDrawPosX.Text, txtDrawPosY.Text, txtDrawText.Text & ChrW(10) & txtDrawText2.Text)
            Case 2
                PictureViewerPro1.DrawOutlineText(txtDrawPosX.Text, txtDrawPosY.Text, txtDrawText.Text & ChrW(10) & txtDrawText2.Text)
            Case 3
                ' A non-numeric angle draws nothing in this case, but CheckUndo still runs after
                ' the Select.
                If IsNumeric(txtTextAngle.Text) Then
                    PictureViewerPro1.DrawRotateText(txtDrawPosX.Text, txtDrawPosY.Text, txtDrawText.Text & ChrW(10) & txtDrawText2.Text, txtTextAngle.Text, True)
                End If
            Case 4
                PictureViewerPro1.DrawShadowText(txtDrawPosX.Text, txtDrawPosY.Text, txtDrawText.Text & ChrW(10) & txtDrawText2.Text, RGB(255, 255, 255))
            Case 5
                PictureViewerPro1.DrawWaterMarkText(txtDrawPosX.Text, txtDrawPosY.Text, txtDrawText.Text & ChrW(10) & txtDrawText2.Text)
        End Select
        ' Runs for every style, so the undo button matches the control even when nothing was
        ' drawn.
        CheckUndo()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        PictureViewerPro1.PrintImage()
    End Sub

    Private Sub cmdDefaultPrinter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefaultPrinter.Click
        PictureViewerPro1.PrintToDefaultPrinter()
    End Sub

    Private Sub cmdPrintBySize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintBySize.Click
        ' Both size-based print handlers pass a fixed 200 by 200 size.
        PictureViewerPro1.PrintImageBySize(200, 200)
    End Sub

    Private Sub cmdDefaultPrinterBySize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefaultPrinterBySize.Click
        PictureViewerPro1.PrintToDefaultPrinterBySize(200, 200)
    End Sub

    Private Sub cmdSelectPrinter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectPrinter.Click
        Dim printername As String
        printername = txtPrinterName.Text
        ' An empty printer name makes the click do nothing. The server name is passed as typed,
        ' even when it is empty.
        If printername.Length() = 0 Then
        Else
            PictureViewerPro1.PrintToPrintServer(txtServerName.Text, txtPrinterName.Text)
        End If
    End Sub

    Private Sub cmdSelectPrinterBySize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectPrinterBySize.Click
        Dim printername As String
        printername = txtPrinterName.Text
        ' Uses the same empty-name rule as cmdSelectPrinter_Click, plus the fixed 200 by 200 size.
        If printername.Length() = 0 Then
        Else
            PictureViewerPro1.PrintToPrintServerBySize(txtServerName.Text, txtPrinterName.Text, 200, 200)
        End If
    End Sub

End Class
