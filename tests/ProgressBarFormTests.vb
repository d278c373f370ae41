' The forms share one UI, so the test classes run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ProgressBarFormTests

    <Fact>
    Public Sub ShowsTitleAndClampsPercentage()
        Using frm As New PeldaTra.ProgressBarForm
            frm.Show()
            frm.Title = "読み込み中 ..."
            Assert.Equal("読み込み中 ...", frm.lblTitle.Text)
            frm.PercentageComplete(150)
            Assert.Equal(100, frm.pb.Value)
            frm.PercentageComplete(-5)
            Assert.Equal(0, frm.pb.Value)
        End Using
    End Sub

End Class
