Option Strict Off
Option Explicit On
Partial Class frmSystemSettings
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	Public Sub New(ByRef frm As frmMain)
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		mfrmMain = frm
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents chkWordLabelText As System.Windows.Forms.CheckBox
	Public WithEvents cmdSaveSystemSettings As System.Windows.Forms.Button
	Public WithEvents chkWordEmbedSmartTags As System.Windows.Forms.CheckBox
	Public WithEvents chkWordSaveAsXMLProps As System.Windows.Forms.CheckBox
	Public WithEvents chkWordShowActions As System.Windows.Forms.CheckBox
	Public WithEvents chkWordEmailOptionsEmbed As System.Windows.Forms.CheckBox
	Public WithEvents chkWordEmailOptionsFilter As System.Windows.Forms.CheckBox
	Public WithEvents fraWord As System.Windows.Forms.GroupBox
	Public WithEvents chkExcelLabelData As System.Windows.Forms.CheckBox
	Public WithEvents fraExcel As System.Windows.Forms.GroupBox
	Public WithEvents txtNewSmartTags As System.Windows.Forms.TextBox
	Public WithEvents txtNewActions As System.Windows.Forms.TextBox
	Public WithEvents txtUnderlineColor As System.Windows.Forms.TextBox
	Public WithEvents cmdPickColor As System.Windows.Forms.Button
	Public WithEvents lblSmartTagUnderlineColorDescription As System.Windows.Forms.Label
	Public WithEvents lblNewSmartTags As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents lblNewActions As System.Windows.Forms.Label
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents lblUnderlineColor As System.Windows.Forms.Label
	Public WithEvents fraGlobal As System.Windows.Forms.GroupBox
	Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSystemSettings))
		Me.chkWordLabelText = New System.Windows.Forms.CheckBox
		Me.chkWordEmbedSmartTags = New System.Windows.Forms.CheckBox
		Me.chkWordSaveAsXMLProps = New System.Windows.Forms.CheckBox
		Me.chkWordShowActions = New System.Windows.Forms.CheckBox
		Me.chkWordEmailOptionsEmbed = New System.Windows.Forms.CheckBox
		Me.chkWordEmailOptionsFilter = New System.Windows.Forms.CheckBox
		Me.chkExcelLabelData = New System.Windows.Forms.CheckBox
		Me.txtNewSmartTags = New System.Windows.Forms.TextBox
		Me.txtNewActions = New System.Windows.Forms.TextBox
		Me.txtUnderlineColor = New System.Windows.Forms.TextBox
		Me.cmdPickColor = New System.Windows.Forms.Button
		Me.lblNewSmartTags = New System.Windows.Forms.Label
		Me.lblNewActions = New System.Windows.Forms.Label
		Me.lblUnderlineColor = New System.Windows.Forms.Label
		Me.cmdCancel = New System.Windows.Forms.Button
		Me.cmdSaveSystemSettings = New System.Windows.Forms.Button
		Me.fraWord = New System.Windows.Forms.GroupBox
		Me.fraExcel = New System.Windows.Forms.GroupBox
		Me.fraGlobal = New System.Windows.Forms.GroupBox
		Me.lblSmartTagUnderlineColorDescription = New System.Windows.Forms.Label
		Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.fraWord.SuspendLayout()
		Me.fraExcel.SuspendLayout()
		Me.fraGlobal.SuspendLayout()
		Me.SuspendLayout()
		'
		'chkWordLabelText
		'
		Me.chkWordLabelText.BackColor = System.Drawing.SystemColors.Control
		Me.chkWordLabelText.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkWordLabelText.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.chkWordLabelText.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkWordLabelText.Location = New System.Drawing.Point(8, 16)
		Me.chkWordLabelText.Name = "chkWordLabelText"
		Me.chkWordLabelText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkWordLabelText.Size = New System.Drawing.Size(408, 24)
		Me.chkWordLabelText.TabIndex = 7
		Me.chkWordLabelText.Text = "スマート タグ ラベル(&L) （レコグナイザを有効）"
		'
		'chkWordEmbedSmartTags
		'
		Me.chkWordEmbedSmartTags.BackColor = System.Drawing.SystemColors.Control
		Me.chkWordEmbedSmartTags.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkWordEmbedSmartTags.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.chkWordEmbedSmartTags.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkWordEmbedSmartTags.Location = New System.Drawing.Point(8, 40)
		Me.chkWordEmbedSmartTags.Name = "chkWordEmbedSmartTags"
		Me.chkWordEmbedSmartTags.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkWordEmbedSmartTags.Size = New System.Drawing.Size(408, 24)
		Me.chkWordEmbedSmartTags.TabIndex = 8
		Me.chkWordEmbedSmartTags.Text = "スマート タグ の埋め込み(&E) （文書に保存）"
		'
		'chkWordSaveAsXMLProps
		'
		Me.chkWordSaveAsXMLProps.BackColor = System.Drawing.SystemColors.Control
		Me.chkWordSaveAsXMLProps.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkWordSaveAsXMLProps.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.chkWordSaveAsXMLProps.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkWordSaveAsXMLProps.Location = New System.Drawing.Point(8, 88)
		Me.chkWordSaveAsXMLProps.Name = "chkWordSaveAsXMLProps"
		Me.chkWordSaveAsXMLProps.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkWordSaveAsXMLProps.Size = New System.Drawing.Size(408, 24)
		Me.chkWordSaveAsXMLProps.TabIndex = 10
		Me.chkWordSaveAsXMLProps.Text = "XML プロパティを使用(&X) （HTMLで保存時）"
		'
		'chkWordShowActions
		'
		Me.chkWordShowActions.BackColor = System.Drawing.SystemColors.Control
		Me.chkWordShowActions.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkWordShowActions.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.chkWordShowActions.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkWordShowActions.Location = New System.Drawing.Point(8, 64)
		Me.chkWordShowActions.Name = "chkWordShowActions"
		Me.chkWordShowActions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkWordShowActions.Size = New System.Drawing.Size(408, 24)
		Me.chkWordShowActions.TabIndex = 9
		Me.chkWordShowActions.Text = "アクション ボタンを表示(&S) （レコグナイザ用）"
		'
		'chkWordEmailOptionsEmbed
		'
		Me.chkWordEmailOptionsEmbed.BackColor = System.Drawing.SystemColors.Control
		Me.chkWordEmailOptionsEmbed.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkWordEmailOptionsEmbed.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.chkWordEmailOptionsEmbed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkWordEmailOptionsEmbed.Location = New System.Drawing.Point(8, 112)
		Me.chkWordEmailOptionsEmbed.Name = "chkWordEmailOptionsEmbed"
		Me.chkWordEmailOptionsEmbed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkWordEmailOptionsEmbed.Size = New System.Drawing.Size(408, 24)
		Me.chkWordEmailOptionsEmbed.TabIndex = 11
		Me.chkWordEmailOptionsEmbed.Text = "Eメールを埋め込む(&m) （Word メール使用時）"
		'
		'chkWordEmailOptionsFilter
		'
		Me.chkWordEmailOptionsFilter.BackColor = System.Drawing.SystemColors.Control
		Me.chkWordEmailOptionsFilter.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkWordEmailOptionsFilter.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.chkWordEmailOptionsFilter.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkWordEmailOptionsFilter.Location = New System.Drawing.Point(8, 136)
		Me.chkWordEmailOptionsFilter.Name = "chkWordEmailOptionsFilter"
		Me.chkWordEmailOptionsFilter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkWordEmailOptionsFilter.Size = New System.Drawing.Size(408, 24)
		Me.chkWordEmailOptionsFilter.TabIndex = 12
		Me.chkWordEmailOptionsFilter.Text = "EメールのHTMLをフィルタ(&F)"
		'
		'chkExcelLabelData
		'
		Me.chkExcelLabelData.BackColor = System.Drawing.SystemColors.Control
		Me.chkExcelLabelData.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkExcelLabelData.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.chkExcelLabelData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkExcelLabelData.Location = New System.Drawing.Point(8, 16)
		Me.chkExcelLabelData.Name = "chkExcelLabelData"
		Me.chkExcelLabelData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkExcelLabelData.Size = New System.Drawing.Size(168, 24)
		Me.chkExcelLabelData.TabIndex = 13
		Me.chkExcelLabelData.Text = "データにラベルを表示(&D)"
		'
		'txtNewSmartTags
		'
		Me.txtNewSmartTags.BackColor = System.Drawing.SystemColors.Window
		Me.txtNewSmartTags.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNewSmartTags.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNewSmartTags.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNewSmartTags.Location = New System.Drawing.Point(192, 21)
		Me.txtNewSmartTags.MaxLength = 0
		Me.txtNewSmartTags.Name = "txtNewSmartTags"
		Me.txtNewSmartTags.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNewSmartTags.Size = New System.Drawing.Size(424, 19)
		Me.txtNewSmartTags.TabIndex = 1
		Me.txtNewSmartTags.Text = ""
		'
		'txtNewActions
		'
		Me.txtNewActions.BackColor = System.Drawing.SystemColors.Window
		Me.txtNewActions.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNewActions.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNewActions.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNewActions.Location = New System.Drawing.Point(192, 45)
		Me.txtNewActions.MaxLength = 0
		Me.txtNewActions.Name = "txtNewActions"
		Me.txtNewActions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNewActions.Size = New System.Drawing.Size(424, 19)
		Me.txtNewActions.TabIndex = 3
		Me.txtNewActions.Text = ""
		'
		'txtUnderlineColor
		'
		Me.txtUnderlineColor.BackColor = System.Drawing.SystemColors.Window
		Me.txtUnderlineColor.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUnderlineColor.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtUnderlineColor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUnderlineColor.Location = New System.Drawing.Point(192, 69)
		Me.txtUnderlineColor.MaxLength = 0
		Me.txtUnderlineColor.Name = "txtUnderlineColor"
		Me.txtUnderlineColor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUnderlineColor.Size = New System.Drawing.Size(136, 19)
		Me.txtUnderlineColor.TabIndex = 5
		Me.txtUnderlineColor.Text = ""
		'
		'cmdPickColor
		'
		Me.cmdPickColor.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPickColor.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPickColor.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdPickColor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPickColor.Location = New System.Drawing.Point(336, 69)
		Me.cmdPickColor.Name = "cmdPickColor"
		Me.cmdPickColor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPickColor.Size = New System.Drawing.Size(21, 20)
		Me.cmdPickColor.TabIndex = 6
		Me.cmdPickColor.Text = "..."
		'
		'lblNewSmartTags
		'
		Me.lblNewSmartTags.BackColor = System.Drawing.SystemColors.Control
		Me.lblNewSmartTags.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNewSmartTags.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNewSmartTags.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNewSmartTags.Location = New System.Drawing.Point(24, 24)
		Me.lblNewSmartTags.Name = "lblNewSmartTags"
		Me.lblNewSmartTags.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNewSmartTags.Size = New System.Drawing.Size(168, 16)
		Me.lblNewSmartTags.TabIndex = 0
		Me.lblNewSmartTags.Text = "その他のスマート タグ URL(&N)："
		Me.lblNewSmartTags.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblNewActions
		'
		Me.lblNewActions.BackColor = System.Drawing.SystemColors.Control
		Me.lblNewActions.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNewActions.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNewActions.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNewActions.Location = New System.Drawing.Point(8, 48)
		Me.lblNewActions.Name = "lblNewActions"
		Me.lblNewActions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNewActions.Size = New System.Drawing.Size(184, 16)
		Me.lblNewActions.TabIndex = 2
		Me.lblNewActions.Text = "スマート タグ アクションのURL(&A)："
		Me.lblNewActions.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblUnderlineColor
		'
		Me.lblUnderlineColor.BackColor = System.Drawing.SystemColors.Control
		Me.lblUnderlineColor.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblUnderlineColor.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblUnderlineColor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUnderlineColor.Location = New System.Drawing.Point(8, 72)
		Me.lblUnderlineColor.Name = "lblUnderlineColor"
		Me.lblUnderlineColor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUnderlineColor.Size = New System.Drawing.Size(184, 16)
		Me.lblUnderlineColor.TabIndex = 4
		Me.lblUnderlineColor.Text = "スマート タグの下線色(&U)："
		Me.lblUnderlineColor.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'cmdCancel
		'
		Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdCancel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancel.Location = New System.Drawing.Point(552, 288)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCancel.Size = New System.Drawing.Size(80, 24)
		Me.cmdCancel.TabIndex = 15
		Me.cmdCancel.Text = "&Cancel"
		'
		'cmdSaveSystemSettings
		'
		Me.cmdSaveSystemSettings.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSaveSystemSettings.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSaveSystemSettings.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdSaveSystemSettings.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSaveSystemSettings.Location = New System.Drawing.Point(456, 288)
		Me.cmdSaveSystemSettings.Name = "cmdSaveSystemSettings"
		Me.cmdSaveSystemSettings.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSaveSystemSettings.Size = New System.Drawing.Size(80, 24)
		Me.cmdSaveSystemSettings.TabIndex = 14
		Me.cmdSaveSystemSettings.Text = "&Ok"
		'
		'fraWord
		'
		Me.fraWord.BackColor = System.Drawing.SystemColors.Control
		Me.fraWord.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.chkWordLabelText, Me.chkWordEmbedSmartTags, Me.chkWordSaveAsXMLProps, Me.chkWordShowActions, Me.chkWordEmailOptionsEmbed, Me.chkWordEmailOptionsFilter})
		Me.fraWord.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.fraWord.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraWord.Location = New System.Drawing.Point(8, 112)
		Me.fraWord.Name = "fraWord"
		Me.fraWord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraWord.Size = New System.Drawing.Size(424, 184)
		Me.fraWord.TabIndex = 19
		Me.fraWord.TabStop = False
		Me.fraWord.Text = "Word のラベル設定"
		'
		'fraExcel
		'
		Me.fraExcel.BackColor = System.Drawing.SystemColors.Control
		Me.fraExcel.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.chkExcelLabelData})
		Me.fraExcel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.fraExcel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraExcel.Location = New System.Drawing.Point(440, 112)
		Me.fraExcel.Name = "fraExcel"
		Me.fraExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraExcel.Size = New System.Drawing.Size(192, 168)
		Me.fraExcel.TabIndex = 18
		Me.fraExcel.TabStop = False
		Me.fraExcel.Text = "Excel のラベル設定"
		'
		'fraGlobal
		'
		Me.fraGlobal.BackColor = System.Drawing.SystemColors.Control
		Me.fraGlobal.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtNewSmartTags, Me.txtNewActions, Me.txtUnderlineColor, Me.cmdPickColor, Me.lblSmartTagUnderlineColorDescription, Me.lblNewSmartTags, Me.lblNewActions, Me.lblUnderlineColor})
		Me.fraGlobal.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.fraGlobal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraGlobal.Location = New System.Drawing.Point(8, 8)
		Me.fraGlobal.Name = "fraGlobal"
		Me.fraGlobal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraGlobal.Size = New System.Drawing.Size(624, 96)
		Me.fraGlobal.TabIndex = 16
		Me.fraGlobal.TabStop = False
		Me.fraGlobal.Text = "共通設定："
		'
		'lblSmartTagUnderlineColorDescription
		'
		Me.lblSmartTagUnderlineColorDescription.BackColor = System.Drawing.SystemColors.Control
		Me.lblSmartTagUnderlineColorDescription.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSmartTagUnderlineColorDescription.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblSmartTagUnderlineColorDescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lblSmartTagUnderlineColorDescription.Location = New System.Drawing.Point(368, 73)
		Me.lblSmartTagUnderlineColorDescription.Name = "lblSmartTagUnderlineColorDescription"
		Me.lblSmartTagUnderlineColorDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSmartTagUnderlineColorDescription.Size = New System.Drawing.Size(192, 15)
		Me.lblSmartTagUnderlineColorDescription.TabIndex = 17
		Me.lblSmartTagUnderlineColorDescription.Text = "デフォルト： 12976326"
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(24, 160)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(352, 16)
		Me.Label1.TabIndex = 13
		Me.Label1.Text = "（注意：Word メール使用時は XML プロパティが除外されます）"
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(24, 40)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(144, 16)
		Me.Label2.TabIndex = 14
		Me.Label2.Text = "（レコグナイザを有効）"
		'
		'frmSystemSettings
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.CancelButton = Me.cmdCancel
		Me.ClientSize = New System.Drawing.Size(639, 320)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdCancel, Me.cmdSaveSystemSettings, Me.fraWord, Me.fraExcel, Me.fraGlobal})
		Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 29)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSystemSettings"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Global Smart Tag Settings"
		Me.fraWord.ResumeLayout(False)
		Me.fraExcel.ResumeLayout(False)
		Me.fraGlobal.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
