Imports SmartTagExplorer

Public Class frmOptionsTests

    <Fact>
    Public Sub OkWritesBackTheEditsAndRefreshesTheDetails()
        ' Writes the stub ProgIDs to the registry so the lists have rows whose details can be
        ' refreshed.
        SmartTags.Register.Main()
        Dim strOnOpen As String = Nothing
        Using main As New frmMain
            main.Show()
            ' The handler must be armed before the menu click, because ShowDialog blocks until the
            ' dialog closes. It runs once on the loaded dialog and only records, leaving the
            ' asserts until the click returns.
            WhenShown(Of frmOptions)(Sub(frm)
                                         strOnOpen = frm.cboAppName.Text & "|" & frm.txtLocaleID.Text & "|" & frm.cmdOk.Enabled
                                         frm.cboAppName.Text = "Excel.Application.10"
                                         frm.txtLocaleID.Text = "1033"
                                         frm.cmdOk.PerformClick()
                                     End Sub)
            main.mnuOptions.PerformClick()

            ' On open the dialog shows the main form's current values and keeps OK disabled until
            ' an edit.
            Assert.Equal("Word.Application.10|1041|False", strOnOpen)
            Assert.Equal("Excel.Application.10", main.ApplicationName)
            Assert.Equal(1033, main.LocaleID)
            ' OK rebuilt both details boxes with the new locale and application name.
            Assert.Contains("Stub recognizer", main.txtRecDetails.Text)
            Assert.Contains("Show a map (Excel.Application.10)", main.txtActDetails.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("", "1033")>
    <InlineData("Excel.Application.10", "")>
    <InlineData("Excel.Application.10", "abc")>
    Public Sub OkRefusesAnEmptyOrNonNumericValueAndCancelWritesNothing(ByVal strAppName As String, ByVal strLocaleID As String)
        Dim captions As New List(Of String)
        Dim blnOpenAfterOk As Boolean
        Using main As New frmMain
            main.Show()
            WhenShown(Of frmOptions)(Sub(frm)
                                         frm.cboAppName.Text = strAppName
                                         frm.txtLocaleID.Text = strLocaleID
                                         ' Armed before OK so that the message box the click opens
                                         ' is closed and its caption kept; Cancel then ends
                                         ' ShowDialog.
                                         CloseMessageBox(captions)
                                         frm.cmdOk.PerformClick()
                                         blnOpenAfterOk = frm.Visible
                                         frm.cmdCancel.PerformClick()
                                     End Sub)
            main.mnuOptions.PerformClick()

            ' Each invalid pair gives exactly one message box, leaves the dialog open and changes
            ' neither value on the main form.
            Assert.Single(captions)
            Assert.True(blnOpenAfterOk)
            Assert.Equal("Word.Application.10", main.ApplicationName)
            Assert.Equal(1041, main.LocaleID)
        End Using
    End Sub

End Class
