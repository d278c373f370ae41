Imports SmartTagExplorer

Public Class frmSystemSettingsTests

    <Fact>
    Public Sub LoadsTheStoredSettingsAndCancelWritesNothing()
        ' Each property writes straight to the stored settings, so these values are what the
        ' dialog loads when it opens.
        Dim cfg As New STDSL.SystemConfiguration
        cfg.CheckForNewSmartTags = ""
        cfg.CheckForNewActions = "http://example.test/actions"
        cfg.SmartTagUnderlineColor = 255
        cfg.WordSettings.EmbedSmartTags = True
        cfg.ExcelSettings.LabeldatawithSmartTags = False
        Dim strShown As String = Nothing
        Using main As New frmMain
            main.Show()
            WhenShown(Of frmSystemSettings)(Sub(frm)
                                                strShown = String.Join("|", frm.txtNewSmartTags.Text, frm.txtNewActions.Text, frm.txtUnderlineColor.Text,
                                                                       frm.chkWordEmbedSmartTags.Checked, frm.chkExcelLabelData.Checked, frm.cmdSaveSystemSettings.Enabled)
                                                frm.txtNewActions.Text = "http://example.test/other"
                                                frm.cmdCancel.PerformClick()
                                            End Sub)
            main.mnuSystemSettings.PerformClick()
        End Using

        ' An empty smart tag address is shown as (Default) and the colour as its decimal number.
        ' The save button stays disabled until something is edited.
        Assert.Equal("(Default)|http://example.test/actions|255|True|False|False", strShown)
        ' Closing the dialog must leave no progress form open.
        Assert.Empty(Application.OpenForms.OfType(Of PeldaTra.ProgressBarForm))
        ' A fresh instance rereads storage: the address edited before Cancel was not saved.
        Assert.Equal("http://example.test/actions", New STDSL.SystemConfiguration().CheckForNewActions)
    End Sub

    <Fact>
    Public Sub OkSavesOnlyTheEditedFields()
        Dim cfg As New STDSL.SystemConfiguration
        cfg.CheckForNewSmartTags = "http://example.test/tags"
        cfg.CheckForNewActions = ""
        cfg.SmartTagUnderlineColor = 255
        cfg.WordSettings.EmbedSmartTags = False
        cfg.ExcelSettings.LabeldatawithSmartTags = False
        Using main As New frmMain
            main.Show()
            WhenShown(Of frmSystemSettings)(Sub(frm)
                                                ' Both fields are blanked to check what a blank
                                                ' saves as.
                                                frm.txtNewSmartTags.Text = ""
                                                frm.txtUnderlineColor.Text = ""
                                                ' Under Mono, setting Checked raises no CheckStateChanged; a click or CheckState does.
                                                frm.chkWordEmbedSmartTags.CheckState = CheckState.Checked
                                                ' Stored behind the dialog's back: a field not edited is not written over.
                                                cfg.ExcelSettings.LabeldatawithSmartTags = True
                                                frm.cmdSaveSystemSettings.PerformClick()
                                            End Sub)
            main.mnuSystemSettings.PerformClick()
        End Using

        cfg = New STDSL.SystemConfiguration
        ' A blanked address is saved as empty, while a blanked colour reads back 12976326, the
        ' same number the getter gives when nothing is stored.
        Assert.Equal("", cfg.CheckForNewSmartTags)
        Assert.Equal("", cfg.CheckForNewActions)
        Assert.Equal(12976326, cfg.SmartTagUnderlineColor)
        ' The check box edited through CheckState was saved.
        Assert.True(cfg.WordSettings.EmbedSmartTags)
        Assert.True(cfg.ExcelSettings.LabeldatawithSmartTags)
    End Sub

    <Fact>
    Public Sub NonNumericColourKeepsTheDialogOpenAndLaterEditsStillSave()
        Dim cfg As New STDSL.SystemConfiguration
        ' Only the colour and the Word action button setting are reset, since only these two are
        ' checked at the end.
        cfg.SmartTagUnderlineColor = 255
        cfg.WordSettings.ShowSmartTagActionbuttons = False
        Dim captions As New List(Of String)
        Dim strAfterError As String = Nothing
        Using main As New frmMain
            main.Show()
            WhenShown(Of frmSystemSettings)(Sub(frm)
                                                frm.txtUnderlineColor.Text = "abc"
                                                ' Armed before the first save so that its error box
                                                ' closes and its caption is kept.
                                                CloseMessageBox(captions)
                                                frm.cmdSaveSystemSettings.PerformClick()
                                                ' Records whether the dialog is still open after the
                                                ' failed save and whether it kept the bad text.
                                                strAfterError = frm.Visible & "|" & frm.txtUnderlineColor.Text
                                                ' A valid colour and a check box edit made after the
                                                ' error must still reach storage. The second save
                                                ' stores them and closes the dialog, so ShowDialog
                                                ' returns.
                                                frm.txtUnderlineColor.Text = "16711680"
                                                frm.chkWordShowActions.CheckState = CheckState.Checked
                                                frm.cmdSaveSystemSettings.PerformClick()
                                            End Sub)
            main.mnuSystemSettings.PerformClick()
        End Using

        ' The bad colour raised exactly one error box, captioned
        ' frmMain.cmdSaveSystemSettings_Click.
        Assert.Equal({"frmMain.cmdSaveSystemSettings_Click"}, captions)
        Assert.Equal("True|abc", strAfterError)
        cfg = New STDSL.SystemConfiguration
        Assert.Equal(16711680, cfg.SmartTagUnderlineColor)
        Assert.True(cfg.WordSettings.ShowSmartTagActionbuttons)
    End Sub

End Class
