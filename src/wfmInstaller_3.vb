' A setup wizard step that takes a password, its confirmation and an instance name, kept in the
' shared gsPassword, gsKakunin and gsInstans variables. Load fills the boxes from them, and Next
' writes them back only after validation.
Option Strict On

Public Class wfmInstaller_3

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        '    この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '    InitializeComponent() 呼び出しの後で初期化処理を追加します。

    End Sub

#End Region

    ''' <summary>
    ''' Refilling from the shared variables brings back earlier entries when this form is shown
    ''' again.
    ''' </summary>
    Private Sub wfmInstaller_3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtPassword.Text = gsPassword
        txtKakunin.Text = gsKakunin
        txtInstance.Text = gsInstans
        txtPassword.Focus()
    End Sub

    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        ' Back neither saves edits nor closes this form; it is only hidden.
        form2.Show()
        Me.Visible = False
    End Sub

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        ' Trim makes a password of only spaces count as empty.
        If IsDBNull(txtPassword.Text) Or Len(Trim(txtPassword.Text)) = 0 Then
            MsgBox("パスワードは省略できません。", MsgBoxStyle.Exclamation, "MSDE2000 Installer")
            txtPassword.Focus()
            Me.Show()
            Exit Sub
        End If
        If IsDBNull(txtKakunin.Text) Or Len(Trim(txtKakunin.Text)) = 0 Then
            MsgBox("パスワードの確認は省略できません。", MsgBoxStyle.Exclamation, "MSDE2000 Installer")
            txtKakunin.Focus()
            Me.Show()
            Exit Sub
        End If
        ' The untrimmed texts are compared, so "abc" and "abc " do not match.
        If txtPassword.Text <> txtKakunin.Text Then
            MsgBox("パスワードが一致しません。再度入力してください。", MsgBoxStyle.Exclamation, "MSDE2000 Installer")
            txtPassword.Focus()
            Me.Show()
            Exit Sub
        End If
        ' The instance name is saved unchecked and may be blank.
        gsPassword = txtPassword.Text
        gsKakunin = txtKakunin.Text
        gsInstans = txtInstance.Text
        form4.Show()
        Me.Visible = False
    End Sub

End Class
