''' <summary>
''' Dialog that shows the running application's four-part version number and brings the Home form
''' back when it is dismissed.
''' </summary>
Public Class about
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Me.Close()
        Home.Show()

    End Sub

    Private Sub about_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelVersion.Text = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the address in the default browser.
        System.Diagnostics.Process.Start("http://publisher.example")
    End Sub
End Class
