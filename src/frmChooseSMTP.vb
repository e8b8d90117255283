''' <summary>
''' Dialog for choosing an SMTP server: picking a combo entry fills the text box, and OK copies the
''' text box into the label on frmLordeNor's default instance.
''' </summary>
Public Class frmChooseSMTP


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        frmLordeNor.lblSMTP.Text = txtSMTP.Text
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub cboSMTPChooser_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSMTPChooser.SelectedIndexChanged
        Dim words() As String
        ' Only entries containing a colon are used; with "Mail: smtp.example.com" the host text
        ' becomes "smtp.example.com", and anything after a second colon is dropped.
        If (cboSMTPChooser.Text <> "" And cboSMTPChooser.Text.IndexOf(":"c) <> -1) Then
            words = cboSMTPChooser.Text.Split(":"c)
            txtSMTP.Text = words(1).Trim
        End If
    End Sub
End Class
