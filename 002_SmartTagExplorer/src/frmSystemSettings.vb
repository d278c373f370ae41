' Loads smart tag settings (global, Excel and Word) from a SystemConfiguration into text boxes and
' check boxes, records which controls the user changes, and writes back only the changed values
' when saved. Load fills the controls while mblnGlobalSettingsInitialized is False so the change
' handlers ignore those updates, then sets it True. Each change handler enables the save button
' and puts the DIRTY marker in the Tag of both the control and its enclosing frame. Save checks a
' frame's Tag before checking its controls, assigns only marked values to a new
' SystemConfiguration, and closes the form on success. Errors are shown in message boxes rather
' than passed to the caller.
Option Strict Off
Option Explicit On
Imports STDSL
Public Class frmSystemSettings
    Inherits System.Windows.Forms.Form

    Private mfrmMain As frmMain
    ''' <summary>
    ''' Gates every change handler: while False, text and check-state changes made by code do not
    ''' mark fields dirty. It is False during load and save, and True once the controls hold the
    ''' loaded values.
    ''' </summary>
    Private mblnGlobalSettingsInitialized As Boolean
    ''' <summary>
    ''' Marker stored in control and frame Tag properties. Save assigns a value only when a Tag
    ''' equals this string, so controls the user never touched are left out.
    ''' </summary>
    Const ISFIELDDIRTY As String = "DIRTY"

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Try

            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmSystemSettings.cmdCancel_Click")
        End Try
    End Sub

    Private Sub cmdPickColor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPickColor.Click
        Try

            If Me.ColorDialog1.ShowDialog = DialogResult.OK Then
                ' ToArgb puts the alpha channel in the top byte, and the mask keeps only the low
                ' 24 RGB bits, so the result is never negative. For example, opaque white gives
                ' ToArgb -1 (&HFFFFFFFF), which masks to 16777215. Setting Text raises
                ' TextChanged, which marks the field dirty once loading is finished.
                Me.txtUnderlineColor.Text = (Me.ColorDialog1.Color.ToArgb And &HFFFFFF).ToString
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMain.cmdPickColor_Click")
        End Try

    End Sub

    Private Sub frmSystemSettings_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim objSysConfig As SystemConfiguration
        Dim objWordSettings As WordSettings
        Dim objExcelSettings As ExcelSettings
        Dim objProgBarFrm As PeldaTra.ProgressBarForm

        Try

            ' The progress form is shown before any settings are read. Each DoEvents lets it
            ' repaint while the synchronous reads block the UI thread.
            objProgBarFrm = New PeldaTra.ProgressBarForm
            With objProgBarFrm
                .Show()
                .Title = "システムの設定を読み込み中 ..."
                .PercentageComplete(20)
                System.Windows.Forms.Application.DoEvents()
                ' Cleared before any control is filled, so the TextChanged and CheckStateChanged
                ' handlers fired by the assignments below do not enable save or set DIRTY tags.
                mblnGlobalSettingsInitialized = False
                objSysConfig = New SystemConfiguration
                With objSysConfig
                    ' An empty stored value is shown as the placeholder "(Default)" rather than as
                    ' a blank box.
                    If .CheckForNewSmartTags = "" Then
                        Me.txtNewSmartTags.Text = "(Default)"
                    Else
                        Me.txtNewSmartTags.Text = .CheckForNewSmartTags
                    End If

                    If .CheckForNewActions = "" Then
                        Me.txtNewActions.Text = "(Default)"
                    Else
                        Me.txtNewActions.Text = .CheckForNewActions
                    End If

                    Me.txtUnderlineColor.Text = CStr(objSysConfig.SmartTagUnderlineColor)

                End With

                With objProgBarFrm
                    .Title = "Excel の設定を読み込み中 ..."
                    .PercentageComplete(40)
                    System.Windows.Forms.Application.DoEvents()
                End With

                ' The Excel and Word settings are read through the same SystemConfiguration
                ' instance created above.
                objExcelSettings = objSysConfig.ExcelSettings
                With objExcelSettings
                    ' IIf returns Object, which Option Strict Off converts back to CheckState.
                    Me.chkExcelLabelData.CheckState = IIf(.LabeldatawithSmartTags = True, CheckState.Checked, CheckState.Unchecked)
                End With

                With objProgBarFrm
                    .Title = "Word の設定を読み込み中 ..."
                    .PercentageComplete(80)
                    System.Windows.Forms.Application.DoEvents()
                End With

                objWordSettings = objSysConfig.WordSettings
                With objWordSettings
                    Me.chkWordLabelText.CheckState = IIf(.LabelTextwithSmartTags = True, CheckState.Checked, CheckState.Unchecked)
                    Me.chkWordEmbedSmartTags.CheckState = IIf(.EmbedSmartTags = True, CheckState.Checked, CheckState.Unchecked)
                    Me.chkWordShowActions.CheckState = IIf(.ShowSmartTagActionbuttons = True, CheckState.Checked, CheckState.Unchecked)
                    Me.chkWordSaveAsXMLProps.CheckState = IIf(.SmartTagsAsXMLProps = True, CheckState.Checked, CheckState.Unchecked)
                    Me.chkWordEmailOptionsEmbed.CheckState = IIf(.EmailOptionsEmbedSmartTag = True, CheckState.Checked, CheckState.Unchecked)
                    Me.chkWordEmailOptionsFilter.CheckState = IIf(.EmailOptionsFilterHTMLBeforeSending = True, CheckState.Checked, CheckState.Unchecked)
                End With

                ' Reached only when every read succeeded, because an exception jumps past these
                ' lines. Save starts disabled and becomes enabled only through a user edit after
                ' the flag turns True.
                Me.cmdSaveSystemSettings.Enabled = False
                mblnGlobalSettingsInitialized = True
                ' The inner With blocks have ended, so these calls go to the progress form from
                ' the outer With.
                .PercentageComplete(80)
                System.Windows.Forms.Application.DoEvents()
                .PercentageComplete(100)
                System.Windows.Forms.Application.DoEvents()

            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmSystemSettings.Form_Load")
        Finally
            ' Runs whether loading succeeded or failed, so the progress form is always closed if
            ' it was created.
            objSysConfig = Nothing
            objExcelSettings = Nothing
            objWordSettings = Nothing
            If Not objProgBarFrm Is Nothing Then objProgBarFrm.Close()
            objProgBarFrm = Nothing
        End Try
    End Sub
    Private Sub txtNewSmartTags_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtNewSmartTags.TextChanged
        Try
            ' Marks both the text box and the fraGlobal frame. Save checks the frame first, so the
            ' global group is skipped unless at least one of its fields was edited.
            If Me.mblnGlobalSettingsInitialized = True Then
                Me.cmdSaveSystemSettings.Enabled = True
                Me.fraGlobal.Tag = ISFIELDDIRTY
                Me.txtNewSmartTags.Tag = ISFIELDDIRTY
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMain.txtNewSmartTags_Change")
        End Try
    End Sub
    Private Sub txtNewActions_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtNewActions.TextChanged
        Try
            If Me.mblnGlobalSettingsInitialized = True Then
                Me.cmdSaveSystemSettings.Enabled = True
                Me.fraGlobal.Tag = ISFIELDDIRTY
                Me.txtNewActions.Tag = ISFIELDDIRTY
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMain.txtNewActions_Change")
        End Try
    End Sub
    Private Sub txtUnderlineColor_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUnderlineColor.TextChanged
        Try
            If Me.mblnGlobalSettingsInitialized = True Then
                Me.cmdSaveSystemSettings.Enabled = True
                Me.fraGlobal.Tag = ISFIELDDIRTY
                Me.txtUnderlineColor.Tag = ISFIELDDIRTY
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMain.txtUnderlineColor_Change")
        End Try
    End Sub

    ''' <summary>
    ''' The Excel check box marks fraExcel, the frame that save tests before it reads any Excel
    ''' setting.
    ''' </summary>
    Private Sub chkExcelLabelData_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkExcelLabelData.CheckStateChanged
        Try
            If Me.mblnGlobalSettingsInitialized = True Then
                Me.cmdSaveSystemSettings.Enabled = True
                Me.fraExcel.Tag = ISFIELDDIRTY
                Me.chkExcelLabelData.Tag = ISFIELDDIRTY
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMain.chkExcelLabelData_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Each Word check box marks fraWord together with itself, so save opens the Word settings only
    ''' when at least one Word option changed.
    ''' </summary>
    Private Sub chkWordEmailOptionsFilter_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkWordEmailOptionsFilter.CheckStateChanged
        Try

            If Me.mblnGlobalSettingsInitialized = True Then
                Me.cmdSaveSystemSettings.Enabled = True
                Me.fraWord.Tag = ISFIELDDIRTY
                Me.chkWordEmailOptionsFilter.Tag = ISFIELDDIRTY
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMain.chkWordEmailOptionsFilter_Click")
        End Try
    End Sub

    Private Sub chkWordEmailOptionsEmbed_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkWordEmailOptionsEmbed.CheckStateChanged
        Try

            If Me.mblnGlobalSettingsInitialized = True Then
                Me.cmdSaveSystemSettings.Enabled = True
                Me.fraWord.Tag = ISFIELDDIRTY
                Me.chkWordEmailOptionsEmbed.Tag = ISFIELDDIRTY
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMain.chkWordEmailOptionsEmbed_Click")
        End Try
    End Sub

    Private Sub chkWordEmbedSmartTags_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkWordEmbedSmartTags.CheckStateChanged
        Try

            If Me.mblnGlobalSettingsInitialized = True Then
                Me.cmdSaveSystemSettings.Enabled = True
                Me.fraWord.Tag = ISFIELDDIRTY
                Me.chkWordEmbedSmartTags.Tag = ISFIELDDIRTY
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMain.chkWordEmbedSmartTags_Click")
        End Try
    End Sub

    Private Sub chkWordLabelText_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkWordLabelText.CheckStateChanged
        Try

            If Me.mblnGlobalSettingsInitialized = True Then
                Me.cmdSaveSystemSettings.Enabled = True
                Me.fraWord.Tag = ISFIELDDIRTY
                Me.chkWordLabelText.Tag = ISFIELDDIRTY
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMain.chkWordLabelText_Click")
        End Try
    End Sub

    Private Sub chkWordSaveAsXMLProps_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkWordSaveAsXMLProps.CheckStateChanged
        Try

            If Me.mblnGlobalSettingsInitialized = True Then
                Me.cmdSaveSystemSettings.Enabled = True
                Me.fraWord.Tag = ISFIELDDIRTY
                Me.chkWordSaveAsXMLProps.Tag = ISFIELDDIRTY
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMain.chkWordSaveAsXMLProps_Click")
        End Try
    End Sub

    Private Sub chkWordShowActions_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkWordShowActions.CheckStateChanged
        Try

            If Me.mblnGlobalSettingsInitialized = True Then
                Me.cmdSaveSystemSettings.Enabled = True
                Me.fraWord.Tag = ISFIELDDIRTY
                Me.chkWordShowActions.Tag = ISFIELDDIRTY
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMain.chkWordShowActions_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Writes only the dirty fields to a new SystemConfiguration, group by group, then closes the
    ''' form. If an exception occurs, the form stays open with the user's edits intact.
    ''' </summary>
    Private Sub cmdSaveSystemSettings_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSaveSystemSettings.Click
        Dim objSystemConfiguration As SystemConfiguration
        Dim objWordSettings As WordSettings
        Dim objExcelSettings As ExcelSettings

        Try
            ' Cleared so that the code below, which puts "(Default)" back into an emptied box,
            ' does not raise a handler that marks the field dirty again.
            mblnGlobalSettingsInitialized = False
            objSystemConfiguration = New SystemConfiguration
            ' Tag is Object and Option Strict is Off, so this is a late-bound comparison. A Tag
            ' that was never set is Nothing, which compares as an empty string and therefore does
            ' not match DIRTY.
            If Me.fraGlobal.Tag = ISFIELDDIRTY Then
                With objSystemConfiguration
                    If Me.txtNewSmartTags.Tag = ISFIELDDIRTY Then
                        ' An emptied box is stored as an empty string, then shown as "(Default)"
                        ' to match how load displays an empty value.
                        .CheckForNewSmartTags = Me.txtNewSmartTags.Text
                        If Me.txtNewSmartTags.Text = "" Then
                            Me.txtNewSmartTags.Text = "(Default)"
                        End If
                    End If

                    If Me.txtNewActions.Tag = ISFIELDDIRTY Then
                        .CheckForNewActions = Me.txtNewActions.Text
                        If Me.txtNewActions.Text = "" Then
                            Me.txtNewActions.Text = "(Default)"
                        End If
                    End If

                    If Me.txtUnderlineColor.Tag = ISFIELDDIRTY Then
                        ' A blank or whitespace-only box stores the fixed value 12976326 instead
                        ' of attempting a numeric conversion.
                        If Trim(Me.txtUnderlineColor.Text) = "" Then
                            .SmartTagUnderlineColor = 12976326
                        Else
                            ' CInt throws on non-numeric text. The Catch shows the message and the
                            ' form is not closed.
                            .SmartTagUnderlineColor = CInt(Me.txtUnderlineColor.Text)
                        End If
                    End If

                End With
            End If

            If Me.fraExcel.Tag = ISFIELDDIRTY Then
                objExcelSettings = objSystemConfiguration.ExcelSettings
                With objExcelSettings
                    ' IIf maps every state other than Unchecked, including Indeterminate, to True.
                    ' The same mapping is used for each Word option below.
                    If Me.chkExcelLabelData.Tag = ISFIELDDIRTY Then .LabeldatawithSmartTags = IIf(Me.chkExcelLabelData.CheckState = System.Windows.Forms.CheckState.Unchecked, False, True)
                End With
            End If

            If Me.fraWord.Tag = ISFIELDDIRTY Then
                objWordSettings = objSystemConfiguration.WordSettings
                With objWordSettings
                    If Me.chkWordLabelText.Tag = ISFIELDDIRTY Then .LabelTextwithSmartTags = IIf(Me.chkWordLabelText.CheckState = System.Windows.Forms.CheckState.Unchecked, False, True)
                    If Me.chkWordEmbedSmartTags.Tag = ISFIELDDIRTY Then .EmbedSmartTags = IIf(Me.chkWordEmbedSmartTags.CheckState = System.Windows.Forms.CheckState.Unchecked, False, True)
                    If Me.chkWordShowActions.Tag = ISFIELDDIRTY Then .ShowSmartTagActionbuttons = IIf(Me.chkWordShowActions.CheckState = System.Windows.Forms.CheckState.Unchecked, False, True)
                    If Me.chkWordSaveAsXMLProps.Tag = ISFIELDDIRTY Then .SmartTagsAsXMLProps = IIf(Me.chkWordSaveAsXMLProps.CheckState = System.Windows.Forms.CheckState.Unchecked, False, True)
                    If Me.chkWordEmailOptionsEmbed.Tag = ISFIELDDIRTY Then .EmailOptionsEmbedSmartTag = IIf(Me.chkWordEmailOptionsEmbed.CheckState = System.Windows.Forms.CheckState.Unchecked, False, True)
                    If Me.chkWordEmailOptionsFilter.Tag = ISFIELDDIRTY Then .EmailOptionsFilterHTMLBeforeSending = IIf(Me.chkWordEmailOptionsFilter.CheckState = System.Windows.Forms.CheckState.Unchecked, False, True)
                End With
                Me.cmdSaveSystemSettings.Enabled = False
            End If

            ' Reached only when all assignments succeeded. Save is disabled and the flag restored
            ' before the form closes.
            Me.cmdSaveSystemSettings.Enabled = False
            mblnGlobalSettingsInitialized = True

            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmMain.cmdSaveSystemSettings_Click")
            ' The flag is restored after a failure so that further edits can enable save again.
            mblnGlobalSettingsInitialized = True
        Finally
            ' Runs on both paths and releases the configuration references. Variables for groups
            ' that were not dirty were never assigned and are simply Nothing.
            objSystemConfiguration = Nothing
            objWordSettings = Nothing
            objExcelSettings = Nothing
        End Try
    End Sub
End Class
