''' <summary>
''' Registers the stub recognizer and action, then checks that the main form lists both ProgIDs and
''' shows the first rows' Japanese details under the default locale and application name. It then
''' sets LocaleID to 1033 and ApplicationName directly and calls actDisplayActionDetails itself,
''' since changing the fields does not rebuild the details.
''' </summary>
Public Class frmMainTests

    <Fact>
    Public Sub ListsRegisteredDllsAndDetailsFollowLocaleAndApplication()
        SmartTags.Register.Main()
        Using frm As New SmartTagExplorer.frmMain
            frm.Show()
            Assert.Contains("smarttagstub.recognizer", ProgIDs(frm.lstRec))
            Assert.Contains("smarttagstub.action", ProgIDs(frm.lstAct))
            Assert.Contains("名前：スタブ レコグナイザ", frm.txtRecDetails.Text)
            frm.tabMain.SelectedIndex = 1
            Assert.Contains("地図を表示 (Word.Application.10)", frm.txtActDetails.Text)

            frm.LocaleID = 1033
            frm.ApplicationName = "Excel.Application.10"
            frm.actDisplayActionDetails(frm.lstAct.SelectedItems(0).SubItems(1).Text)
            Assert.Contains("Show the weather (Excel.Application.10)", frm.txtActDetails.Text)
        End Using
    End Sub

    ' Mono keeps registry key names in lower case.
    Private Shared Function ProgIDs(ByVal lst As System.Windows.Forms.ListView) As String()
        Return lst.Items.Cast(Of System.Windows.Forms.ListViewItem).Select(Function(item) item.SubItems(1).Text.ToLower).ToArray
    End Function

End Class
