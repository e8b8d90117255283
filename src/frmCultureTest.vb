' Formats zero with the pattern "0.00" under each culture in a fixed list, labels the decimal
' separator each culture produces, and then shows the current culture as read through both
' Application and CultureInfo. The OK and Cancel buttons set DialogResult before closing, so a
' caller using ShowDialog can tell which button closed the form. The run button keeps all its
' state in local variables and rebuilds the results text box on every click.
Imports System.Globalization

Public Class frmCultureTest

    ''' <summary>
    ''' DialogResult is set before Close so that ShowDialog returns OK to the caller.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' DialogResult is set before Close so that ShowDialog returns Cancel to the caller.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub cmdRunTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRunTest.Click
        Dim awlangEU() As String = {"en-AU", _
                                  "en-BZ", _
                                  "en-GB", _
                                  "en-US", _
                                  "en-CA", _
                                  "nl-BE", _
                                  "nl-NL"}

        ' The list below is the one the loop walks, and its order sets the order of the output
        ' lines. Every entry must be a culture name the runtime recognises, because New
        ' CultureInfo throws on an unknown name. That throw would end the handler with the text
        ' box already cleared.
        Dim awlang() As String = {"af-ZA", _
                                  "sq-AL", _
                                  "ar-DZ", _
                                  "ar-BH", _
                                  "ar-EG", _
                                  "ar-IQ", _
                                  "ar-JO", _
                                  "ar-KW", _
                                  "ar-LB", _
                                  "ar-LY", _
                                  "ar-MA", _
                                  "ar-OM", _
                                  "ar-QA", _
                                  "ar-SA", _
                                  "ar-SY", _
                                  "ar-TN", _
                                  "ar-AE", _
                                  "ar-YE", _
                                  "hy-AM", _
                                  "eu-ES", _
                                  "be-BY", _
                                  "bg-BG", _
                                  "ca-ES", _
                                  "zh-HK", _
                                  "zh-MO", _
                                  "zh-CN", _
                                  "zh-SG", _
                                  "zh-TW", _
                                  "hr-HR", _
                                  "cs-CZ", _
                                  "da-DK", _
                                  "nl-BE", _
                                  "nl-NL", _
                                  "en-AU", _
                                  "en-BZ", _
                                  "en-CA", _
                                  "en-IE", _
                                  "en-JM", _
                                  "en-NZ", _
                                  "en-PH", _
                                  "en-ZA", _
                                  "en-TT", _
                                  "en-GB", _
                                  "en-US", _
                                  "en-ZW", _
                                  "et-EE", _
                                  "fo-FO", _
                                  "fa-IR", _
                                  "fi-FI", _
                                  "fr-BE", _
                                  "fr-CA", _
                                  "fr-FR", _
                                  "fr-LU", _
                                  "fr-MC", _
                                  "fr-CH", _
                                  "gl-ES", _
                                  "ka-GE", _
                                  "de-AT", _
                                  "de-DE", _
                                  "de-LI", _
                                  "de-LU", _
                                  "de-CH", _
                                  "el-GR", _
                                  "gu-IN", _
                                  "he-IL", _
                                  "hi-IN", _
                                  "hu-HU", _
                                  "is-IS", _
                                  "id-ID", _
                                  "it-IT", _
                                  "it-CH", _
                                  "ja-JP", _
                                  "kn-IN", _
                                  "kk-KZ", _
                                  "kok-IN", _
                                  "ko-KR", _
                                  "lv-LV", _
                                  "lt-LT", _
                                  "mk-MK", _
                                  "ms-BN", _
                                  "ms-MY", _
                                  "mr-IN", _
                                  "mn-MN", _
                                  "nb-NO", _
                                  "nn-NO", _
                                  "pl-PL", _
                                  "pt-BR", _
                                  "pt-PT", _
                                  "pa-IN", _
                                  "ro-RO", _
                                  "ru-RU", _
                                  "sa-IN", _
                                  "sk-SK", _
                                  "sl-SI", _
                                  "es-AR", _
                                  "es-BO", _
                                  "es-CL", _
                                  "es-CO", _
                                  "es-CR", _
                                  "es-DO", _
                                  "es-EC", _
                                  "es-SV", _
                                  "es-GT", _
                                  "es-HN", _
                                  "es-MX", _
                                  "es-NI", _
                                  "es-PA", _
                                  "es-PY", _
                                  "es-PE", _
                                  "es-PR", _
                                  "es-ES", _
                                  "es-UY", _
                                  "es-VE", _
                                  "sw-KE", _
                                  "sv-FI", _
                                  "sv-SE", _
                                  "syr-SY", _
                                  "ta-IN", _
                                  "tt-RU", _
                                  "te-IN", _
                                  "th-TH", _
                                  "tr-TR", _
                                  "uk-UA", _
                                  "ur-PK", _
                                  "vi-VN"}

        ' Every branch of the separator test assigns this, so no label carries over from the
        ' previous culture.
        Dim strComma As String = ""
        Dim strResult As String
        Dim strTxtResult As String = ""
      
        ' The local has the same name as the type. New CultureInfo(lang) still builds a culture
        ' object, and CultureInfo.CurrentCulture still reaches the shared property.
        Dim CultureInfo As CultureInfo

        ' Clears the old report first, so if a culture name fails below, no stale results stay on
        ' screen.
        txtResults.Text = ""

        For Each lang As String In awlang

            CultureInfo = New CultureInfo(lang)
            ' Zero formatted as "0.00" always gives one integer digit, the separator and two
            ' decimals, so the separator lands at index 1. For example, nl-NL gives "0,00" and
            ' en-US gives "0.00".
            strResult = 0.0.ToString("0.00", CultureInfo)
            ' Only the first character after the leading digit is checked. "0,00" is labelled
            ' "(komma)", "0.00" is labelled "(punt)", and any other character is labelled
            ' "(other)".
            If strResult.Substring(1, 1) = "," Then
                strComma = "(komma)"
            ElseIf strResult.Substring(1, 1) = "." Then
                strComma = "(punt)"
            Else
                strComma = "(other)"
            End If

            ' Each entry adds one line such as "nl-NL - 0,00 - (komma)". The name comes from the
            ' culture object's Name, not from the raw list string.
            strTxtResult = strTxtResult & CultureInfo.Name & " - " & strResult & " - " & strComma & vbCrLf

        Next

        ' Reuses the variable for the calling thread's culture, so the two lines below can be
        ' compared.
        CultureInfo = CultureInfo.CurrentCulture

        ' Application.CurrentCulture also reflects the current thread's culture, so the two lines
        ' normally name the same culture.
        strTxtResult = strTxtResult & "Application CurrentCulture = " & Application.CurrentCulture.DisplayName & vbCrLf
        strTxtResult = strTxtResult & "CultureInfo CurrentCulture = " & CultureInfo.DisplayName & vbCrLf

        ' The report is built in a string and assigned once, so the text box is updated a single
        ' time after all cultures are processed.
        txtResults.Text = strTxtResult

    End Sub
End Class
