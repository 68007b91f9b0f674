' Shows a confirmation screen that summarizes the install settings held in the shared gs
' variables, then runs setup.exe from the gsTenkai folder with a command line built from those
' same variables. Activated refreshes the labels each time the form is activated, so changes made
' on earlier screens appear here. cmdBack returns to form4, while cmdNext runs setup to
' completion, sets giEndFlg to 1 and moves on to forme.
Option Strict On
Option Explicit On 

Public Class wfmInstaller_5
    Inherits MSDE2000InstallerNET.wfmBase

    Private Sub wfmInstaller_5_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        'デザイナでコントロールを変更すれば、バージョンアップが楽です。
        lblPara1.Text = gsTenkai
        lblPara2.Text = gsInstall
        lblPara7.Text = gsLog
        If gsLog = "" Then
            lblPara7.Text = "出力しない"
        End If
        lblPara3.Text = gsInstans
        ' DISABLENETWORKPROTOCOLS is passed gsNetwork unchanged, so a value of "0" leaves the
        ' network protocols on and is shown as enabled.
        If gsNetwork = "0" Then
            lblPara4.Text = "有効"
        Else
            lblPara4.Text = "無効"
        End If
        If (gsMode = "SQL") Then
            lblPara5.Text = "混合モード"
        Else
            lblPara5.Text = "Windows認証"
        End If
        ' When gsDBSave is empty, DATADIR is left off the command line, so the label shows the
        ' install folder instead.
        If gsDBSave = "" Then
            lblPara6.Text = "「ｲﾝｽﾄｰﾙﾌｫﾙﾀﾞ」"
        Else
            lblPara6.Text = gsDBSave
        End If
        cmdNext.Text = "実行"

        cmdNext.Focus()

        '軽微な変更かも知れませんが、確認なので、実行開始はあとから
        'このタイミングでやる。

    End Sub

    Private Sub cmdBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        form4.Show()
        Visible = False
    End Sub
    Private Sub cmdNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        ''ここで、セットアップをたたく！
        'セットアップを直接起動する
        Dim objProcessInfo As New ProcessStartInfo()

        ' gsTenkai is expected to have no trailing separator, because one is added here.
        objProcessInfo.FileName = gsTenkai + "\setup.exe"
        objProcessInfo.RedirectStandardInput = False
        objProcessInfo.RedirectStandardOutput = True
        objProcessInfo.UseShellExecute = False
        objProcessInfo.CreateNoWindow = True


        'コマンドライン作成
        Dim sCommandLine As String = "SAPWD=" + ControlChars.Quote + gsPassword + ControlChars.Quote
        ' The instance name and password are quoted so spaces survive, but the network flag is
        ' passed bare.
        sCommandLine = sCommandLine + " INSTANCENAME=" + ControlChars.Quote + gsInstans + ControlChars.Quote
        sCommandLine = sCommandLine + " DISABLENETWORKPROTOCOLS=" + gsNetwork
        If (gsMode = "SQL") Then
            sCommandLine = sCommandLine + " SECURITYMODE=SQL"
        End If
        If Not (gsDBSave = "") Then
            ' The trailing backslash goes inside the quotes, so "D:\Data" becomes
            ' DATADIR="D:\Data\".
            sCommandLine = sCommandLine + " DATADIR=" + ControlChars.Quote + gsDBSave + "\" + ControlChars.Quote
        End If
        If Not (gsInstall = "") Then
            sCommandLine = sCommandLine + " TARGETDIR=" + ControlChars.Quote + gsInstall + "\" + ControlChars.Quote
        End If

        If Not (gsLog = "") Then
            sCommandLine = sCommandLine + " /L*v " + ControlChars.Quote + gsLog + ControlChars.Quote
        End If

        '実行！
        objProcessInfo.Arguments = sCommandLine

        ' Output is read to the end before waiting for exit. Waiting first could stall if setup
        ' filled the redirected pipe.
        Dim objProcess As Process = Process.Start(objProcessInfo)

        '出力する
        Dim myOutput As String = objProcess.StandardOutput.ReadToEnd()
        Console.WriteLine(myOutput)

        '終わるまで待つ
        objProcess.WaitForExit()
        ' Process.Close leaves an output that was read synchronously open, so it is closed first.
        objProcess.StandardOutput.Close()
        objProcess.Close()

        ' The flag is set only after setup has exited.
        giEndFlg = 1
        forme.Show()
        Visible = False
    End Sub
End Class
