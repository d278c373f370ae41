Option Explicit On

Partial Public Class ProgressBarForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Property Title() As String
        Get
            Return Me.lblTitle.Text
        End Get
        Set(ByVal Value As String)
            Me.lblTitle.Text = Value
        End Set
    End Property

    Public Sub PercentageComplete(ByVal Value As Integer)
        ' ProgressBar.Value throws outside Minimum to Maximum, left at defaults 0 and 100, so
        ' clamp first: 150 becomes 100.
        If Value < 0 Then
            Value = 0
        ElseIf Value > 100 Then
            Value = 100
        End If

        pb.Value = Value
    End Sub

End Class
