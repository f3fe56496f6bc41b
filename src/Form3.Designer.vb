<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form3
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'Form は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	Public WithEvents Command1 As System.Windows.Forms.Button
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me._Label3_0 = New System.Windows.Forms.Label
		Me._Label3_1 = New System.Windows.Forms.Label
		Me.txtEditor = New System.Windows.Forms.TextBox
		Me.txtViewer = New System.Windows.Forms.TextBox
		Me.txtLaunch2 = New System.Windows.Forms.TextBox
		Me.txtLaunch1 = New System.Windows.Forms.TextBox
		Me.txtYobina = New System.Windows.Forms.TextBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.TabPage2 = New System.Windows.Forms.TabPage
		Me.txtMin2 = New System.Windows.Forms.TextBox
		Me.txtHour2 = New System.Windows.Forms.TextBox
		Me.OneARM = New System.Windows.Forms.CheckBox
		Me.txtMin1 = New System.Windows.Forms.TextBox
		Me.txtHour1 = New System.Windows.Forms.TextBox
		Me.EveryDayARM = New System.Windows.Forms.CheckBox
		Me._Label4_1 = New System.Windows.Forms.Label
		Me._Label4_0 = New System.Windows.Forms.Label
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.TabControl1 = New System.Windows.Forms.TabControl
		Me.TabPage3 = New System.Windows.Forms.TabPage
		Me._Label1_0 = New System.Windows.Forms.Label
		Me.TabPage4 = New System.Windows.Forms.TabPage
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.TabPage2.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.TabControl1.SuspendLayout()
		Me.TabPage3.SuspendLayout()
		Me.TabPage4.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
		'
		'_Label3_0
		'
		Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label3_0.Location = New System.Drawing.Point(8, 12)
		Me._Label3_0.Name = "_Label3_0"
		Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_0.Size = New System.Drawing.Size(272, 16)
		Me._Label3_0.TabIndex = 7
		Me._Label3_0.Text = "テキストエディタのパス名"
		Me.ToolTip1.SetToolTip(Me._Label3_0, "ファイルをドラッグしたときに使用するエディタのパス名を入力してください。")
		'
		'_Label3_1
		'
		Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label3_1.Location = New System.Drawing.Point(8, 56)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(268, 12)
		Me._Label3_1.TabIndex = 9
		Me._Label3_1.Text = "画像ビューアのパス名"
		Me.ToolTip1.SetToolTip(Me._Label3_1, "SHIFTキーを押しながらファイルをドラッグしたときに使用する画像ビューワのパス名を入力してください。")
		'
		'txtEditor
		'
		Me.txtEditor.AcceptsReturn = True
		Me.txtEditor.BackColor = System.Drawing.SystemColors.Window
		Me.txtEditor.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtEditor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtEditor.Location = New System.Drawing.Point(24, 32)
		Me.txtEditor.MaxLength = 0
		Me.txtEditor.Name = "txtEditor"
		Me.txtEditor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtEditor.Size = New System.Drawing.Size(276, 19)
		Me.txtEditor.TabIndex = 8
		Me.txtEditor.Text = "notepad.exe"
		Me.ToolTip1.SetToolTip(Me.txtEditor, "ファイルをドラッグしたときに使用する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "エディタのパス名を入力してください。")
		'
		'txtViewer
		'
		Me.txtViewer.AcceptsReturn = True
		Me.txtViewer.BackColor = System.Drawing.SystemColors.Window
		Me.txtViewer.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtViewer.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtViewer.Location = New System.Drawing.Point(24, 76)
		Me.txtViewer.MaxLength = 0
		Me.txtViewer.Name = "txtViewer"
		Me.txtViewer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtViewer.Size = New System.Drawing.Size(276, 19)
		Me.txtViewer.TabIndex = 10
		Me.txtViewer.Text = "Pbrush.exe"
		Me.ToolTip1.SetToolTip(Me.txtViewer, "SHIFTキーを押しながらファイルをドラッグしたときに使用する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画像ビューワのパス名を入力してください。")
		'
		'txtLaunch2
		'
		Me.txtLaunch2.AcceptsReturn = True
		Me.txtLaunch2.BackColor = System.Drawing.SystemColors.Window
		Me.txtLaunch2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLaunch2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLaunch2.Location = New System.Drawing.Point(64, 72)
		Me.txtLaunch2.MaxLength = 0
		Me.txtLaunch2.Name = "txtLaunch2"
		Me.txtLaunch2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLaunch2.Size = New System.Drawing.Size(193, 19)
		Me.txtLaunch2.TabIndex = 22
		Me.txtLaunch2.Text = "winword.exe"
		Me.ToolTip1.SetToolTip(Me.txtLaunch2, "右クリックメニューから起動できるプログラム名を入力してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "よく使うフォルダ名などでもかまいません。")
		'
		'txtLaunch1
		'
		Me.txtLaunch1.AcceptsReturn = True
		Me.txtLaunch1.BackColor = System.Drawing.SystemColors.Window
		Me.txtLaunch1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLaunch1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLaunch1.Location = New System.Drawing.Point(64, 44)
		Me.txtLaunch1.MaxLength = 0
		Me.txtLaunch1.Name = "txtLaunch1"
		Me.txtLaunch1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLaunch1.Size = New System.Drawing.Size(193, 19)
		Me.txtLaunch1.TabIndex = 21
		Me.txtLaunch1.Text = "sol.exe"
		Me.ToolTip1.SetToolTip(Me.txtLaunch1, "右クリックメニューから起動できるプログラム名を入力してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "よく使うフォルダ名などでもかまいません。")
		'
		'txtYobina
		'
		Me.txtYobina.AcceptsReturn = True
		Me.txtYobina.BackColor = System.Drawing.SystemColors.Window
		Me.txtYobina.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtYobina.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtYobina.Location = New System.Drawing.Point(84, 36)
		Me.txtYobina.MaxLength = 0
		Me.txtYobina.Name = "txtYobina"
		Me.txtYobina.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtYobina.Size = New System.Drawing.Size(177, 19)
		Me.txtYobina.TabIndex = 19
		Me.txtYobina.Text = "鈴木くん"
		Me.ToolTip1.SetToolTip(Me.txtYobina, "あなたが愛依ちゃんになんと呼んでもらいたいいかを入力して下さい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「～さん」「～くん」などをつけると同僚っぽくな" & _
				"ります。")
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(256, 144)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(65, 21)
		Me.Command1.TabIndex = 15
		Me.Command1.Text = "O K"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'TabPage2
		'
		Me.TabPage2.Controls.Add(Me.txtMin2)
		Me.TabPage2.Controls.Add(Me.txtHour2)
		Me.TabPage2.Controls.Add(Me.OneARM)
		Me.TabPage2.Controls.Add(Me.txtMin1)
		Me.TabPage2.Controls.Add(Me.txtHour1)
		Me.TabPage2.Controls.Add(Me.EveryDayARM)
		Me.TabPage2.Controls.Add(Me._Label4_1)
		Me.TabPage2.Controls.Add(Me._Label4_0)
		Me.TabPage2.Location = New System.Drawing.Point(4, 21)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage2.Size = New System.Drawing.Size(316, 115)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "アラーム設定"
		Me.TabPage2.UseVisualStyleBackColor = True
		'
		'txtMin2
		'
		Me.txtMin2.AcceptsReturn = True
		Me.txtMin2.BackColor = System.Drawing.SystemColors.Window
		Me.txtMin2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMin2.Enabled = False
		Me.txtMin2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMin2.Location = New System.Drawing.Point(260, 60)
		Me.txtMin2.MaxLength = 2
		Me.txtMin2.Name = "txtMin2"
		Me.txtMin2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMin2.Size = New System.Drawing.Size(25, 19)
		Me.txtMin2.TabIndex = 22
		Me.txtMin2.Text = "00"
		'
		'txtHour2
		'
		Me.txtHour2.AcceptsReturn = True
		Me.txtHour2.BackColor = System.Drawing.SystemColors.Window
		Me.txtHour2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHour2.Enabled = False
		Me.txtHour2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHour2.Location = New System.Drawing.Point(220, 60)
		Me.txtHour2.MaxLength = 2
		Me.txtHour2.Name = "txtHour2"
		Me.txtHour2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHour2.Size = New System.Drawing.Size(25, 19)
		Me.txtHour2.TabIndex = 20
		Me.txtHour2.Text = "12"
		'
		'OneARM
		'
		Me.OneARM.BackColor = System.Drawing.SystemColors.Control
		Me.OneARM.Cursor = System.Windows.Forms.Cursors.Default
		Me.OneARM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OneARM.Location = New System.Drawing.Point(40, 60)
		Me.OneARM.Name = "OneARM"
		Me.OneARM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OneARM.Size = New System.Drawing.Size(169, 17)
		Me.OneARM.TabIndex = 19
		Me.OneARM.Text = "一度だけアラームを表示する"
		Me.OneARM.UseVisualStyleBackColor = False
		'
		'txtMin1
		'
		Me.txtMin1.AcceptsReturn = True
		Me.txtMin1.BackColor = System.Drawing.SystemColors.Window
		Me.txtMin1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMin1.Enabled = False
		Me.txtMin1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMin1.Location = New System.Drawing.Point(260, 28)
		Me.txtMin1.MaxLength = 2
		Me.txtMin1.Name = "txtMin1"
		Me.txtMin1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMin1.Size = New System.Drawing.Size(25, 19)
		Me.txtMin1.TabIndex = 18
		Me.txtMin1.Text = "00"
		'
		'txtHour1
		'
		Me.txtHour1.AcceptsReturn = True
		Me.txtHour1.BackColor = System.Drawing.SystemColors.Window
		Me.txtHour1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHour1.Enabled = False
		Me.txtHour1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHour1.Location = New System.Drawing.Point(220, 28)
		Me.txtHour1.MaxLength = 2
		Me.txtHour1.Name = "txtHour1"
		Me.txtHour1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHour1.Size = New System.Drawing.Size(25, 19)
		Me.txtHour1.TabIndex = 16
		Me.txtHour1.Text = "12"
		'
		'EveryDayARM
		'
		Me.EveryDayARM.BackColor = System.Drawing.SystemColors.Control
		Me.EveryDayARM.Cursor = System.Windows.Forms.Cursors.Default
		Me.EveryDayARM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EveryDayARM.Location = New System.Drawing.Point(40, 28)
		Me.EveryDayARM.Name = "EveryDayARM"
		Me.EveryDayARM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EveryDayARM.Size = New System.Drawing.Size(145, 17)
		Me.EveryDayARM.TabIndex = 15
		Me.EveryDayARM.Text = "毎日アラームを表示する"
		Me.EveryDayARM.UseVisualStyleBackColor = False
		'
		'_Label4_1
		'
		Me._Label4_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_1.Enabled = False
		Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label4_1.Location = New System.Drawing.Point(250, 62)
		Me._Label4_1.Name = "_Label4_1"
		Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_1.Size = New System.Drawing.Size(9, 17)
		Me._Label4_1.TabIndex = 21
		Me._Label4_1.Text = "："
		'
		'_Label4_0
		'
		Me._Label4_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_0.Enabled = False
		Me._Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label4_0.Location = New System.Drawing.Point(250, 30)
		Me._Label4_0.Name = "_Label4_0"
		Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_0.Size = New System.Drawing.Size(9, 17)
		Me._Label4_0.TabIndex = 17
		Me._Label4_0.Text = "："
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.txtViewer)
		Me.TabPage1.Controls.Add(Me.txtEditor)
		Me.TabPage1.Controls.Add(Me._Label3_1)
		Me.TabPage1.Controls.Add(Me._Label3_0)
		Me.TabPage1.Location = New System.Drawing.Point(4, 21)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage1.Size = New System.Drawing.Size(316, 115)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "外部プログラム"
		Me.TabPage1.UseVisualStyleBackColor = True
		'
		'TabControl1
		'
		Me.TabControl1.Controls.Add(Me.TabPage1)
		Me.TabControl1.Controls.Add(Me.TabPage2)
		Me.TabControl1.Controls.Add(Me.TabPage3)
		Me.TabControl1.Controls.Add(Me.TabPage4)
		Me.TabControl1.Location = New System.Drawing.Point(0, 0)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(324, 140)
		Me.TabControl1.TabIndex = 27
		'
		'TabPage3
		'
		Me.TabPage3.Controls.Add(Me.txtLaunch2)
		Me.TabPage3.Controls.Add(Me.txtLaunch1)
		Me.TabPage3.Controls.Add(Me._Label1_0)
		Me.TabPage3.Location = New System.Drawing.Point(4, 21)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage3.Size = New System.Drawing.Size(316, 115)
		Me.TabPage3.TabIndex = 2
		Me.TabPage3.Text = "簡易ラウンチャ"
		Me.TabPage3.UseVisualStyleBackColor = True
		'
		'_Label1_0
		'
		Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_0.Location = New System.Drawing.Point(48, 20)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.Size = New System.Drawing.Size(209, 17)
		Me._Label1_0.TabIndex = 23
		Me._Label1_0.Text = "簡易ラウンチャ 起動プログラム名"
		'
		'TabPage4
		'
		Me.TabPage4.Controls.Add(Me.GroupBox1)
		Me.TabPage4.Controls.Add(Me.txtYobina)
		Me.TabPage4.Controls.Add(Me.Label6)
		Me.TabPage4.Location = New System.Drawing.Point(4, 21)
		Me.TabPage4.Name = "TabPage4"
		Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage4.Size = New System.Drawing.Size(316, 115)
		Me.TabPage4.TabIndex = 3
		Me.TabPage4.Text = "その他 / 情報"
		Me.TabPage4.UseVisualStyleBackColor = True
		'
		'GroupBox1
		'
		Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
		Me.GroupBox1.Controls.Add(Me.Label1)
		Me.GroupBox1.Location = New System.Drawing.Point(8, 72)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(296, 36)
		Me.GroupBox1.TabIndex = 20
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "ですくわ～く愛依ちゃんの情報"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(16, 20)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(267, 12)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = ".net Version～ PrireZa(C) 2001/2006 No.060610647"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(24, 12)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(209, 17)
		Me.Label6.TabIndex = 18
		Me.Label6.Text = "愛依ちゃんがあなたを呼ぶときの呼び名"
		'
		'Form3
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(322, 175)
		Me.Controls.Add(Me.TabControl1)
		Me.Controls.Add(Me.Command1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(76, 46)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form3"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "ですくわ～く 愛依ちゃん  情報設定画面"
		Me.TabPage2.ResumeLayout(False)
		Me.TabPage2.PerformLayout()
		Me.TabPage1.ResumeLayout(False)
		Me.TabPage1.PerformLayout()
		Me.TabControl1.ResumeLayout(False)
		Me.TabPage3.ResumeLayout(False)
		Me.TabPage3.PerformLayout()
		Me.TabPage4.ResumeLayout(False)
		Me.TabPage4.PerformLayout()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Public WithEvents txtMin2 As System.Windows.Forms.TextBox
	Public WithEvents txtHour2 As System.Windows.Forms.TextBox
	Public WithEvents OneARM As System.Windows.Forms.CheckBox
	Public WithEvents txtMin1 As System.Windows.Forms.TextBox
	Public WithEvents txtHour1 As System.Windows.Forms.TextBox
	Public WithEvents EveryDayARM As System.Windows.Forms.CheckBox
	Public WithEvents _Label4_1 As System.Windows.Forms.Label
	Public WithEvents _Label4_0 As System.Windows.Forms.Label
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Public WithEvents txtViewer As System.Windows.Forms.TextBox
	Public WithEvents txtEditor As System.Windows.Forms.TextBox
	Public WithEvents _Label3_1 As System.Windows.Forms.Label
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
	Public WithEvents txtLaunch2 As System.Windows.Forms.TextBox
	Public WithEvents txtLaunch1 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
	Public WithEvents txtYobina As System.Windows.Forms.TextBox
	Public WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
#End Region 
End Class
