''' <summary>
''' Main window whose two buttons open the SMTP chooser and the culture test as modal dialogs
''' through their default form instances.
''' </summary>
Public Class frmLordeNor

    Private Sub cmdChooseSMTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChooseSMTP.Click
        frmChooseSMTP.ShowDialog()
    End Sub

    Private Sub cmdCultureTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCultureTest.Click
        frmCultureTest.ShowDialog()
    End Sub
End Class
