Partial Class wfmInstaller_e

#Region " Windows フォーム デザイナで生成されたコード "

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

#End Region

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblStr As System.Windows.Forms.Label

    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblStr = New System.Windows.Forms.Label()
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
        '
        'cmdNext
        '
        Me.cmdNext.Name = "cmdNext"
        '
        'lblStr
        '
        Me.lblStr.Location = New System.Drawing.Point(12, 60)
        Me.lblStr.Name = "lblStr"
        Me.lblStr.Size = New System.Drawing.Size(460, 23)
        Me.lblStr.TabIndex = 25
        Me.lblStr.Text = "MSDE2000はインストールされずに中断されました。"
        '
        'wfmInstaller_e
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(496, 381)
        Me.Controls.Add(Me.lblStr)
        Me.Name = "wfmInstaller_e"
        Me.Controls.SetChildIndex(Me.lblStr, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.cmdNext, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.cmdBack, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
