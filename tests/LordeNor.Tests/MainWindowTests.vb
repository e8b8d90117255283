'The jobs, each run from the main window as the program joins it: through the default
'instances of My.Forms, with the dialog driven from its Shown event while ShowDialog runs.
Public Class MainWindowTests

    ''' <summary>
    ''' Forms is the My.Forms default-instance collection; assigning Nothing to an entry discards
    ''' that form, and the next read builds a fresh one.
    ''' </summary>
    Private ReadOnly Forms As Global.LordeNor.My.MyProject.MyForms = Global.LordeNor.My.MyProject.Forms

    Public Sub New()
        'Every test starts with new default instances.
        Forms.frmLordeNor = Nothing
        ' The dialogs are reset too, so Shown handlers added by one test never fire on a dialog
        ' used by a later test.
        Forms.frmChooseSMTP = Nothing
        Forms.frmCultureTest = Nothing
        'A button clicks only while its window is shown.
        Forms.frmLordeNor.Show()
    End Sub

    ''' <summary>
    ''' Subclassing gives the test access to the protected OnCreateMainForm, yielding the startup
    ''' form without running the message loop.
    ''' </summary>
    Private Class StartedApplication
        Inherits Global.LordeNor.My.MyApplication

        Public Function CreateMainForm() As System.Windows.Forms.Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartMakesMainWindowShowingDefaultServer()
        Dim main As System.Windows.Forms.Form = New StartedApplication().CreateMainForm()
        ' Assert.Same requires the startup form to be the default instance itself, since the
        ' dialogs write back to that instance.
        Assert.Same(Forms.frmLordeNor, main)
        Assert.Equal("smtp.ccat.be", Forms.frmLordeNor.lblSMTP.Text)
    End Sub

    <Fact>
    Public Sub PickedProviderGoesToMainWindowOnOK()
        Dim dialog = Forms.frmChooseSMTP
        Dim picked As String = Nothing
        ' ShowDialog blocks until a button closes the dialog, and Shown fires once it is visible,
        ' so this handler runs the whole exchange before the PerformClick below returns.
        AddHandler dialog.Shown, Sub()
                                     dialog.cboSMTPChooser.SelectedItem = "Ping: relay.ping.be"
                                     ' Read after selection, the text box must hold only the host
                                     ' part of "Ping: relay.ping.be".
                                     picked = dialog.txtSMTP.Text
                                     dialog.OK_Button.PerformClick()
                                 End Sub
        Forms.frmLordeNor.cmdChooseSMTP.PerformClick()
        Assert.Equal("relay.ping.be", picked)
        Assert.Equal("relay.ping.be", Forms.frmLordeNor.lblSMTP.Text)
    End Sub

    <Fact>
    Public Sub HeadingKeepsServerAndCancelKeepsMainWindow()
        Dim dialog = Forms.frmChooseSMTP
        Dim afterHeading As String = Nothing
        AddHandler dialog.Shown, Sub()
                                     dialog.txtSMTP.Text = "mail.example.test"
                                     ' Picking the heading entry must leave typed text untouched,
                                     ' which afterHeading records before a real provider is
                                     ' chosen.
                                     dialog.cboSMTPChooser.SelectedItem = "Belgische providers"
                                     afterHeading = dialog.txtSMTP.Text
                                     dialog.cboSMTPChooser.SelectedItem = "Ping: relay.ping.be"
                                     ' Cancel after picking a provider must leave the main label
                                     ' at its default server.
                                     dialog.Cancel_Button.PerformClick()
                                 End Sub
        Forms.frmLordeNor.cmdChooseSMTP.PerformClick()
        Assert.Equal("mail.example.test", afterHeading)
        Assert.Equal("smtp.ccat.be", Forms.frmLordeNor.lblSMTP.Text)
    End Sub

    'Mono 6.8 has no culture pa-IN: the loop stops there, after the box was cleared.
    <Fact>
    Public Sub CultureTestClearsResultsAndStopsAtCultureMonoLacks()
        Dim dialog = Forms.frmCultureTest
        Dim failure As System.Globalization.CultureNotFoundException = Nothing
        AddHandler dialog.Shown, Sub()
                                     dialog.txtResults.Text = "older text"
                                     Try
                                         ' Catching inside the handler keeps the exception from
                                         ' escaping ShowDialog, so OK still closes the dialog.
                                         dialog.cmdRunTest.PerformClick()
                                     Catch ex As System.Globalization.CultureNotFoundException
                                         failure = ex
                                     End Try
                                     dialog.OK_Button.PerformClick()
                                 End Sub
        Forms.frmLordeNor.cmdCultureTest.PerformClick()
        Assert.NotNull(failure)
        Assert.Contains("pa-IN", failure.Message)
        Assert.Equal("", dialog.txtResults.Text)
    End Sub

End Class
