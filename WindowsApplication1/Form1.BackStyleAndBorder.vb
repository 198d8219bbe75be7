' Copies back-style and border-width choices from the form's controls onto PictureViewerPro1, with
' each handler setting one property when its control's selection changes or its text is validated.
Imports PICTUREVIEWERPROLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents cboBackStyle As System.Windows.Forms.ComboBox
#End Region


    Private Sub cboBackStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBackStyle.SelectedIndexChanged

        ' Item order must match BackStyle's numbering, because index 1 becomes the member with
        ' value 1.
        PictureViewerPro1.BackStyle = CType(cboBackStyle.SelectedIndex, PICTUREVIEWERPROLib.BackStyle)

    End Sub

    ''' <summary>
    ''' Runs after focus leaves the box, so typing alone leaves the border unchanged.
    ''' </summary>
    Private Sub txtBorderWidth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBorderWidth.Validated

        ' CDbl parses with the current culture. Empty or non-numeric text keeps the width as it was.
        If IsNumeric(txtBorderWidth.Text) Then
            PictureViewerPro1.BorderWidth = CDbl(txtBorderWidth.Text)
        End If

    End Sub

    Private Sub PictureViewerPro1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureViewerPro1.Enter

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
