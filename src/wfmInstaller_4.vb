' One step of a wizard: on load it fills the radio buttons and path box from the shared values
' gsNetwork, gsMode and gsDBSave. Next writes the choices back to those same values, then shows
' form5 and hides this form, while Back shows form3 without saving.
Option Strict Off
Option Explicit On
Partial Public Class wfmInstaller_4

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化処理をInitializeComponent() 呼び出しの後に追加します。

    End Sub

    Private Sub wfmInstaller_4_Load(ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles MyBase.Load

        ' A gsNetwork of "1" selects rbnNetOff, and any other value, empty included, selects
        ' rbnNetOn.
        If gsNetwork = "1" Then
            rbnNetOff.Checked = True
        Else
            rbnNetOn.Checked = True
        End If
        If gsMode = "SQL" Then
            rbnNinsyoAll.Checked = True
        Else
            rbnNinsyoWin.Checked = True
        End If

        txtDBPath.Text = gsDBSave
        ' An empty saved path falls back to gsInstall.
        If txtDBPath.Text = "" Then
            txtDBPath.Text = gsInstall
        End If
        rbnNetOn.Focus()
    End Sub

    Private Sub cmdFolder1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFolder1.Click

        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtDBPath.Text = FolderBrowserDialog1.SelectedPath
        End If

    End Sub

    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click

        form3.Show()
        Visible = False

    End Sub

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click

        ' This mirrors Load, so "1" means rbnNetOff and "0" means rbnNetOn.
        If rbnNetOff.Checked = True Then
            gsNetwork = "1"
        Else
            gsNetwork = "0"
        End If
        If rbnNinsyoAll.Checked = True Then
            gsMode = "SQL"
        Else
            ' Load reads this empty gsMode back as rbnNinsyoWin.
            gsMode = ""
        End If
        gsDBSave = txtDBPath.Text

        form5.Show()
        Visible = False

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
End Class
