Option Strict Off
Option Explicit On
Public Class frmMain
    Inherits System.Windows.Forms.Form
    '========================================================================
    '   名称：frmMain.frm
    '   機能：メイン フォーム
    '         登録されたスマート タグ レコグナイザ / アクション DLL の一覧と詳細を表示する
    '-----------------------------------------------------------------------

    Const SMARTTAGKEY As String = "Software\Microsoft\Office\Common\Smart Tag\"

    ''' <summary>
    ''' Values sent to the smart tag DLLs; frmOptions reads and writes them.
    ''' </summary>
    Public ApplicationName As String = "Word.Application.10"
    ''' <summary>
    ''' Passed as the locale to every Name, Desc and VerbCaptionFromID call. List rows are named
    ''' once, at load, so a later change shows only in details built after it; that is why callers
    ''' redisplay the details.
    ''' </summary>
    Public LocaleID As Integer = 1041

    '-----------------------------------------------------------------------
    Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            ' Both fills share one Try. If a ProgID under Recognizers cannot be created, the
            ' Actions list is never filled and only a message box with the error text appears.
            FillList(lstRec, "Recognizers")
            FillList(lstAct, "Actions")
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "frmMain.Form_Load")
        End Try
    End Sub

    ''' <summary>
    ''' One row for each ProgID registered under the key: the DLL's name, then the ProgID. The
    ''' first row is selected, which shows its details.
    ''' </summary>
    Private Sub FillList(ByVal lst As System.Windows.Forms.ListView, ByVal strKey As String)
        Dim strProgID As String
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(SMARTTAGKEY & strKey)
            ' A missing key leaves the list empty with no selection, so no details are shown.
            If key Is Nothing Then Exit Sub
            For Each strProgID In key.GetSubKeyNames()
                ' The DLL is created here only to read its display name. Column 0 holds that name
                ' and column 1 the ProgID, which the selection handlers read back. An object that
                ' fails to create or lacks Name throws out of the loop, and no rows after it are
                ' added.
                lst.Items.Add(New System.Windows.Forms.ListViewItem(New String() {CreateObject(strProgID).Name(LocaleID), strProgID}))
            Next
        End Using
        ' Selecting the first row raises SelectedIndexChanged, whose handler fills the details
        ' box.
        If lst.Items.Count > 0 Then lst.Items(0).Selected = True
    End Sub

    Public Sub recDisplayRecognizerDetails(ByVal strProgID As String)
        txtRecDetails.Text = GetDetails(CreateObject(strProgID), False)
    End Sub

    Public Sub actDisplayActionDetails(ByVal strProgID As String)
        txtActDetails.Text = GetDetails(CreateObject(strProgID), True)
    End Sub

    ''' <summary>
    ''' Name, description and smart tag types of a DLL; for an action also each type's verbs.
    ''' </summary>
    Private Function GetDetails(ByVal objDll As Object, ByVal blnVerbs As Boolean) As String
        Dim i, j As Integer
        Dim strType As String
        Dim strDetails As String
        ' Calls are late bound, so a member the object lacks throws at run time and the calling
        ' handler reports it in a message box. Types and verbs are numbered from 1, so a DLL with
        ' SmartTagCount 0 gives only the three header lines.
        strDetails = "名前：" & objDll.Name(LocaleID) & vbCrLf & "説明：" & objDll.Desc(LocaleID) & vbCrLf & "スマート タグの種類：" & vbCrLf
        For i = 1 To objDll.SmartTagCount
            strType = objDll.SmartTagName(i)
            strDetails &= "  " & strType & vbCrLf
            If blnVerbs Then
                For j = 1 To objDll.VerbCount(strType)
                    ' VerbID turns the type's j-th verb into an ID, and the caption is then asked
                    ' for by that ID with the current ApplicationName and LocaleID.
                    strDetails &= "    " & objDll.VerbCaptionFromID(objDll.VerbID(strType, j), ApplicationName, LocaleID) & vbCrLf
                Next
            End If
        Next
        Return strDetails
    End Function

    Private Sub lstRec_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstRec.SelectedIndexChanged
        Try
            ' The event also fires when a row is deselected and nothing is left selected, hence
            ' the count check.
            If lstRec.SelectedItems.Count > 0 Then recDisplayRecognizerDetails(lstRec.SelectedItems(0).SubItems(1).Text)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "frmMain.lstRec_SelectedIndexChanged")
        End Try
    End Sub

    Private Sub lstAct_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstAct.SelectedIndexChanged
        Try
            If lstAct.SelectedItems.Count > 0 Then actDisplayActionDetails(lstAct.SelectedItems(0).SubItems(1).Text)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "frmMain.lstAct_SelectedIndexChanged")
        End Try
    End Sub

    Private Sub mnuOptions_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOptions.Click
        Try
            ' The dialog is handed this form so it can change ApplicationName and LocaleID. Using
            ' disposes it after ShowDialog returns, because a form shown that way is only hidden
            ' when it closes.
            Using frm As New frmOptions(Me)
                frm.ShowDialog(Me)
            End Using
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "frmMain.mnuOptions_Click")
        End Try
    End Sub

    Private Sub mnuSystemSettings_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSystemSettings.Click
        Try
            Using frm As New frmSystemSettings(Me)
                frm.ShowDialog(Me)
            End Using
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "frmMain.mnuSystemSettings_Click")
        End Try
    End Sub
End Class
