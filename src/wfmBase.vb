''' <summary>
''' Installer form with a Cancel handler that asks for confirmation and, on Yes, shows the shared
''' forme instance and hides this form. Its Load, Back and Next handlers do nothing.
''' </summary>
Public Class wfmBase

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub wfmBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        'キャンセルボタン
        Dim Rtn As Integer

        Rtn = MsgBox("インストールは完了していません。終了してもよろしいですか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "MSDE2000 Installer")

        If Rtn = vbYes Then
            forme.Show()
            ' Hidden rather than closed, so the instance held in basCommon stays available.
            Me.Visible = False
        End If

    End Sub

    Private Sub cmdBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBack.Click

    End Sub

    Private Sub cmdNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNext.Click

    End Sub
End Class
