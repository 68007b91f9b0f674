<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wfmInstaller_5
    Inherits MSDE2000InstallerNET.wfmBase

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblPara1 As System.Windows.Forms.Label
    Friend WithEvents lblPara2 As System.Windows.Forms.Label
    Friend WithEvents lblPara3 As System.Windows.Forms.Label
    Friend WithEvents lblPara4 As System.Windows.Forms.Label
    Friend WithEvents lblPara5 As System.Windows.Forms.Label
    Friend WithEvents lblPara6 As System.Windows.Forms.Label
    Friend WithEvents lblMongon As System.Windows.Forms.Label
    Friend WithEvents Label02 As System.Windows.Forms.Label
    Friend WithEvents Label01 As System.Windows.Forms.Label
    Friend WithEvents Label03 As System.Windows.Forms.Label
    Friend WithEvents Label04 As System.Windows.Forms.Label
    Friend WithEvents Label05 As System.Windows.Forms.Label
    Friend WithEvents Label06 As System.Windows.Forms.Label

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblPara7 As System.Windows.Forms.Label
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblMongon = New System.Windows.Forms.Label
        Me.Label02 = New System.Windows.Forms.Label
        Me.Label01 = New System.Windows.Forms.Label
        Me.Label03 = New System.Windows.Forms.Label
        Me.Label04 = New System.Windows.Forms.Label
        Me.Label05 = New System.Windows.Forms.Label
        Me.Label06 = New System.Windows.Forms.Label
        Me.lblPara1 = New System.Windows.Forms.Label
        Me.lblPara2 = New System.Windows.Forms.Label
        Me.lblPara3 = New System.Windows.Forms.Label
        Me.lblPara4 = New System.Windows.Forms.Label
        Me.lblPara5 = New System.Windows.Forms.Label
        Me.lblPara6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblPara7 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.Name = "cmdCancel"
        '
        'cmdBack
        '
        Me.cmdBack.Name = "cmdBack"
        '
        'lblTitle
        '
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Text = "パラメータの確認"
        '
        'cmdNext
        '
        Me.cmdNext.Name = "cmdNext"
        '
        'lblMongon
        '
        Me.lblMongon.Location = New System.Drawing.Point(20, 60)
        Me.lblMongon.Name = "lblMongon"
        Me.lblMongon.Size = New System.Drawing.Size(444, 16)
        Me.lblMongon.TabIndex = 25
        Me.lblMongon.Text = "以下の内容でインストールを開始します。よろしければ「実行」ボタンをクリックしてください。"
        '
        'Label02
        '
        Me.Label02.Location = New System.Drawing.Point(24, 112)
        Me.Label02.Name = "Label02"
        Me.Label02.Size = New System.Drawing.Size(100, 12)
        Me.Label02.TabIndex = 26
        Me.Label02.Text = "インストール先："
        '
        'Label01
        '
        Me.Label01.Location = New System.Drawing.Point(24, 96)
        Me.Label01.Name = "Label01"
        Me.Label01.Size = New System.Drawing.Size(148, 12)
        Me.Label01.TabIndex = 27
        Me.Label01.Text = "MSDE2000の展開場所："
        '
        'Label03
        '
        Me.Label03.Location = New System.Drawing.Point(24, 144)
        Me.Label03.Name = "Label03"
        Me.Label03.Size = New System.Drawing.Size(100, 12)
        Me.Label03.TabIndex = 29
        Me.Label03.Text = "インスタンス名："
        '
        'Label04
        '
        Me.Label04.Location = New System.Drawing.Point(24, 160)
        Me.Label04.Name = "Label04"
        Me.Label04.Size = New System.Drawing.Size(100, 12)
        Me.Label04.TabIndex = 30
        Me.Label04.Text = "ネットワーク接続："
        '
        'Label05
        '
        Me.Label05.Location = New System.Drawing.Point(24, 176)
        Me.Label05.Name = "Label05"
        Me.Label05.Size = New System.Drawing.Size(100, 12)
        Me.Label05.TabIndex = 31
        Me.Label05.Text = "認証モード："
        '
        'Label06
        '
        Me.Label06.Location = New System.Drawing.Point(24, 192)
        Me.Label06.Name = "Label06"
        Me.Label06.Size = New System.Drawing.Size(132, 12)
        Me.Label06.TabIndex = 32
        Me.Label06.Text = "テータベースの保存先："
        '
        'lblPara1
        '
        Me.lblPara1.Location = New System.Drawing.Point(180, 96)
        Me.lblPara1.Name = "lblPara1"
        Me.lblPara1.Size = New System.Drawing.Size(304, 12)
        Me.lblPara1.TabIndex = 33
        Me.lblPara1.Text = "lblPara1"
        '
        'lblPara2
        '
        Me.lblPara2.Location = New System.Drawing.Point(180, 112)
        Me.lblPara2.Name = "lblPara2"
        Me.lblPara2.Size = New System.Drawing.Size(304, 12)
        Me.lblPara2.TabIndex = 34
        Me.lblPara2.Text = "lblPara2"
        '
        'lblPara3
        '
        Me.lblPara3.Location = New System.Drawing.Point(180, 144)
        Me.lblPara3.Name = "lblPara3"
        Me.lblPara3.Size = New System.Drawing.Size(304, 12)
        Me.lblPara3.TabIndex = 35
        Me.lblPara3.Text = "lblPara3"
        '
        'lblPara4
        '
        Me.lblPara4.Location = New System.Drawing.Point(180, 160)
        Me.lblPara4.Name = "lblPara4"
        Me.lblPara4.Size = New System.Drawing.Size(304, 12)
        Me.lblPara4.TabIndex = 36
        Me.lblPara4.Text = "lblPara4"
        '
        'lblPara5
        '
        Me.lblPara5.Location = New System.Drawing.Point(180, 176)
        Me.lblPara5.Name = "lblPara5"
        Me.lblPara5.Size = New System.Drawing.Size(304, 12)
        Me.lblPara5.TabIndex = 37
        Me.lblPara5.Text = "lblPara5"
        '
        'lblPara6
        '
        Me.lblPara6.Location = New System.Drawing.Point(180, 192)
        Me.lblPara6.Name = "lblPara6"
        Me.lblPara6.Size = New System.Drawing.Size(304, 12)
        Me.lblPara6.TabIndex = 38
        Me.lblPara6.Text = "lblPara6"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 12)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "インストールログ："
        '
        'lblPara7
        '
        Me.lblPara7.Location = New System.Drawing.Point(180, 128)
        Me.lblPara7.Name = "lblPara7"
        Me.lblPara7.Size = New System.Drawing.Size(304, 12)
        Me.lblPara7.TabIndex = 40
        Me.lblPara7.Text = "lblPara7"
        '
        'wfmInstaller_5
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(496, 381)
        Me.Controls.Add(Me.lblPara7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblPara6)
        Me.Controls.Add(Me.lblPara5)
        Me.Controls.Add(Me.lblPara4)
        Me.Controls.Add(Me.lblPara3)
        Me.Controls.Add(Me.lblPara2)
        Me.Controls.Add(Me.lblPara1)
        Me.Controls.Add(Me.Label06)
        Me.Controls.Add(Me.Label05)
        Me.Controls.Add(Me.Label04)
        Me.Controls.Add(Me.Label03)
        Me.Controls.Add(Me.Label01)
        Me.Controls.Add(Me.Label02)
        Me.Controls.Add(Me.lblMongon)
        Me.Name = "wfmInstaller_5"
        Me.Controls.SetChildIndex(Me.lblMongon, 0)
        Me.Controls.SetChildIndex(Me.Label02, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.cmdNext, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.cmdBack, 0)
        Me.Controls.SetChildIndex(Me.Label01, 0)
        Me.Controls.SetChildIndex(Me.Label03, 0)
        Me.Controls.SetChildIndex(Me.Label04, 0)
        Me.Controls.SetChildIndex(Me.Label05, 0)
        Me.Controls.SetChildIndex(Me.Label06, 0)
        Me.Controls.SetChildIndex(Me.lblPara1, 0)
        Me.Controls.SetChildIndex(Me.lblPara2, 0)
        Me.Controls.SetChildIndex(Me.lblPara3, 0)
        Me.Controls.SetChildIndex(Me.lblPara4, 0)
        Me.Controls.SetChildIndex(Me.lblPara5, 0)
        Me.Controls.SetChildIndex(Me.lblPara6, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.lblPara7, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
