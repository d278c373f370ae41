Option Strict Off
Option Explicit On
Partial Class frmOptions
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
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents lblLocaleID As System.Windows.Forms.Label
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOk As System.Windows.Forms.Button
    Public WithEvents cboAppName As System.Windows.Forms.ComboBox
    Public WithEvents lblAppName As System.Windows.Forms.Label
    Public WithEvents txtLocaleID As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmOptions))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cboAppName = New System.Windows.Forms.ComboBox
        Me.txtLocaleID = New System.Windows.Forms.TextBox
        Me.lblAppName = New System.Windows.Forms.Label
        Me.lblLocaleID = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOk = New System.Windows.Forms.Button
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboAppName
        '
        Me.cboAppName.BackColor = System.Drawing.SystemColors.Window
        Me.cboAppName.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAppName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboAppName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAppName.Location = New System.Drawing.Point(136, 24)
        Me.cboAppName.Name = "cboAppName"
        Me.cboAppName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboAppName.Size = New System.Drawing.Size(272, 20)
        Me.cboAppName.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cboAppName, "ApplicationName property value sent to Smart Tag Action DLLs")
        '
        'txtLocaleID
        '
        Me.txtLocaleID.AcceptsReturn = True
        Me.txtLocaleID.AutoSize = False
        Me.txtLocaleID.BackColor = System.Drawing.SystemColors.Window
        Me.txtLocaleID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLocaleID.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtLocaleID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLocaleID.Location = New System.Drawing.Point(136, 48)
        Me.txtLocaleID.MaxLength = 0
        Me.txtLocaleID.Name = "txtLocaleID"
        Me.txtLocaleID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLocaleID.Size = New System.Drawing.Size(129, 19)
        Me.txtLocaleID.TabIndex = 1
        Me.txtLocaleID.Text = ""
        Me.ToolTip1.SetToolTip(Me.txtLocaleID, "LocaleID property value sent to Smart Tag DLLs (This is the language Locale ID)")
        '
        'lblAppName
        '
        Me.lblAppName.BackColor = System.Drawing.SystemColors.Control
        Me.lblAppName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAppName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAppName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAppName.Location = New System.Drawing.Point(8, 28)
        Me.lblAppName.Name = "lblAppName"
        Me.lblAppName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAppName.Size = New System.Drawing.Size(128, 16)
        Me.lblAppName.TabIndex = 6
        Me.lblAppName.Text = "アプリケーション名(&A)："
        Me.lblAppName.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblAppName, "ApplicationName property value sent to Smart Tag Action DLLs")
        '
        'lblLocaleID
        '
        Me.lblLocaleID.BackColor = System.Drawing.SystemColors.Control
        Me.lblLocaleID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLocaleID.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLocaleID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLocaleID.Location = New System.Drawing.Point(40, 52)
        Me.lblLocaleID.Name = "lblLocaleID"
        Me.lblLocaleID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLocaleID.Size = New System.Drawing.Size(96, 16)
        Me.lblLocaleID.TabIndex = 5
        Me.lblLocaleID.Text = "ロケール ID(&L)："
        Me.lblLocaleID.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblLocaleID, "LocaleID property value sent to Smart Tag DLLs (This is the language Locale ID)")
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.AddRange(New System.Windows.Forms.Control() {Me.cboAppName, Me.txtLocaleID, Me.Label1, Me.lblAppName, Me.lblLocaleID})
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 8)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(416, 80)
        Me.Frame1.TabIndex = 4
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Smart Tag Explorer のオプション"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(272, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(128, 14)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "デフォルト (日本) = 1041"
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(344, 96)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(81, 25)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "&Cancel"
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(256, 96)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(81, 25)
        Me.cmdOk.TabIndex = 2
        Me.cmdOk.Text = "&Ok"
        '
        'frmOptions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(434, 128)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Frame1, Me.cmdCancel, Me.cmdOk})
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 24)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Smart Tag Explorer オプション"
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
