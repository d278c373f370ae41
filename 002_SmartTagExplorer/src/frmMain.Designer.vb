Option Strict Off
Option Explicit On
Partial Class frmMain
#Region "Windows フォーム デザイナーで生成されたコード "

    Public Sub New()
        MyBase.New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'フォームが Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Public WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Public WithEvents mnuTools As System.Windows.Forms.MenuItem
    Public WithEvents mnuOptions As System.Windows.Forms.MenuItem
    Public WithEvents mnuSystemSettings As System.Windows.Forms.MenuItem
    Public WithEvents tabMain As System.Windows.Forms.TabControl
    Public WithEvents tabRec As System.Windows.Forms.TabPage
    Public WithEvents tabAct As System.Windows.Forms.TabPage
    Public WithEvents lstRec As System.Windows.Forms.ListView
    Public WithEvents lstAct As System.Windows.Forms.ListView
    Public WithEvents colRecName As System.Windows.Forms.ColumnHeader
    Public WithEvents colRecProgID As System.Windows.Forms.ColumnHeader
    Public WithEvents colActName As System.Windows.Forms.ColumnHeader
    Public WithEvents colActProgID As System.Windows.Forms.ColumnHeader
    Public WithEvents txtRecDetails As System.Windows.Forms.TextBox
    Public WithEvents txtActDetails As System.Windows.Forms.TextBox
    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuTools = New System.Windows.Forms.MenuItem
        Me.mnuOptions = New System.Windows.Forms.MenuItem
        Me.mnuSystemSettings = New System.Windows.Forms.MenuItem
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tabRec = New System.Windows.Forms.TabPage
        Me.tabAct = New System.Windows.Forms.TabPage
        Me.lstRec = New System.Windows.Forms.ListView
        Me.lstAct = New System.Windows.Forms.ListView
        Me.colRecName = New System.Windows.Forms.ColumnHeader
        Me.colRecProgID = New System.Windows.Forms.ColumnHeader
        Me.colActName = New System.Windows.Forms.ColumnHeader
        Me.colActProgID = New System.Windows.Forms.ColumnHeader
        Me.txtRecDetails = New System.Windows.Forms.TextBox
        Me.txtActDetails = New System.Windows.Forms.TextBox
        Me.tabMain.SuspendLayout()
        Me.tabRec.SuspendLayout()
        Me.tabAct.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuTools})
        '
        'mnuTools
        '
        Me.mnuTools.Index = 0
        Me.mnuTools.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOptions, Me.mnuSystemSettings})
        Me.mnuTools.Text = "ツール(&T)"
        '
        'mnuOptions
        '
        Me.mnuOptions.Index = 0
        Me.mnuOptions.Text = "オプション(&O)..."
        '
        'mnuSystemSettings
        '
        Me.mnuSystemSettings.Index = 1
        Me.mnuSystemSettings.Text = "システムの設定(&S)..."
        '
        'tabMain
        '
        Me.tabMain.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabRec, Me.tabAct})
        Me.tabMain.Location = New System.Drawing.Point(8, 8)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(504, 384)
        Me.tabMain.TabIndex = 0
        '
        'tabRec
        '
        Me.tabRec.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstRec, Me.txtRecDetails})
        Me.tabRec.Name = "tabRec"
        Me.tabRec.TabIndex = 0
        Me.tabRec.Text = "レコグナイザ"
        '
        'tabAct
        '
        Me.tabAct.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstAct, Me.txtActDetails})
        Me.tabAct.Name = "tabAct"
        Me.tabAct.TabIndex = 1
        Me.tabAct.Text = "アクション"
        '
        'lstRec
        '
        Me.lstRec.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colRecName, Me.colRecProgID})
        Me.lstRec.FullRowSelect = True
        Me.lstRec.HideSelection = False
        Me.lstRec.Location = New System.Drawing.Point(8, 8)
        Me.lstRec.MultiSelect = False
        Me.lstRec.Name = "lstRec"
        Me.lstRec.Size = New System.Drawing.Size(480, 144)
        Me.lstRec.TabIndex = 0
        Me.lstRec.View = System.Windows.Forms.View.Details
        '
        'colRecName
        '
        Me.colRecName.Text = "名前"
        Me.colRecName.Width = 200
        '
        'colRecProgID
        '
        Me.colRecProgID.Text = "ProgID"
        Me.colRecProgID.Width = 260
        '
        'txtRecDetails
        '
        Me.txtRecDetails.Location = New System.Drawing.Point(8, 160)
        Me.txtRecDetails.Multiline = True
        Me.txtRecDetails.Name = "txtRecDetails"
        Me.txtRecDetails.ReadOnly = True
        Me.txtRecDetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRecDetails.Size = New System.Drawing.Size(480, 190)
        Me.txtRecDetails.TabIndex = 1
        '
        'lstAct
        '
        Me.lstAct.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colActName, Me.colActProgID})
        Me.lstAct.FullRowSelect = True
        Me.lstAct.HideSelection = False
        Me.lstAct.Location = New System.Drawing.Point(8, 8)
        Me.lstAct.MultiSelect = False
        Me.lstAct.Name = "lstAct"
        Me.lstAct.Size = New System.Drawing.Size(480, 144)
        Me.lstAct.TabIndex = 0
        Me.lstAct.View = System.Windows.Forms.View.Details
        '
        'colActName
        '
        Me.colActName.Text = "名前"
        Me.colActName.Width = 200
        '
        'colActProgID
        '
        Me.colActProgID.Text = "ProgID"
        Me.colActProgID.Width = 260
        '
        'txtActDetails
        '
        Me.txtActDetails.Location = New System.Drawing.Point(8, 160)
        Me.txtActDetails.Multiline = True
        Me.txtActDetails.Name = "txtActDetails"
        Me.txtActDetails.ReadOnly = True
        Me.txtActDetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtActDetails.Size = New System.Drawing.Size(480, 190)
        Me.txtActDetails.TabIndex = 1
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(520, 400)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabMain})
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Smart Tag Explorer"
        Me.tabMain.ResumeLayout(False)
        Me.tabRec.ResumeLayout(False)
        Me.tabAct.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
