' Edits the main form's application name and locale ID through a small dialog. Load copies both
' values from the main form into private fields and into the controls, then disables OK; any later
' edit to either control enables it again. OK validates the entries, writes back only values that
' differ from the loaded ones, refreshes the main form's recognizer and action details, and
' closes. Cancel closes without writing anything.
Option Strict Off
Option Explicit On
Public Class frmOptions
    Inherits System.Windows.Forms.Form
    '========================================================================
    '   名称：frmOptions.frm
    '   機能：オプション設定フォーム
    '         ApplicationName, LocaleID の 2 つのプロパティの設定を行う
    '-----------------------------------------------------------------------

    Private mfrmMain As frmMain

    ''' <summary>
    ''' Me.New() runs the parameterless constructor first so the controls exist. The stored main
    ''' form is read in Load and written in OK, so without this constructor Load's first read fails,
    ''' the rest of Load is skipped and its error is shown.
    ''' </summary>
    Sub New(ByRef frm As frmMain)
        Me.New()
        mfrmMain = frm
    End Sub

    ''' <summary>
    ''' These hold the values read from the main form at load, so OK can skip writing anything
    ''' unchanged.
    ''' </summary>
    Private mstrApplicationName As String
    Private mlngLocaleID As Integer

    '-----------------------------------------------------------------------
    Private Sub cboAppName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboAppName.TextChanged
        Try
            cmdOk.Enabled = True
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "frmOptions.cboAppName_Change")
        End Try
    End Sub
    Private Sub cboAppName_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboAppName.SelectedIndexChanged
        Try
            cmdOk.Enabled = True
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "frmOptions.cboAppName_Click")
        End Try
    End Sub

    Private Sub txtLocaleID_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLocaleID.TextChanged
        Try
            cmdOk.Enabled = True
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "frmOptions.txtLocaleID_Change")
        End Try
    End Sub
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Try
            Me.Close()
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "frmOptions.cmdCancel_Click")
        End Try
    End Sub
    Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        Dim intSelectedTab As Integer
        Try
            ' Trim makes a whitespace-only entry count as empty, so it is rejected and the dialog
            ' stays open.
            If Trim(cboAppName.Text) = "" Then
                MessageBox.Show("アプリケーション名を指定してください。")
                Exit Sub
            End If
            If Trim(txtLocaleID.Text) = "" Then
                MessageBox.Show("地域コードを入力してください。" & vbCrLf & "（日本語：1041　英語：1033）")
                Exit Sub
            ElseIf IsNumeric(txtLocaleID.Text) = False Then
                MessageBox.Show("地域コードは数字のみ有効です。" & vbCrLf & "（日本語：1041　英語：1033）")
                Exit Sub
            End If

            ' A name that differs from the stored one only by surrounding spaces trims back to it,
            ' so no write happens.
            If Trim(Me.cboAppName.Text) <> mstrApplicationName Then
                mfrmMain.ApplicationName = Trim(Me.cboAppName.Text)
            End If
            If CInt(Trim(Me.txtLocaleID.Text)) <> mlngLocaleID Then
                mfrmMain.LocaleID = CInt(Trim(Me.txtLocaleID.Text))
            End If
            ' This runs after the new values are stored, so the refreshed details use them. Each
            ' tab is selected before its list is read, then the user's tab is restored. A list
            ' with no selected item has no details to refresh.
            With mfrmMain
                intSelectedTab = .tabMain.SelectedIndex
                .tabMain.SelectedIndex = 0
                .lstRec.Focus()
                If .lstRec.SelectedItems.Count > 0 Then .recDisplayRecognizerDetails(.lstRec.SelectedItems(0).SubItems(1).Text)
                .tabMain.SelectedIndex = 1
                .lstAct.Focus()
                If .lstAct.SelectedItems.Count > 0 Then .actDisplayActionDetails(.lstAct.SelectedItems(0).SubItems(1).Text)
                .tabMain.SelectedIndex = intSelectedTab
            End With
            ' This is reached only when every check has passed; each early Exit Sub leaves the
            ' dialog open for correction.
            Me.Close()
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "frmOptions.cmdOk_Click")
        End Try
    End Sub
    Private Sub frmOptions_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try

            mstrApplicationName = mfrmMain.ApplicationName
            With cboAppName
                .Items.Add("Word.Application.10")
                .Items.Add("Excel.Application.10")
                .Items.Add("Ietag.ooc.1")
                .Text = mstrApplicationName
            End With
            mlngLocaleID = mfrmMain.LocaleID
            txtLocaleID.Text = CStr(mlngLocaleID)
            ' This must come after the text assignments, because each assignment raises a change
            ' handler that enables OK.
            cmdOk.Enabled = False
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "frmOptions.Form_Load")
        End Try
    End Sub
End Class
