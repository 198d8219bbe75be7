Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtJPGQuality = New System.Windows.Forms.TextBox
        Me.cboFormat = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.optUncompressed = New System.Windows.Forms.RadioButton
        Me.optRLE = New System.Windows.Forms.RadioButton
        Me.optCCITT4 = New System.Windows.Forms.RadioButton
        Me.optCCITT3 = New System.Windows.Forms.RadioButton
        Me.optLZW = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtOutFileName = New System.Windows.Forms.TextBox
        Me.txtLoadFileName = New System.Windows.Forms.TextBox
        Me.cmdBrowse = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmdFitToWindow = New System.Windows.Forms.Button
        Me.cmdZoomByHeight = New System.Windows.Forms.Button
        Me.cmdZoomByWidth = New System.Windows.Forms.Button
        Me.cmdZoomToFit = New System.Windows.Forms.Button
        Me.cmdZoomOut = New System.Windows.Forms.Button
        Me.cmdZoomIn = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdRotateByAngle = New System.Windows.Forms.Button
        Me.cmdVFlip = New System.Windows.Forms.Button
        Me.txtAngle = New System.Windows.Forms.TextBox
        Me.cmdHFlip = New System.Windows.Forms.Button
        Me.cmdRotate270 = New System.Windows.Forms.Button
        Me.cmdRotate180 = New System.Windows.Forms.Button
        Me.cmdRotate90 = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.txtHeight = New System.Windows.Forms.TextBox
        Me.txtWidth = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.cmdDrawText = New System.Windows.Forms.Button
        Me.cboDrawStyle = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.chkItalic = New System.Windows.Forms.CheckBox
        Me.chkBold = New System.Windows.Forms.CheckBox
        Me.txtFontSize = New System.Windows.Forms.TextBox
        Me.cboFont = New System.Windows.Forms.ComboBox
        Me.cmdTextColor = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtTextAngle = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtDrawPosY = New System.Windows.Forms.TextBox
        Me.txtDrawPosX = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtDrawText2 = New System.Windows.Forms.TextBox
        Me.txtDrawText = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtPrinterName = New System.Windows.Forms.TextBox
        Me.txtServerName = New System.Windows.Forms.TextBox
        Me.cmdSelectPrinterBySize = New System.Windows.Forms.Button
        Me.cmdSelectPrinter = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.cmdDefaultPrinterBySize = New System.Windows.Forms.Button
        Me.cmdDefaultPrinter = New System.Windows.Forms.Button
        Me.cmdPrintBySize = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.cmdPasteFromClipboard = New System.Windows.Forms.Button
        Me.cmdCopySelectionToClipboard = New System.Windows.Forms.Button
        Me.cmdCopyToClipboard = New System.Windows.Forms.Button
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cboBackStyle = New System.Windows.Forms.ComboBox
        Me.cmdBackColor = New System.Windows.Forms.Button
        Me.cmdForeColor = New System.Windows.Forms.Button
        Me.chkShowBorder = New System.Windows.Forms.CheckBox
        Me.cmdBorderColor = New System.Windows.Forms.Button
        Me.txtBorderWidth = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboAlign = New System.Windows.Forms.ComboBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtMousePosY = New System.Windows.Forms.TextBox
        Me.txtMousePosX = New System.Windows.Forms.TextBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtVResolution = New System.Windows.Forms.TextBox
        Me.txtHResolution = New System.Windows.Forms.TextBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtPixelColor = New System.Windows.Forms.TextBox
        Me.txtB = New System.Windows.Forms.TextBox
        Me.txtG = New System.Windows.Forms.TextBox
        Me.txtR = New System.Windows.Forms.TextBox
        Me.cmdUndo = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.chkSelectionMode = New System.Windows.Forms.CheckBox
        Me.chkMovementMode = New System.Windows.Forms.CheckBox
        Me.cmdOriginal = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtAlpha = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtDrawImageHeight = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtDrawImageWidth = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtDrawImagePosY = New System.Windows.Forms.TextBox
        Me.txtDrawImagePosX = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.cmdDrawTransparencyImage = New System.Windows.Forms.Button
        Me.cmdDrawImage = New System.Windows.Forms.Button
        Me.cmdBrowseImage = New System.Windows.Forms.Button
        Me.txtDrawImage = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.PictureViewerPro1 = New AxPICTUREVIEWERPROLib.AxPictureViewerPro
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.cmdResize = New System.Windows.Forms.Button
        Me.txtCurHeight = New System.Windows.Forms.TextBox
        Me.txtCurWidth = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.cmdCrop = New System.Windows.Forms.Button
        Me.txtCropHeight = New System.Windows.Forms.TextBox
        Me.txtCropWidth = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtCropTop = New System.Windows.Forms.TextBox
        Me.txtCropLeft = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        CType(Me.PictureViewerPro1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdSave)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.cboFormat)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtOutFileName)
        Me.GroupBox1.Controls.Add(Me.txtLoadFileName)
        Me.GroupBox1.Controls.Add(Me.cmdBrowse)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox1.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(536, 112)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Image File"
        '
        'cmdSave
        '
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSave.Location = New System.Drawing.Point(448, 72)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(80, 28)
        Me.cmdSave.TabIndex = 13
        Me.cmdSave.Text = "SAVE"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtJPGQuality)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox3.Location = New System.Drawing.Point(352, 64)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(88, 40)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "JPG Quality"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(40, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "(0-100)"
        '
        'txtJPGQuality
        '
        Me.txtJPGQuality.Location = New System.Drawing.Point(8, 16)
        Me.txtJPGQuality.Name = "txtJPGQuality"
        Me.txtJPGQuality.Size = New System.Drawing.Size(32, 20)
        Me.txtJPGQuality.TabIndex = 5
        Me.txtJPGQuality.Text = "100"
        Me.txtJPGQuality.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboFormat
        '
        Me.cboFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFormat.Location = New System.Drawing.Point(448, 40)
        Me.cboFormat.Name = "cboFormat"
        Me.cboFormat.Size = New System.Drawing.Size(80, 21)
        Me.cboFormat.TabIndex = 10
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.optUncompressed)
        Me.GroupBox2.Controls.Add(Me.optRLE)
        Me.GroupBox2.Controls.Add(Me.optCCITT4)
        Me.GroupBox2.Controls.Add(Me.optCCITT3)
        Me.GroupBox2.Controls.Add(Me.optLZW)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2.Location = New System.Drawing.Point(8, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(344, 40)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "TIFF Compression"
        '
        'optUncompressed
        '
        Me.optUncompressed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optUncompressed.Location = New System.Drawing.Point(232, 16)
        Me.optUncompressed.Name = "optUncompressed"
        Me.optUncompressed.Size = New System.Drawing.Size(104, 16)
        Me.optUncompressed.TabIndex = 13
        Me.optUncompressed.Text = "Uncompressed"
        '
        'optRLE
        '
        Me.optRLE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRLE.Location = New System.Drawing.Point(184, 16)
        Me.optRLE.Name = "optRLE"
        Me.optRLE.Size = New System.Drawing.Size(48, 16)
        Me.optRLE.TabIndex = 12
        Me.optRLE.Text = "RLE"
        '
        'optCCITT4
        '
        Me.optCCITT4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCCITT4.Location = New System.Drawing.Point(120, 16)
        Me.optCCITT4.Name = "optCCITT4"
        Me.optCCITT4.Size = New System.Drawing.Size(64, 16)
        Me.optCCITT4.TabIndex = 11
        Me.optCCITT4.Text = "CCITT4"
        '
        'optCCITT3
        '
        Me.optCCITT3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCCITT3.Location = New System.Drawing.Point(58, 16)
        Me.optCCITT3.Name = "optCCITT3"
        Me.optCCITT3.Size = New System.Drawing.Size(62, 16)
        Me.optCCITT3.TabIndex = 10
        Me.optCCITT3.Text = "CCITT3"
        '
        'optLZW
        '
        Me.optLZW.Checked = True
        Me.optLZW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLZW.Location = New System.Drawing.Point(8, 16)
        Me.optLZW.Name = "optLZW"
        Me.optLZW.Size = New System.Drawing.Size(48, 16)
        Me.optLZW.TabIndex = 9
        Me.optLZW.TabStop = True
        Me.optLZW.Text = "LZW"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Output:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Input:"
        '
        'txtOutFileName
        '
        Me.txtOutFileName.Location = New System.Drawing.Point(48, 40)
        Me.txtOutFileName.Name = "txtOutFileName"
        Me.txtOutFileName.ReadOnly = True
        Me.txtOutFileName.Size = New System.Drawing.Size(400, 20)
        Me.txtOutFileName.TabIndex = 5
        Me.txtOutFileName.Text = ""
        '
        'txtLoadFileName
        '
        Me.txtLoadFileName.Location = New System.Drawing.Point(48, 16)
        Me.txtLoadFileName.Name = "txtLoadFileName"
        Me.txtLoadFileName.ReadOnly = True
        Me.txtLoadFileName.Size = New System.Drawing.Size(400, 20)
        Me.txtLoadFileName.TabIndex = 4
        Me.txtLoadFileName.Text = ""
        '
        'cmdBrowse
        '
        Me.cmdBrowse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBrowse.Location = New System.Drawing.Point(448, 13)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.Size = New System.Drawing.Size(80, 24)
        Me.cmdBrowse.TabIndex = 3
        Me.cmdBrowse.Text = "Browse..."
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmdFitToWindow)
        Me.GroupBox4.Controls.Add(Me.cmdZoomByHeight)
        Me.GroupBox4.Controls.Add(Me.cmdZoomByWidth)
        Me.GroupBox4.Controls.Add(Me.cmdZoomToFit)
        Me.GroupBox4.Controls.Add(Me.cmdZoomOut)
        Me.GroupBox4.Controls.Add(Me.cmdZoomIn)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox4.Location = New System.Drawing.Point(696, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(280, 72)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Zoom"
        '
        'cmdFitToWindow
        '
        Me.cmdFitToWindow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFitToWindow.Location = New System.Drawing.Point(184, 40)
        Me.cmdFitToWindow.Name = "cmdFitToWindow"
        Me.cmdFitToWindow.Size = New System.Drawing.Size(88, 24)
        Me.cmdFitToWindow.TabIndex = 5
        Me.cmdFitToWindow.Text = "FitToWindow"
        '
        'cmdZoomByHeight
        '
        Me.cmdZoomByHeight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZoomByHeight.Location = New System.Drawing.Point(96, 40)
        Me.cmdZoomByHeight.Name = "cmdZoomByHeight"
        Me.cmdZoomByHeight.Size = New System.Drawing.Size(88, 24)
        Me.cmdZoomByHeight.TabIndex = 4
        Me.cmdZoomByHeight.Text = "ZoomByHeight"
        '
        'cmdZoomByWidth
        '
        Me.cmdZoomByWidth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZoomByWidth.Location = New System.Drawing.Point(8, 40)
        Me.cmdZoomByWidth.Name = "cmdZoomByWidth"
        Me.cmdZoomByWidth.Size = New System.Drawing.Size(88, 24)
        Me.cmdZoomByWidth.TabIndex = 3
        Me.cmdZoomByWidth.Text = "ZoomByWidth"
        '
        'cmdZoomToFit
        '
        Me.cmdZoomToFit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZoomToFit.Location = New System.Drawing.Point(184, 16)
        Me.cmdZoomToFit.Name = "cmdZoomToFit"
        Me.cmdZoomToFit.Size = New System.Drawing.Size(88, 24)
        Me.cmdZoomToFit.TabIndex = 2
        Me.cmdZoomToFit.Text = "Zoom To Fit"
        '
        'cmdZoomOut
        '
        Me.cmdZoomOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZoomOut.Location = New System.Drawing.Point(96, 16)
        Me.cmdZoomOut.Name = "cmdZoomOut"
        Me.cmdZoomOut.Size = New System.Drawing.Size(88, 24)
        Me.cmdZoomOut.TabIndex = 1
        Me.cmdZoomOut.Text = "Zoom Out"
        '
        'cmdZoomIn
        '
        Me.cmdZoomIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdZoomIn.Location = New System.Drawing.Point(8, 16)
        Me.cmdZoomIn.Name = "cmdZoomIn"
        Me.cmdZoomIn.Size = New System.Drawing.Size(88, 24)
        Me.cmdZoomIn.TabIndex = 0
        Me.cmdZoomIn.Text = "Zoom In"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.cmdRotateByAngle)
        Me.GroupBox5.Controls.Add(Me.cmdVFlip)
        Me.GroupBox5.Controls.Add(Me.txtAngle)
        Me.GroupBox5.Controls.Add(Me.cmdHFlip)
        Me.GroupBox5.Controls.Add(Me.cmdRotate270)
        Me.GroupBox5.Controls.Add(Me.cmdRotate180)
        Me.GroupBox5.Controls.Add(Me.cmdRotate90)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox5.Location = New System.Drawing.Point(696, 72)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(280, 72)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Rotate and Flip"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(192, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 16)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Angle"
        '
        'cmdRotateByAngle
        '
        Me.cmdRotateByAngle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRotateByAngle.Location = New System.Drawing.Point(96, 40)
        Me.cmdRotateByAngle.Name = "cmdRotateByAngle"
        Me.cmdRotateByAngle.Size = New System.Drawing.Size(88, 24)
        Me.cmdRotateByAngle.TabIndex = 7
        Me.cmdRotateByAngle.Text = "RotateByAngle"
        '
        'cmdVFlip
        '
        Me.cmdVFlip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVFlip.Location = New System.Drawing.Point(72, 16)
        Me.cmdVFlip.Name = "cmdVFlip"
        Me.cmdVFlip.Size = New System.Drawing.Size(64, 24)
        Me.cmdVFlip.TabIndex = 6
        Me.cmdVFlip.Text = "V-Flip"
        '
        'txtAngle
        '
        Me.txtAngle.Location = New System.Drawing.Point(232, 40)
        Me.txtAngle.Name = "txtAngle"
        Me.txtAngle.Size = New System.Drawing.Size(40, 20)
        Me.txtAngle.TabIndex = 5
        Me.txtAngle.Text = "45"
        Me.txtAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdHFlip
        '
        Me.cmdHFlip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHFlip.Location = New System.Drawing.Point(8, 16)
        Me.cmdHFlip.Name = "cmdHFlip"
        Me.cmdHFlip.Size = New System.Drawing.Size(64, 24)
        Me.cmdHFlip.TabIndex = 3
        Me.cmdHFlip.Text = "H-Flip"
        '
        'cmdRotate270
        '
        Me.cmdRotate270.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRotate270.Location = New System.Drawing.Point(8, 40)
        Me.cmdRotate270.Name = "cmdRotate270"
        Me.cmdRotate270.Size = New System.Drawing.Size(88, 24)
        Me.cmdRotate270.TabIndex = 2
        Me.cmdRotate270.Text = "Rotate 270"
        '
        'cmdRotate180
        '
        Me.cmdRotate180.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRotate180.Location = New System.Drawing.Point(200, 16)
        Me.cmdRotate180.Name = "cmdRotate180"
        Me.cmdRotate180.Size = New System.Drawing.Size(72, 24)
        Me.cmdRotate180.TabIndex = 1
        Me.cmdRotate180.Text = "Rotate 180"
        '
        'cmdRotate90
        '
        Me.cmdRotate90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRotate90.Location = New System.Drawing.Point(136, 16)
        Me.cmdRotate90.Name = "cmdRotate90"
        Me.cmdRotate90.Size = New System.Drawing.Size(64, 24)
        Me.cmdRotate90.TabIndex = 0
        Me.cmdRotate90.Text = "Rotate 90"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.txtHeight)
        Me.GroupBox8.Controls.Add(Me.txtWidth)
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox8.Location = New System.Drawing.Point(552, 392)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(136, 72)
        Me.GroupBox8.TabIndex = 9
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Original Size"
        '
        'txtHeight
        '
        Me.txtHeight.Location = New System.Drawing.Point(48, 40)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.ReadOnly = True
        Me.txtHeight.Size = New System.Drawing.Size(64, 20)
        Me.txtHeight.TabIndex = 8
        Me.txtHeight.Text = ""
        Me.txtHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWidth
        '
        Me.txtWidth.Location = New System.Drawing.Point(48, 16)
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.ReadOnly = True
        Me.txtWidth.Size = New System.Drawing.Size(64, 20)
        Me.txtWidth.TabIndex = 7
        Me.txtWidth.Text = ""
        Me.txtWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(8, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 16)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Height"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(8, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 16)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Width"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label36)
        Me.GroupBox9.Controls.Add(Me.cmdDrawText)
        Me.GroupBox9.Controls.Add(Me.cboDrawStyle)
        Me.GroupBox9.Controls.Add(Me.Label35)
        Me.GroupBox9.Controls.Add(Me.chkItalic)
        Me.GroupBox9.Controls.Add(Me.chkBold)
        Me.GroupBox9.Controls.Add(Me.txtFontSize)
        Me.GroupBox9.Controls.Add(Me.cboFont)
        Me.GroupBox9.Controls.Add(Me.cmdTextColor)
        Me.GroupBox9.Controls.Add(Me.Label23)
        Me.GroupBox9.Controls.Add(Me.txtTextAngle)
        Me.GroupBox9.Controls.Add(Me.Label12)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.txtDrawPosY)
        Me.GroupBox9.Controls.Add(Me.txtDrawPosX)
        Me.GroupBox9.Controls.Add(Me.Label13)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.Label28)
        Me.GroupBox9.Controls.Add(Me.txtDrawText2)
        Me.GroupBox9.Controls.Add(Me.txtDrawText)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox9.Location = New System.Drawing.Point(696, 216)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(280, 152)
        Me.GroupBox9.TabIndex = 10
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Draw Text"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(8, 120)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 16)
        Me.Label36.TabIndex = 49
        Me.Label36.Text = "Style"
        '
        'cmdDrawText
        '
        Me.cmdDrawText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDrawText.Location = New System.Drawing.Point(192, 120)
        Me.cmdDrawText.Name = "cmdDrawText"
        Me.cmdDrawText.Size = New System.Drawing.Size(80, 24)
        Me.cmdDrawText.TabIndex = 48
        Me.cmdDrawText.Text = "Draw Text"
        '
        'cboDrawStyle
        '
        Me.cboDrawStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDrawStyle.Location = New System.Drawing.Point(40, 120)
        Me.cboDrawStyle.Name = "cboDrawStyle"
        Me.cboDrawStyle.Size = New System.Drawing.Size(152, 21)
        Me.cboDrawStyle.TabIndex = 47
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(8, 96)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(27, 16)
        Me.Label35.TabIndex = 46
        Me.Label35.Text = "Font"
        '
        'chkItalic
        '
        Me.chkItalic.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkItalic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkItalic.Location = New System.Drawing.Point(248, 96)
        Me.chkItalic.Name = "chkItalic"
        Me.chkItalic.Size = New System.Drawing.Size(24, 24)
        Me.chkItalic.TabIndex = 45
        Me.chkItalic.Text = "I"
        Me.chkItalic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkBold
        '
        Me.chkBold.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBold.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBold.Location = New System.Drawing.Point(224, 96)
        Me.chkBold.Name = "chkBold"
        Me.chkBold.Size = New System.Drawing.Size(24, 24)
        Me.chkBold.TabIndex = 44
        Me.chkBold.Text = "B"
        Me.chkBold.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFontSize
        '
        Me.txtFontSize.Location = New System.Drawing.Point(192, 96)
        Me.txtFontSize.Name = "txtFontSize"
        Me.txtFontSize.Size = New System.Drawing.Size(27, 20)
        Me.txtFontSize.TabIndex = 43
        Me.txtFontSize.Text = "45"
        Me.txtFontSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboFont
        '
        Me.cboFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFont.Location = New System.Drawing.Point(40, 96)
        Me.cboFont.Name = "cboFont"
        Me.cboFont.Size = New System.Drawing.Size(152, 21)
        Me.cboFont.TabIndex = 42
        '
        'cmdTextColor
        '
        Me.cmdTextColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTextColor.Location = New System.Drawing.Point(208, 64)
        Me.cmdTextColor.Name = "cmdTextColor"
        Me.cmdTextColor.Size = New System.Drawing.Size(64, 24)
        Me.cmdTextColor.TabIndex = 41
        Me.cmdTextColor.Text = "Color"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(8, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(27, 16)
        Me.Label23.TabIndex = 40
        Me.Label23.Text = "Pos:"
        '
        'txtTextAngle
        '
        Me.txtTextAngle.Location = New System.Drawing.Point(168, 64)
        Me.txtTextAngle.Name = "txtTextAngle"
        Me.txtTextAngle.Size = New System.Drawing.Size(32, 20)
        Me.txtTextAngle.TabIndex = 39
        Me.txtTextAngle.Text = "45"
        Me.txtTextAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(136, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 16)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "Angle"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(88, 64)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(12, 16)
        Me.Label30.TabIndex = 37
        Me.Label30.Text = "Y"
        '
        'txtDrawPosY
        '
        Me.txtDrawPosY.Location = New System.Drawing.Point(104, 64)
        Me.txtDrawPosY.Name = "txtDrawPosY"
        Me.txtDrawPosY.Size = New System.Drawing.Size(24, 20)
        Me.txtDrawPosY.TabIndex = 36
        Me.txtDrawPosY.Text = "5"
        Me.txtDrawPosY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDrawPosX
        '
        Me.txtDrawPosX.Location = New System.Drawing.Point(56, 64)
        Me.txtDrawPosX.Name = "txtDrawPosX"
        Me.txtDrawPosX.Size = New System.Drawing.Size(24, 20)
        Me.txtDrawPosX.TabIndex = 35
        Me.txtDrawPosX.Text = "40"
        Me.txtDrawPosX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(40, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(12, 16)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "X"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(8, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(33, 16)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "Text2"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(8, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(33, 16)
        Me.Label28.TabIndex = 21
        Me.Label28.Text = "Text1"
        '
        'txtDrawText2
        '
        Me.txtDrawText2.Location = New System.Drawing.Point(40, 40)
        Me.txtDrawText2.Name = "txtDrawText2"
        Me.txtDrawText2.Size = New System.Drawing.Size(232, 20)
        Me.txtDrawText2.TabIndex = 20
        Me.txtDrawText2.Text = "Picture Viewer ActiveX"
        '
        'txtDrawText
        '
        Me.txtDrawText.Location = New System.Drawing.Point(40, 16)
        Me.txtDrawText.Name = "txtDrawText"
        Me.txtDrawText.Size = New System.Drawing.Size(232, 20)
        Me.txtDrawText.TabIndex = 19
        Me.txtDrawText.Text = "www.viewer-demo.example"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.GroupBox13)
        Me.GroupBox10.Controls.Add(Me.GroupBox6)
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox10.Location = New System.Drawing.Point(696, 488)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(280, 216)
        Me.GroupBox10.TabIndex = 11
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Print"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label15)
        Me.GroupBox13.Controls.Add(Me.Label7)
        Me.GroupBox13.Controls.Add(Me.txtPrinterName)
        Me.GroupBox13.Controls.Add(Me.txtServerName)
        Me.GroupBox13.Controls.Add(Me.cmdSelectPrinterBySize)
        Me.GroupBox13.Controls.Add(Me.cmdSelectPrinter)
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox13.Location = New System.Drawing.Point(8, 104)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(264, 104)
        Me.GroupBox13.TabIndex = 12
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "To selected printer"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(8, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 16)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Printer Name"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 16)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Print Server"
        '
        'txtPrinterName
        '
        Me.txtPrinterName.Location = New System.Drawing.Point(80, 40)
        Me.txtPrinterName.Name = "txtPrinterName"
        Me.txtPrinterName.Size = New System.Drawing.Size(176, 20)
        Me.txtPrinterName.TabIndex = 13
        Me.txtPrinterName.Text = ""
        '
        'txtServerName
        '
        Me.txtServerName.Location = New System.Drawing.Point(80, 16)
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.Size = New System.Drawing.Size(176, 20)
        Me.txtServerName.TabIndex = 12
        Me.txtServerName.Text = ""
        '
        'cmdSelectPrinterBySize
        '
        Me.cmdSelectPrinterBySize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSelectPrinterBySize.Location = New System.Drawing.Point(120, 64)
        Me.cmdSelectPrinterBySize.Name = "cmdSelectPrinterBySize"
        Me.cmdSelectPrinterBySize.Size = New System.Drawing.Size(136, 32)
        Me.cmdSelectPrinterBySize.TabIndex = 11
        Me.cmdSelectPrinterBySize.Text = "To Selected Printer By Size(200x200)"
        '
        'cmdSelectPrinter
        '
        Me.cmdSelectPrinter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSelectPrinter.Location = New System.Drawing.Point(8, 64)
        Me.cmdSelectPrinter.Name = "cmdSelectPrinter"
        Me.cmdSelectPrinter.Size = New System.Drawing.Size(112, 32)
        Me.cmdSelectPrinter.TabIndex = 10
        Me.cmdSelectPrinter.Text = "To Selected Printer"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmdDefaultPrinterBySize)
        Me.GroupBox6.Controls.Add(Me.cmdDefaultPrinter)
        Me.GroupBox6.Controls.Add(Me.cmdPrintBySize)
        Me.GroupBox6.Controls.Add(Me.cmdPrint)
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox6.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(264, 88)
        Me.GroupBox6.TabIndex = 11
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "To default printer"
        '
        'cmdDefaultPrinterBySize
        '
        Me.cmdDefaultPrinterBySize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDefaultPrinterBySize.Location = New System.Drawing.Point(112, 48)
        Me.cmdDefaultPrinterBySize.Name = "cmdDefaultPrinterBySize"
        Me.cmdDefaultPrinterBySize.Size = New System.Drawing.Size(144, 32)
        Me.cmdDefaultPrinterBySize.TabIndex = 7
        Me.cmdDefaultPrinterBySize.Text = "W/O Dialog By Size(200x200)"
        '
        'cmdDefaultPrinter
        '
        Me.cmdDefaultPrinter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDefaultPrinter.Location = New System.Drawing.Point(8, 48)
        Me.cmdDefaultPrinter.Name = "cmdDefaultPrinter"
        Me.cmdDefaultPrinter.Size = New System.Drawing.Size(104, 32)
        Me.cmdDefaultPrinter.TabIndex = 6
        Me.cmdDefaultPrinter.Text = "W/O Print Dialog"
        '
        'cmdPrintBySize
        '
        Me.cmdPrintBySize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrintBySize.Location = New System.Drawing.Point(112, 16)
        Me.cmdPrintBySize.Name = "cmdPrintBySize"
        Me.cmdPrintBySize.Size = New System.Drawing.Size(144, 32)
        Me.cmdPrintBySize.TabIndex = 5
        Me.cmdPrintBySize.Text = "With Dialog By Size(200x200)"
        '
        'cmdPrint
        '
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrint.Location = New System.Drawing.Point(8, 16)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(104, 32)
        Me.cmdPrint.TabIndex = 4
        Me.cmdPrint.Text = "With Print Dialog"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.cmdPasteFromClipboard)
        Me.GroupBox11.Controls.Add(Me.cmdCopySelectionToClipboard)
        Me.GroupBox11.Controls.Add(Me.cmdCopyToClipboard)
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox11.Location = New System.Drawing.Point(696, 144)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(280, 72)
        Me.GroupBox11.TabIndex = 12
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Clipboard/HBITMAP/PictureBox"
        '
        'cmdPasteFromClipboard
        '
        Me.cmdPasteFromClipboard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPasteFromClipboard.Location = New System.Drawing.Point(144, 16)
        Me.cmdPasteFromClipboard.Name = "cmdPasteFromClipboard"
        Me.cmdPasteFromClipboard.Size = New System.Drawing.Size(128, 24)
        Me.cmdPasteFromClipboard.TabIndex = 5
        Me.cmdPasteFromClipboard.Text = "Paste From Clipboard"
        '
        'cmdCopySelectionToClipboard
        '
        Me.cmdCopySelectionToClipboard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCopySelectionToClipboard.Location = New System.Drawing.Point(8, 40)
        Me.cmdCopySelectionToClipboard.Name = "cmdCopySelectionToClipboard"
        Me.cmdCopySelectionToClipboard.Size = New System.Drawing.Size(264, 24)
        Me.cmdCopySelectionToClipboard.TabIndex = 4
        Me.cmdCopySelectionToClipboard.Text = "Copy Selection To Clipboard"
        '
        'cmdCopyToClipboard
        '
        Me.cmdCopyToClipboard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCopyToClipboard.Location = New System.Drawing.Point(8, 16)
        Me.cmdCopyToClipboard.Name = "cmdCopyToClipboard"
        Me.cmdCopyToClipboard.Size = New System.Drawing.Size(136, 24)
        Me.cmdCopyToClipboard.TabIndex = 3
        Me.cmdCopyToClipboard.Text = "Copy To Clipboard"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label16)
        Me.GroupBox12.Controls.Add(Me.cboBackStyle)
        Me.GroupBox12.Controls.Add(Me.cmdBackColor)
        Me.GroupBox12.Controls.Add(Me.cmdForeColor)
        Me.GroupBox12.Controls.Add(Me.chkShowBorder)
        Me.GroupBox12.Controls.Add(Me.cmdBorderColor)
        Me.GroupBox12.Controls.Add(Me.txtBorderWidth)
        Me.GroupBox12.Controls.Add(Me.Label17)
        Me.GroupBox12.Controls.Add(Me.Label4)
        Me.GroupBox12.Controls.Add(Me.cboAlign)
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox12.Location = New System.Drawing.Point(552, 0)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(136, 224)
        Me.GroupBox12.TabIndex = 14
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Interface Setting"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(8, 176)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 16)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "Back Style"
        '
        'cboBackStyle
        '
        Me.cboBackStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBackStyle.Location = New System.Drawing.Point(8, 192)
        Me.cboBackStyle.Name = "cboBackStyle"
        Me.cboBackStyle.Size = New System.Drawing.Size(120, 21)
        Me.cboBackStyle.TabIndex = 20
        '
        'cmdBackColor
        '
        Me.cmdBackColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBackColor.Location = New System.Drawing.Point(8, 144)
        Me.cmdBackColor.Name = "cmdBackColor"
        Me.cmdBackColor.Size = New System.Drawing.Size(120, 24)
        Me.cmdBackColor.TabIndex = 19
        Me.cmdBackColor.Text = "Back Color"
        '
        'cmdForeColor
        '
        Me.cmdForeColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdForeColor.Location = New System.Drawing.Point(8, 120)
        Me.cmdForeColor.Name = "cmdForeColor"
        Me.cmdForeColor.Size = New System.Drawing.Size(120, 24)
        Me.cmdForeColor.TabIndex = 18
        Me.cmdForeColor.Text = "Fore Color"
        '
        'chkShowBorder
        '
        Me.chkShowBorder.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkShowBorder.Location = New System.Drawing.Point(8, 56)
        Me.chkShowBorder.Name = "chkShowBorder"
        Me.chkShowBorder.Size = New System.Drawing.Size(96, 16)
        Me.chkShowBorder.TabIndex = 17
        Me.chkShowBorder.Text = "Show Border"
        '
        'cmdBorderColor
        '
        Me.cmdBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBorderColor.Location = New System.Drawing.Point(8, 96)
        Me.cmdBorderColor.Name = "cmdBorderColor"
        Me.cmdBorderColor.Size = New System.Drawing.Size(120, 24)
        Me.cmdBorderColor.TabIndex = 16
        Me.cmdBorderColor.Text = "Border Color"
        '
        'txtBorderWidth
        '
        Me.txtBorderWidth.Location = New System.Drawing.Point(64, 72)
        Me.txtBorderWidth.Name = "txtBorderWidth"
        Me.txtBorderWidth.Size = New System.Drawing.Size(64, 20)
        Me.txtBorderWidth.TabIndex = 15
        Me.txtBorderWidth.Text = "1"
        Me.txtBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(16, 72)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 16)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Width"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Alignment"
        '
        'cboAlign
        '
        Me.cboAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAlign.Location = New System.Drawing.Point(8, 32)
        Me.cboAlign.Name = "cboAlign"
        Me.cboAlign.Size = New System.Drawing.Size(120, 21)
        Me.cboAlign.TabIndex = 0
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label19)
        Me.GroupBox16.Controls.Add(Me.Label18)
        Me.GroupBox16.Controls.Add(Me.txtMousePosY)
        Me.GroupBox16.Controls.Add(Me.txtMousePosX)
        Me.GroupBox16.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox16.Location = New System.Drawing.Point(552, 224)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(136, 48)
        Me.GroupBox16.TabIndex = 17
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Mouse Position"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(64, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(12, 16)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "Y"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(8, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(12, 16)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "X"
        '
        'txtMousePosY
        '
        Me.txtMousePosY.Location = New System.Drawing.Point(80, 16)
        Me.txtMousePosY.Name = "txtMousePosY"
        Me.txtMousePosY.ReadOnly = True
        Me.txtMousePosY.Size = New System.Drawing.Size(32, 20)
        Me.txtMousePosY.TabIndex = 13
        Me.txtMousePosY.Text = "0"
        Me.txtMousePosY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMousePosX
        '
        Me.txtMousePosX.Location = New System.Drawing.Point(24, 16)
        Me.txtMousePosX.Name = "txtMousePosX"
        Me.txtMousePosX.ReadOnly = True
        Me.txtMousePosX.Size = New System.Drawing.Size(32, 20)
        Me.txtMousePosX.TabIndex = 12
        Me.txtMousePosX.Text = "0"
        Me.txtMousePosX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label20)
        Me.GroupBox17.Controls.Add(Me.txtVResolution)
        Me.GroupBox17.Controls.Add(Me.txtHResolution)
        Me.GroupBox17.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox17.Location = New System.Drawing.Point(544, 344)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(136, 48)
        Me.GroupBox17.TabIndex = 18
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Resolution (dpi)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(64, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(12, 16)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "X"
        '
        'txtVResolution
        '
        Me.txtVResolution.Location = New System.Drawing.Point(80, 16)
        Me.txtVResolution.Name = "txtVResolution"
        Me.txtVResolution.ReadOnly = True
        Me.txtVResolution.Size = New System.Drawing.Size(40, 20)
        Me.txtVResolution.TabIndex = 13
        Me.txtVResolution.Text = "0"
        Me.txtVResolution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHResolution
        '
        Me.txtHResolution.Location = New System.Drawing.Point(16, 16)
        Me.txtHResolution.Name = "txtHResolution"
        Me.txtHResolution.ReadOnly = True
        Me.txtHResolution.Size = New System.Drawing.Size(40, 20)
        Me.txtHResolution.TabIndex = 12
        Me.txtHResolution.Text = "0"
        Me.txtHResolution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label24)
        Me.GroupBox18.Controls.Add(Me.Label21)
        Me.GroupBox18.Controls.Add(Me.txtPixelColor)
        Me.GroupBox18.Controls.Add(Me.txtB)
        Me.GroupBox18.Controls.Add(Me.txtG)
        Me.GroupBox18.Controls.Add(Me.txtR)
        Me.GroupBox18.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox18.Location = New System.Drawing.Point(552, 272)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(136, 72)
        Me.GroupBox18.TabIndex = 19
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Pixel Color"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(8, 40)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 16)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "Pixel"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(8, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 16)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "RGB"
        '
        'txtPixelColor
        '
        Me.txtPixelColor.Location = New System.Drawing.Point(40, 40)
        Me.txtPixelColor.Name = "txtPixelColor"
        Me.txtPixelColor.ReadOnly = True
        Me.txtPixelColor.Size = New System.Drawing.Size(88, 20)
        Me.txtPixelColor.TabIndex = 17
        Me.txtPixelColor.Text = "0"
        Me.txtPixelColor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB
        '
        Me.txtB.Location = New System.Drawing.Point(104, 16)
        Me.txtB.Name = "txtB"
        Me.txtB.ReadOnly = True
        Me.txtB.Size = New System.Drawing.Size(24, 20)
        Me.txtB.TabIndex = 16
        Me.txtB.Text = "0"
        Me.txtB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG
        '
        Me.txtG.Location = New System.Drawing.Point(72, 16)
        Me.txtG.Name = "txtG"
        Me.txtG.ReadOnly = True
        Me.txtG.Size = New System.Drawing.Size(24, 20)
        Me.txtG.TabIndex = 15
        Me.txtG.Text = "0"
        Me.txtG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtR
        '
        Me.txtR.Location = New System.Drawing.Point(40, 16)
        Me.txtR.Name = "txtR"
        Me.txtR.ReadOnly = True
        Me.txtR.Size = New System.Drawing.Size(24, 20)
        Me.txtR.TabIndex = 14
        Me.txtR.Text = "0"
        Me.txtR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdUndo
        '
        Me.cmdUndo.Enabled = False
        Me.cmdUndo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUndo.Location = New System.Drawing.Point(8, 664)
        Me.cmdUndo.Name = "cmdUndo"
        Me.cmdUndo.Size = New System.Drawing.Size(120, 40)
        Me.cmdUndo.TabIndex = 21
        Me.cmdUndo.Text = "UNDO"
        '
        'chkSelectionMode
        '
        Me.chkSelectionMode.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkSelectionMode.BackgroundImage = CType(resources.GetObject("chkSelectionMode.BackgroundImage"), System.Drawing.Image)
        Me.chkSelectionMode.Location = New System.Drawing.Point(432, 672)
        Me.chkSelectionMode.Name = "chkSelectionMode"
        Me.chkSelectionMode.Size = New System.Drawing.Size(32, 32)
        Me.chkSelectionMode.TabIndex = 24
        '
        'chkMovementMode
        '
        Me.chkMovementMode.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkMovementMode.BackgroundImage = CType(resources.GetObject("chkMovementMode.BackgroundImage"), System.Drawing.Image)
        Me.chkMovementMode.Location = New System.Drawing.Point(288, 672)
        Me.chkMovementMode.Name = "chkMovementMode"
        Me.chkMovementMode.Size = New System.Drawing.Size(32, 32)
        Me.chkMovementMode.TabIndex = 23
        '
        'cmdOriginal
        '
        Me.cmdOriginal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOriginal.Location = New System.Drawing.Point(136, 664)
        Me.cmdOriginal.Name = "cmdOriginal"
        Me.cmdOriginal.Size = New System.Drawing.Size(120, 40)
        Me.cmdOriginal.TabIndex = 26
        Me.cmdOriginal.Text = "Back to Original"
        '
        'Label26
        '
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(320, 664)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 40)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "- Drag and drop the image when scroll bar occur"
        '
        'Label27
        '
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(464, 664)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(88, 40)
        Me.Label27.TabIndex = 28
        Me.Label27.Text = "- Make a selection of the image"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label38)
        Me.GroupBox20.Controls.Add(Me.Label34)
        Me.GroupBox20.Controls.Add(Me.txtAlpha)
        Me.GroupBox20.Controls.Add(Me.Label33)
        Me.GroupBox20.Controls.Add(Me.Label37)
        Me.GroupBox20.Controls.Add(Me.txtDrawImageHeight)
        Me.GroupBox20.Controls.Add(Me.Label32)
        Me.GroupBox20.Controls.Add(Me.txtDrawImageWidth)
        Me.GroupBox20.Controls.Add(Me.Label11)
        Me.GroupBox20.Controls.Add(Me.Label14)
        Me.GroupBox20.Controls.Add(Me.txtDrawImagePosY)
        Me.GroupBox20.Controls.Add(Me.txtDrawImagePosX)
        Me.GroupBox20.Controls.Add(Me.Label31)
        Me.GroupBox20.Controls.Add(Me.cmdDrawTransparencyImage)
        Me.GroupBox20.Controls.Add(Me.cmdDrawImage)
        Me.GroupBox20.Controls.Add(Me.cmdBrowseImage)
        Me.GroupBox20.Controls.Add(Me.txtDrawImage)
        Me.GroupBox20.Controls.Add(Me.Label10)
        Me.GroupBox20.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox20.Location = New System.Drawing.Point(696, 368)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(280, 120)
        Me.GroupBox20.TabIndex = 29
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Draw Image"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(8, 64)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(71, 16)
        Me.Label38.TabIndex = 48
        Me.Label38.Text = "Transparent: "
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(160, 64)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 16)
        Me.Label34.TabIndex = 47
        Me.Label34.Text = "(0-100)"
        '
        'txtAlpha
        '
        Me.txtAlpha.Location = New System.Drawing.Point(120, 64)
        Me.txtAlpha.Name = "txtAlpha"
        Me.txtAlpha.Size = New System.Drawing.Size(32, 20)
        Me.txtAlpha.TabIndex = 46
        Me.txtAlpha.Text = "50"
        Me.txtAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(80, 64)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(33, 16)
        Me.Label33.TabIndex = 45
        Me.Label33.Text = "Alpha"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(8, 40)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(27, 16)
        Me.Label37.TabIndex = 44
        Me.Label37.Text = "Pos:"
        '
        'txtDrawImageHeight
        '
        Me.txtDrawImageHeight.Location = New System.Drawing.Point(240, 40)
        Me.txtDrawImageHeight.Name = "txtDrawImageHeight"
        Me.txtDrawImageHeight.Size = New System.Drawing.Size(32, 20)
        Me.txtDrawImageHeight.TabIndex = 43
        Me.txtDrawImageHeight.Text = "45"
        Me.txtDrawImageHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(200, 40)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(37, 16)
        Me.Label32.TabIndex = 42
        Me.Label32.Text = "Height"
        '
        'txtDrawImageWidth
        '
        Me.txtDrawImageWidth.Location = New System.Drawing.Point(168, 40)
        Me.txtDrawImageWidth.Name = "txtDrawImageWidth"
        Me.txtDrawImageWidth.Size = New System.Drawing.Size(32, 20)
        Me.txtDrawImageWidth.TabIndex = 41
        Me.txtDrawImageWidth.Text = "64"
        Me.txtDrawImageWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(136, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 16)
        Me.Label11.TabIndex = 40
        Me.Label11.Text = "Width"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(88, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(12, 16)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "Y"
        '
        'txtDrawImagePosY
        '
        Me.txtDrawImagePosY.Location = New System.Drawing.Point(104, 40)
        Me.txtDrawImagePosY.Name = "txtDrawImagePosY"
        Me.txtDrawImagePosY.Size = New System.Drawing.Size(24, 20)
        Me.txtDrawImagePosY.TabIndex = 38
        Me.txtDrawImagePosY.Text = "5"
        Me.txtDrawImagePosY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDrawImagePosX
        '
        Me.txtDrawImagePosX.Location = New System.Drawing.Point(56, 40)
        Me.txtDrawImagePosX.Name = "txtDrawImagePosX"
        Me.txtDrawImagePosX.Size = New System.Drawing.Size(24, 20)
        Me.txtDrawImagePosX.TabIndex = 37
        Me.txtDrawImagePosX.Text = "40"
        Me.txtDrawImagePosX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(40, 40)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(12, 16)
        Me.Label31.TabIndex = 36
        Me.Label31.Text = "X"
        '
        'cmdDrawTransparencyImage
        '
        Me.cmdDrawTransparencyImage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDrawTransparencyImage.Location = New System.Drawing.Point(120, 88)
        Me.cmdDrawTransparencyImage.Name = "cmdDrawTransparencyImage"
        Me.cmdDrawTransparencyImage.Size = New System.Drawing.Size(152, 24)
        Me.cmdDrawTransparencyImage.TabIndex = 35
        Me.cmdDrawTransparencyImage.Text = "Draw Transparency Image"
        '
        'cmdDrawImage
        '
        Me.cmdDrawImage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDrawImage.Location = New System.Drawing.Point(8, 88)
        Me.cmdDrawImage.Name = "cmdDrawImage"
        Me.cmdDrawImage.Size = New System.Drawing.Size(104, 24)
        Me.cmdDrawImage.TabIndex = 34
        Me.cmdDrawImage.Text = "Draw Image"
        '
        'cmdBrowseImage
        '
        Me.cmdBrowseImage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBrowseImage.Location = New System.Drawing.Point(248, 16)
        Me.cmdBrowseImage.Name = "cmdBrowseImage"
        Me.cmdBrowseImage.Size = New System.Drawing.Size(24, 24)
        Me.cmdBrowseImage.TabIndex = 31
        Me.cmdBrowseImage.Text = "..."
        '
        'txtDrawImage
        '
        Me.txtDrawImage.Location = New System.Drawing.Point(40, 16)
        Me.txtDrawImage.Name = "txtDrawImage"
        Me.txtDrawImage.ReadOnly = True
        Me.txtDrawImage.Size = New System.Drawing.Size(208, 20)
        Me.txtDrawImage.TabIndex = 30
        Me.txtDrawImage.Text = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(8, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 16)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Image"
        '
        'PictureViewerPro1
        '
        Me.PictureViewerPro1.Location = New System.Drawing.Point(8, 112)
        Me.PictureViewerPro1.Name = "PictureViewerPro1"
        Me.PictureViewerPro1.OcxState = CType(resources.GetObject("PictureViewerPro1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.PictureViewerPro1.Size = New System.Drawing.Size(536, 544)
        Me.PictureViewerPro1.TabIndex = 30
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.cmdResize)
        Me.GroupBox7.Controls.Add(Me.txtCurHeight)
        Me.GroupBox7.Controls.Add(Me.txtCurWidth)
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Red
        Me.GroupBox7.Location = New System.Drawing.Point(552, 464)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(136, 96)
        Me.GroupBox7.TabIndex = 32
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Current Size"
        '
        'cmdResize
        '
        Me.cmdResize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdResize.Location = New System.Drawing.Point(32, 64)
        Me.cmdResize.Name = "cmdResize"
        Me.cmdResize.Size = New System.Drawing.Size(80, 24)
        Me.cmdResize.TabIndex = 32
        Me.cmdResize.Text = "Resize"
        '
        'txtCurHeight
        '
        Me.txtCurHeight.Location = New System.Drawing.Point(48, 40)
        Me.txtCurHeight.Name = "txtCurHeight"
        Me.txtCurHeight.Size = New System.Drawing.Size(72, 20)
        Me.txtCurHeight.TabIndex = 8
        Me.txtCurHeight.Text = ""
        Me.txtCurHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCurWidth
        '
        Me.txtCurWidth.Location = New System.Drawing.Point(48, 16)
        Me.txtCurWidth.Name = "txtCurWidth"
        Me.txtCurWidth.Size = New System.Drawing.Size(72, 20)
        Me.txtCurWidth.TabIndex = 7
        Me.txtCurWidth.Text = ""
        Me.txtCurWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(8, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Height"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(8, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 16)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Width"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.cmdCrop)
        Me.GroupBox14.Controls.Add(Me.txtCropHeight)
        Me.GroupBox14.Controls.Add(Me.txtCropWidth)
        Me.GroupBox14.Controls.Add(Me.Label40)
        Me.GroupBox14.Controls.Add(Me.Label41)
        Me.GroupBox14.Controls.Add(Me.txtCropTop)
        Me.GroupBox14.Controls.Add(Me.txtCropLeft)
        Me.GroupBox14.Controls.Add(Me.Label25)
        Me.GroupBox14.Controls.Add(Me.Label39)
        Me.GroupBox14.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox14.Location = New System.Drawing.Point(552, 560)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(136, 144)
        Me.GroupBox14.TabIndex = 33
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Crop"
        '
        'cmdCrop
        '
        Me.cmdCrop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCrop.Location = New System.Drawing.Point(32, 112)
        Me.cmdCrop.Name = "cmdCrop"
        Me.cmdCrop.Size = New System.Drawing.Size(80, 24)
        Me.cmdCrop.TabIndex = 17
        Me.cmdCrop.Text = "Crop"
        '
        'txtCropHeight
        '
        Me.txtCropHeight.Location = New System.Drawing.Point(48, 88)
        Me.txtCropHeight.Name = "txtCropHeight"
        Me.txtCropHeight.Size = New System.Drawing.Size(72, 20)
        Me.txtCropHeight.TabIndex = 16
        Me.txtCropHeight.Text = "200"
        Me.txtCropHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCropWidth
        '
        Me.txtCropWidth.Location = New System.Drawing.Point(48, 64)
        Me.txtCropWidth.Name = "txtCropWidth"
        Me.txtCropWidth.Size = New System.Drawing.Size(72, 20)
        Me.txtCropWidth.TabIndex = 15
        Me.txtCropWidth.Text = "200"
        Me.txtCropWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(8, 88)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(37, 16)
        Me.Label40.TabIndex = 14
        Me.Label40.Text = "Height"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(8, 64)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(33, 16)
        Me.Label41.TabIndex = 13
        Me.Label41.Text = "Width"
        '
        'txtCropTop
        '
        Me.txtCropTop.Location = New System.Drawing.Point(48, 40)
        Me.txtCropTop.Name = "txtCropTop"
        Me.txtCropTop.Size = New System.Drawing.Size(72, 20)
        Me.txtCropTop.TabIndex = 12
        Me.txtCropTop.Text = "0"
        Me.txtCropTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCropLeft
        '
        Me.txtCropLeft.Location = New System.Drawing.Point(48, 16)
        Me.txtCropLeft.Name = "txtCropLeft"
        Me.txtCropLeft.Size = New System.Drawing.Size(72, 20)
        Me.txtCropLeft.TabIndex = 11
        Me.txtCropLeft.Text = "0"
        Me.txtCropLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(8, 40)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(24, 16)
        Me.Label25.TabIndex = 10
        Me.Label25.Text = "Top"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(8, 16)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(23, 16)
        Me.Label39.TabIndex = 9
        Me.Label39.Text = "Left"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(984, 710)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.PictureViewerPro1)
        Me.Controls.Add(Me.GroupBox20)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.cmdOriginal)
        Me.Controls.Add(Me.chkSelectionMode)
        Me.Controls.Add(Me.chkMovementMode)
        Me.Controls.Add(Me.cmdUndo)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        CType(Me.PictureViewerPro1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
