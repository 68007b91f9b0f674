''' <summary>
''' Final page of the installer wizard: on load it chooses a completed or aborted message from the
''' shared end flag and log string, then leaves only the relabelled next button active, which ends
''' the whole application when clicked.
''' </summary>
Public Class wfmInstaller_e
    Inherits MSDE2000InstallerNET.wfmBase

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化処理をInitializeComponent() 呼び出しの後に追加します。

    End Sub

#Region "フォーム制御"

    '#####################################################################
    '機能      : フォームロード時処理
    '#####################################################################
    Private Sub wfmInstaller_e_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only a flag value of 1 counts as success; any other value shows the aborted message.
        If basCommon.giEndFlg = 1 Then
            Me.lblTitle.Text = "インストールは完了しました"
            ' An empty log string drops the sentence telling the user to read the log file.
            If basCommon.gsLog = "" Then
                Me.lblStr.Text = "MSDE2000のインストールは完了しました。"
            Else
                Me.lblStr.Text = "MSDE2000のインストールは完了しました。ログファイルを参照してください。"
            End If
        Else
            Me.lblTitle.Text = "インストールは中断されました"
            Me.lblStr.Text = "MSDE2000はインストールされずに中断されました。"
        End If

        ' Back and cancel are disabled so that closing the application is the only way forward.
        Me.cmdCancel.Enabled = False
        Me.cmdBack.Enabled = False
        Me.cmdNext.Text = "完了"

    End Sub

    '#####################################################################
    '機能      : 完了ボタン押下時処理
    '#####################################################################
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        End
    End Sub

#End Region

End Class
