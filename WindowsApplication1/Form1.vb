Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each WithEvents field rewires its Handles-bound handlers whenever it is reassigned.
    ''' Replacing a control instance keeps its event handlers, while setting a field to Nothing
    ''' quietly detaches them. Friend makes these controls reachable from the whole assembly, not
    ''' only from this form.
    ''' </summary>
    Friend WithEvents cmdZoomOut As System.Windows.Forms.Button
    ''' <summary>
    ''' Until some code assigns them, every one of these fields holds Nothing. Touching a control
    ''' here before the form creates its controls raises a NullReferenceException instead of
    ''' yielding a default.
    ''' </summary>
    Friend WithEvents cmdZoomToFit As System.Windows.Forms.Button
    Friend WithEvents cmdZoomByWidth As System.Windows.Forms.Button
    Friend WithEvents cmdZoomByHeight As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A TextBox yields only a String through Text, so an angle read from txtAngle has to be parsed
    ''' first. Integer.Parse throws on empty or non-numeric text, while Integer.TryParse returns
    ''' False and leaves the result at zero.
    ''' </summary>
    Friend WithEvents txtAngle As System.Windows.Forms.TextBox
    Friend WithEvents cmdRotate90 As System.Windows.Forms.Button
    Friend WithEvents cmdRotate180 As System.Windows.Forms.Button
    Friend WithEvents cmdRotate270 As System.Windows.Forms.Button
    Friend WithEvents cmdHFlip As System.Windows.Forms.Button
    Friend WithEvents cmdVFlip As System.Windows.Forms.Button
    Friend WithEvents cmdRotateByAngle As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtWidth and txtHeight, like every TextBox here, accept free text with no numeric limit of
    ''' their own. A blank, negative or out-of-range value such as 99999999999 reaches whatever
    ''' reads it unchanged, and converting that to Integer overflows.
    ''' </summary>
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A ComboBox reports SelectedIndex as -1 and SelectedItem as Nothing while no entry is chosen.
    ''' That is the state of a freshly filled list until its index is set, so reading the choice
    ''' must allow for the empty case.
    ''' </summary>
    Friend WithEvents cboAlign As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' These two boxes are ordinary TextBox controls, so unless ReadOnly is set the user can type
    ''' into them. Text written here by code can later be overwritten by hand.
    ''' </summary>
    Friend WithEvents txtMousePosX As System.Windows.Forms.TextBox
    Friend WithEvents txtMousePosY As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents txtHResolution As System.Windows.Forms.TextBox
    Friend WithEvents txtVResolution As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtR, txtG, txtB and txtPixelColor are separate controls, and setting one changes none of
    ''' the others. Keeping the three channel boxes and the combined box in step needs an assignment
    ''' to each.
    ''' </summary>
    Friend WithEvents txtG As System.Windows.Forms.TextBox
    Friend WithEvents txtR As System.Windows.Forms.TextBox
    Friend WithEvents txtPixelColor As System.Windows.Forms.TextBox
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    Friend WithEvents cmdCopySelectionToClipboard As System.Windows.Forms.Button
    Friend WithEvents cmdCopyToClipboard As System.Windows.Forms.Button
    Friend WithEvents cmdPasteFromClipboard As System.Windows.Forms.Button
    Friend WithEvents cmdUndo As System.Windows.Forms.Button
    ''' <summary>
    ''' The dialogs follow the same WithEvents rule, so any handler bound to them with Handles moves
    ''' to whatever instance the field holds.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' A ColorDialog keeps its Color property on the instance. Because every color button shares
    ''' this single field, each ShowDialog opens on whichever color was picked last. Cancel returns
    ''' DialogResult.Cancel and leaves Color at its previous value.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    ''' <summary>
    ''' Each CheckBox holds its own Checked state. Nothing in these declarations ties the two
    ''' together, so selection mode and movement mode can both be checked at the same time.
    ''' </summary>
    Friend WithEvents chkSelectionMode As System.Windows.Forms.CheckBox
    Friend WithEvents chkMovementMode As System.Windows.Forms.CheckBox
    Friend WithEvents cmdOriginal As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtDrawText As System.Windows.Forms.TextBox
    Friend WithEvents txtDrawText2 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtDrawImage As System.Windows.Forms.TextBox
    Friend WithEvents cmdBrowseImage As System.Windows.Forms.Button
    Friend WithEvents cmdDrawImage As System.Windows.Forms.Button
    Friend WithEvents cmdDrawTransparencyImage As System.Windows.Forms.Button
    ''' <summary>
    ''' The ActiveX viewer is reached through its interop wrapper type. Because the field is
    ''' WithEvents, assigning a different instance unhooks every Handles-bound handler from the old
    ''' control and hooks it to the new one.
    ''' </summary>
    Friend WithEvents PictureViewerPro1 As AxPICTUREVIEWERPROLib.AxPictureViewerPro
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Besides the Boolean Checked, a CheckBox exposes CheckState, which can be Indeterminate only
    ''' when ThreeState is True. With the default two states, Checked alone fully describes the
    ''' border choice.
    ''' </summary>
    Friend WithEvents chkShowBorder As System.Windows.Forms.CheckBox
    Friend WithEvents cmdBorderColor As System.Windows.Forms.Button
    Friend WithEvents txtBorderWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmdBackColor As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtJPGQuality As System.Windows.Forms.TextBox
    Friend WithEvents cboFormat As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' With AutoCheck on, checking one RadioButton clears the others that share its parent
    ''' container. Which of these five compression options exclude each other therefore depends on
    ''' the container each one is added to.
    ''' </summary>
    Friend WithEvents optUncompressed As System.Windows.Forms.RadioButton
    Friend WithEvents optRLE As System.Windows.Forms.RadioButton
    Friend WithEvents optCCITT4 As System.Windows.Forms.RadioButton
    Friend WithEvents optCCITT3 As System.Windows.Forms.RadioButton
    Friend WithEvents optLZW As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox does not check paths. CheckFileExists on an OpenFileDialog applies only to files
    ''' picked through the dialog, so a name typed here can point to a missing file or folder.
    ''' </summary>
    Friend WithEvents txtOutFileName As System.Windows.Forms.TextBox
    Friend WithEvents txtLoadFileName As System.Windows.Forms.TextBox
    Friend WithEvents cmdBrowse As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdFitToWindow As System.Windows.Forms.Button
    Friend WithEvents cmdZoomIn As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents cmdDrawText As System.Windows.Forms.Button
    Friend WithEvents cboDrawStyle As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents chkItalic As System.Windows.Forms.CheckBox
    Friend WithEvents chkBold As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' If the parsed size is passed to a System.Drawing.Font constructor, a value of zero or less
    ''' throws ArgumentException. Text such as 0 or -4 typed here fails at that call, not at
    ''' parsing.
    ''' </summary>
    Friend WithEvents txtFontSize As System.Windows.Forms.TextBox
    Friend WithEvents cboFont As System.Windows.Forms.ComboBox
    Friend WithEvents cmdTextColor As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtTextAngle As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtDrawPosY As System.Windows.Forms.TextBox
    Friend WithEvents txtDrawPosX As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' The printer and server names are plain strings with no validation by the TextBox itself. An
    ''' empty server box and an empty printer box are both accepted as text.
    ''' </summary>
    Friend WithEvents txtPrinterName As System.Windows.Forms.TextBox
    Friend WithEvents txtServerName As System.Windows.Forms.TextBox
    Friend WithEvents cmdSelectPrinterBySize As System.Windows.Forms.Button
    Friend WithEvents cmdSelectPrinter As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdDefaultPrinterBySize As System.Windows.Forms.Button
    Friend WithEvents cmdDefaultPrinter As System.Windows.Forms.Button
    Friend WithEvents cmdPrintBySize As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmdForeColor As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtAlpha As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtDrawImageHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtDrawImageWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtDrawImagePosY As System.Windows.Forms.TextBox
    Friend WithEvents txtDrawImagePosX As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdResize As System.Windows.Forms.Button
    ''' <summary>
    ''' txtCurWidth and txtCurHeight are editable TextBox controls like the others. Their text stays
    ''' as last set or typed until code writes it again.
    ''' </summary>
    Friend WithEvents txtCurHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtCurWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdCrop As System.Windows.Forms.Button
    ''' <summary>
    ''' The crop box is split across four independent text boxes, each parsed on its own. If they
    ''' are combined into a System.Drawing.Rectangle, Right equals Left plus Width, so a left of 10
    ''' and a width of 50 give a right edge of 60. That edge must not pass the image width for the
    ''' rectangle to stay inside the image.
    ''' </summary>
    Friend WithEvents txtCropHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtCropWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtCropTop As System.Windows.Forms.TextBox
    Friend WithEvents txtCropLeft As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
End Class
