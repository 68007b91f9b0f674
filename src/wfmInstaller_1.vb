''' <summary>
''' First installer page: Back is disabled on load, Next shows the shared form2 and hides this page,
''' and the link label opens a download page in the default browser.
''' </summary>
Public Class wfmInstaller_1

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    Private Sub wfmInstaller_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' No earlier page exists to go back to.
        cmdBack.Enabled = False

    End Sub

    Private Sub cmdNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNext.Click

        form2.Show()
        Me.Visible = False

    End Sub

    Private Sub llbMicrosoft_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llbMicrosoft.LinkClicked

        System.Diagnostics.Process.Start("http://www.microsoft.com/japan/sql/msde/downloads/download.asp")

    End Sub
End Class
