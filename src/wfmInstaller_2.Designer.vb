Partial Public Class wfmInstaller_2
	Inherits wfmBase

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer

	'注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタは使用しないでください。
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents txtInstallPath As System.Windows.Forms.TextBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
	Friend WithEvents cmdFolder2 As System.Windows.Forms.Button
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents cmdFolder1 As System.Windows.Forms.Button
	Friend WithEvents txtTenkai As System.Windows.Forms.TextBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents rbnNo As System.Windows.Forms.RadioButton
	Friend WithEvents rbnYes As System.Windows.Forms.RadioButton
	Friend WithEvents txtLog As System.Windows.Forms.TextBox
	Friend WithEvents cmdFolder3 As System.Windows.Forms.Button
	Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label9 = New System.Windows.Forms.Label
		Me.txtInstallPath = New System.Windows.Forms.TextBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
		Me.cmdFolder2 = New System.Windows.Forms.Button
		Me.Label3 = New System.Windows.Forms.Label
		Me.cmdFolder1 = New System.Windows.Forms.Button
		Me.txtTenkai = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.cmdFolder3 = New System.Windows.Forms.Button
		Me.txtLog = New System.Windows.Forms.TextBox
		Me.rbnYes = New System.Windows.Forms.RadioButton
		Me.rbnNo = New System.Windows.Forms.RadioButton
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
		'
		'cmdNext
		'
		Me.cmdNext.Name = "cmdNext"
		Me.cmdNext.TabIndex = 4
		'
		'cmdCancel
		'
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.TabIndex = 5
		'
		'lblTitle
		'
		Me.lblTitle.Name = "lblTitle"
		Me.lblTitle.Text = "インストールフォルダの指定"
		'
		'cmdBack
		'
		Me.cmdBack.Name = "cmdBack"
		'
		'Label9
		'
		Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label9.Location = New System.Drawing.Point(8, 160)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(100, 12)
		Me.Label9.TabIndex = 35
		Me.Label9.Text = "インストール先："
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'txtInstallPath
		'
		Me.txtInstallPath.Location = New System.Drawing.Point(112, 156)
		Me.txtInstallPath.MaxLength = 100
		Me.txtInstallPath.Name = "txtInstallPath"
		Me.txtInstallPath.Size = New System.Drawing.Size(320, 19)
		Me.txtInstallPath.TabIndex = 2
		Me.txtInstallPath.Text = "12345678901234567890123456789012345678901234567890"
		'
		'Label2
		'
		Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label2.Location = New System.Drawing.Point(16, 128)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(436, 12)
		Me.Label2.TabIndex = 36
		Me.Label2.Text = "MSDE2000 の実行可能ファイルがインストールされるフォルダを指定してください。"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'FolderBrowserDialog1
		'
		Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
		'
		'cmdFolder2
		'
		Me.cmdFolder2.Location = New System.Drawing.Point(432, 156)
		Me.cmdFolder2.Name = "cmdFolder2"
		Me.cmdFolder2.Size = New System.Drawing.Size(32, 20)
		Me.cmdFolder2.TabIndex = 37
		Me.cmdFolder2.Text = "･･･"
		'
		'Label3
		'
		Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label3.Location = New System.Drawing.Point(20, 60)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(436, 12)
		Me.Label3.TabIndex = 38
		Me.Label3.Text = "MSDE2000 本体を展開したフォルダを指定してください。"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'cmdFolder1
		'
		Me.cmdFolder1.Location = New System.Drawing.Point(432, 84)
		Me.cmdFolder1.Name = "cmdFolder1"
		Me.cmdFolder1.Size = New System.Drawing.Size(32, 20)
		Me.cmdFolder1.TabIndex = 41
		Me.cmdFolder1.Text = "･･･"
		'
		'txtTenkai
		'
		Me.txtTenkai.Location = New System.Drawing.Point(112, 84)
		Me.txtTenkai.MaxLength = 100
		Me.txtTenkai.Name = "txtTenkai"
		Me.txtTenkai.Size = New System.Drawing.Size(320, 19)
		Me.txtTenkai.TabIndex = 1
		Me.txtTenkai.Text = "12345678901234567890123456789012345678901234567890"
		'
		'Label4
		'
		Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label4.Location = New System.Drawing.Point(20, 88)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(88, 12)
		Me.Label4.TabIndex = 40
		Me.Label4.Text = "展開した場所："
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.cmdFolder3)
		Me.GroupBox1.Controls.Add(Me.txtLog)
		Me.GroupBox1.Controls.Add(Me.rbnYes)
		Me.GroupBox1.Controls.Add(Me.rbnNo)
		Me.GroupBox1.Location = New System.Drawing.Point(24, 192)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(448, 100)
		Me.GroupBox1.TabIndex = 3
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = " ログの出力"
		'
		'cmdFolder3
		'
		Me.cmdFolder3.Location = New System.Drawing.Point(396, 48)
		Me.cmdFolder3.Name = "cmdFolder3"
		Me.cmdFolder3.Size = New System.Drawing.Size(32, 20)
		Me.cmdFolder3.TabIndex = 4
		Me.cmdFolder3.Text = "･･･"
		'
		'txtLog
		'
		Me.txtLog.Location = New System.Drawing.Point(76, 48)
		Me.txtLog.MaxLength = 100
		Me.txtLog.Name = "txtLog"
		Me.txtLog.Size = New System.Drawing.Size(320, 19)
		Me.txtLog.TabIndex = 3
		Me.txtLog.Text = "12345678901234567890123456789012345678901234567890"
		'
		'rbnYes
		'
		Me.rbnYes.Location = New System.Drawing.Point(16, 48)
		Me.rbnYes.Name = "rbnYes"
		Me.rbnYes.Size = New System.Drawing.Size(60, 24)
		Me.rbnYes.TabIndex = 1
		Me.rbnYes.Text = "する"
		'
		'rbnNo
		'
		Me.rbnNo.Checked = True
		Me.rbnNo.Location = New System.Drawing.Point(16, 20)
		Me.rbnNo.Name = "rbnNo"
		Me.rbnNo.Size = New System.Drawing.Size(60, 24)
		Me.rbnNo.TabIndex = 0
		Me.rbnNo.TabStop = True
		Me.rbnNo.Text = "しない"
		'
		'SaveFileDialog1
		'
		Me.SaveFileDialog1.DefaultExt = "log"
		Me.SaveFileDialog1.FileName = "MSDELog.log"
		'
		'wfmInstaller_2
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.ClientSize = New System.Drawing.Size(496, 381)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.cmdFolder1)
		Me.Controls.Add(Me.txtTenkai)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.cmdFolder2)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.txtInstallPath)
		Me.Controls.Add(Me.Label9)
		Me.Name = "wfmInstaller_2"
		Me.Controls.SetChildIndex(Me.lblTitle, 0)
		Me.Controls.SetChildIndex(Me.cmdNext, 0)
		Me.Controls.SetChildIndex(Me.cmdCancel, 0)
		Me.Controls.SetChildIndex(Me.cmdBack, 0)
		Me.Controls.SetChildIndex(Me.Label9, 0)
		Me.Controls.SetChildIndex(Me.txtInstallPath, 0)
		Me.Controls.SetChildIndex(Me.Label2, 0)
		Me.Controls.SetChildIndex(Me.cmdFolder2, 0)
		Me.Controls.SetChildIndex(Me.Label3, 0)
		Me.Controls.SetChildIndex(Me.Label4, 0)
		Me.Controls.SetChildIndex(Me.txtTenkai, 0)
		Me.Controls.SetChildIndex(Me.cmdFolder1, 0)
		Me.Controls.SetChildIndex(Me.GroupBox1, 0)
		Me.GroupBox1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
