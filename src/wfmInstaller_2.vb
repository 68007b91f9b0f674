' Second wizard page that gathers the expanded-files folder, the install folder and an optional
' log file path. On load it takes its values from the shared basCommon strings and falls back to
' fixed defaults when they are empty. Next validates the entries, writes them back to those shared
' globals and shows form3, while Back shows form1; both hide this form rather than close it.
Option Strict Off
Option Explicit On 
Partial Public Class wfmInstaller_2

	Public Sub New()
		MyBase.New()

		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()

		'InitializeComponent() 呼び出しの後で初期化を追加します

	End Sub

	Private Sub wfmInstaller_2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

		Me.txtTenkai.Text = basCommon.gsTenkai
		If Me.txtTenkai.Text = "" Then
			Me.txtTenkai.Text = "C:\MSDERelA"
		End If
		Me.txtInstallPath.Text = basCommon.gsInstall
		If Me.txtInstallPath.Text = "" Then
			Me.txtInstallPath.Text = "C:\Program Files\Microsoft SQL Server"
		End If
		Me.txtLog.Text = ""
		' The log box stays disabled and empty until rbnYes is chosen.
		Me.txtLog.Enabled = False
		Me.txtTenkai.Focus()

	End Sub

	Private Sub cmdFolder1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFolder1.Click

		If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
			Me.txtTenkai.Text = FolderBrowserDialog1.SelectedPath
		End If

	End Sub

	Private Sub cmdFolder2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFolder2.Click

		If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
			Me.txtInstallPath.Text = FolderBrowserDialog1.SelectedPath
		End If

	End Sub

	Private Sub rbnYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnYes.CheckedChanged

		' Choosing yes proposes a default log path, and rbnNo clears it again, so gsLog ends up
		' empty whenever logging is declined.
		Me.txtLog.Text = "C:\MSDELog.log"
		Me.txtLog.Enabled = True
		Me.cmdFolder3.Enabled = True

	End Sub

	Private Sub rbnNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnNo.CheckedChanged

		Me.txtLog.Text = ""
		Me.txtLog.Enabled = False
		Me.cmdFolder3.Enabled = False

	End Sub

	Private Sub cmdFolder3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFolder3.Click

		SaveFileDialog1.Filter = "txt files (*.log)|*.log|All files (*.*)|*.*"
		' Index 1 is the first filter pair, the *.log entry.
		SaveFileDialog1.FilterIndex = 1
		SaveFileDialog1.RestoreDirectory = True
		If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
			Me.txtLog.Text = SaveFileDialog1.FileName
		End If

	End Sub

	Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click

		basCommon.form1.Show()
		Me.Visible = False

	End Sub

	Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click

		Dim s As String
		If Len(Trim(Me.txtTenkai.Text)) = 0 Then
			MsgBox("展開した場所を入力してください。", MsgBoxStyle.Exclamation, "MSDE2000 Installer")
			Me.txtTenkai.Focus()
			Exit Sub
		Else
			' gsTenkai is assigned before the folder check, so a failed check still leaves the
			' trimmed text in the global.
			gsTenkai = Trim(Me.txtTenkai.Text)
			' Adding a trailing backslash makes Dir look inside the folder; for example "C:\X"
			' becomes "C:\X\", and Dir returns "" when nothing inside matches.
			If Strings.Right(gsTenkai, 1) <> "\" Then
				s = gsTenkai & "\"
			Else
				s = gsTenkai
			End If
			If Dir(s) = "" Then
				MsgBox("展開した場所が見つかりません。確認してください。", MsgBoxStyle.Exclamation, "MSDE2000 Installer")
				Me.txtTenkai.Focus()
				Exit Sub
			End If
		End If
		If Len(Trim(Me.txtInstallPath.Text)) = 0 Then
			MsgBox("インストール先を入力してください。", MsgBoxStyle.Exclamation, "MSDE2000 Installer")
			Me.txtInstallPath.Focus()
			Exit Sub
		Else
			gsInstall = Trim(Me.txtInstallPath.Text)
		End If
		' The log path is taken as typed, without checks.
		gsLog = Trim(Me.txtLog.Text)
		basCommon.form3.Show()
		Me.Visible = False
	End Sub

End Class
