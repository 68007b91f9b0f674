Option Strict Off
Option Explicit On
Partial Public Class wfmInstaller_4
    Inherits MSDE2000InstallerNET.wfmBase

#Region " Windows フォーム デザイナで生成されたコード "

    'Form は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnNetOn As System.Windows.Forms.RadioButton
    Friend WithEvents rbnNetOff As System.Windows.Forms.RadioButton
    Friend WithEvents txtDBPath As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnNinsyoAll As System.Windows.Forms.RadioButton
    Friend WithEvents rbnNinsyoWin As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdFolder1 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbnNetOn = New System.Windows.Forms.RadioButton()
        Me.rbnNetOff = New System.Windows.Forms.RadioButton()
        Me.txtDBPath = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbnNinsyoAll = New System.Windows.Forms.RadioButton()
        Me.rbnNinsyoWin = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdFolder1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdNext
        '
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.TabIndex = 8
        '
        'cmdCancel
        '
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.TabIndex = 9
        '
        'lblTitle
        '
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Text = "オプション"
        '
        'cmdBack
        '
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.TabIndex = 7
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbnNetOn)
        Me.GroupBox2.Controls.Add(Me.rbnNetOff)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(464, 44)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " 他のコンピュータからのネットワーク接続"
        '
        'rbnNetOn
        '
        Me.rbnNetOn.Location = New System.Drawing.Point(20, 16)
        Me.rbnNetOn.Name = "rbnNetOn"
        Me.rbnNetOn.Size = New System.Drawing.Size(80, 24)
        Me.rbnNetOn.TabIndex = 1
        Me.rbnNetOn.Text = "有効にする"
        '
        'rbnNetOff
        '
        Me.rbnNetOff.Checked = True
        Me.rbnNetOff.Location = New System.Drawing.Point(116, 16)
        Me.rbnNetOff.Name = "rbnNetOff"
        Me.rbnNetOff.Size = New System.Drawing.Size(96, 24)
        Me.rbnNetOff.TabIndex = 2
        Me.rbnNetOff.TabStop = True
        Me.rbnNetOff.Text = "無効にする"
        '
        'txtDBPath
        '
        Me.txtDBPath.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDBPath.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.txtDBPath.Location = New System.Drawing.Point(16, 20)
        Me.txtDBPath.MaxLength = 100
        Me.txtDBPath.Name = "txtDBPath"
        Me.txtDBPath.Size = New System.Drawing.Size(360, 21)
        Me.txtDBPath.TabIndex = 5
        Me.txtDBPath.Text = "12345678901234567890123456789012345678901234567890"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbnNinsyoAll)
        Me.GroupBox1.Controls.Add(Me.rbnNinsyoWin)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 108)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(464, 72)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " インスタンスの認証モード"
        '
        'rbnNinsyoAll
        '
        Me.rbnNinsyoAll.Location = New System.Drawing.Point(20, 44)
        Me.rbnNinsyoAll.Name = "rbnNinsyoAll"
        Me.rbnNinsyoAll.Size = New System.Drawing.Size(400, 24)
        Me.rbnNinsyoAll.TabIndex = 4
        Me.rbnNinsyoAll.Text = "混在モード      ：　SQL Server認証とWindows認証の両方で認証を行う"
        '
        'rbnNinsyoWin
        '
        Me.rbnNinsyoWin.Checked = True
        Me.rbnNinsyoWin.Location = New System.Drawing.Point(20, 20)
        Me.rbnNinsyoWin.Name = "rbnNinsyoWin"
        Me.rbnNinsyoWin.Size = New System.Drawing.Size(336, 24)
        Me.rbnNinsyoWin.TabIndex = 3
        Me.rbnNinsyoWin.TabStop = True
        Me.rbnNinsyoWin.Text = "Windows認証　：　Windowsのアカウントのみで認証を行う"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.cmdFolder1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.txtDBPath)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 188)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(464, 132)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " データーベースの保存先"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(16, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(444, 32)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "※既定のインスタンスの場合、指定ﾌｫﾙﾀﾞの下に 「MSSQL」ﾌｫﾙﾀﾞを作成します。名前付きインスタンスの場合、 指定ﾌｫﾙﾀﾞの下に「MSSQL$インスタンス名」ﾌｫﾙﾀﾞ を作成します。"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(412, 12)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "省略するとインストールフォルダに作成されます"
        '
        'cmdFolder1
        '
        Me.cmdFolder1.Location = New System.Drawing.Point(376, 20)
        Me.cmdFolder1.Name = "cmdFolder1"
        Me.cmdFolder1.Size = New System.Drawing.Size(32, 20)
        Me.cmdFolder1.TabIndex = 6
        Me.cmdFolder1.Text = "･･･"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(412, 12)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "ｼｽﾃﾑ ﾃﾞｰﾀﾍﾞｰｽ、ｴﾗｰﾛｸﾞ、ｲﾝｽﾄｰﾙ ｽｸﾘﾌﾟﾄがｲﾝｽﾄｰﾙされるﾌｫﾙﾀﾞを指定します。"
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'wfmInstaller_4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(496, 381)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "wfmInstaller_4"
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.cmdNext, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.cmdBack, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
