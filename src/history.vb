Imports System.Net, System.IO

Public Class history
    Private Sub ButtClose_Click(sender As Object, e As EventArgs) Handles ButtClose.Click
        Me.Close()

    End Sub

    Private Sub ButtDelete_Click(sender As Object, e As EventArgs) Handles ButtDelete.Click
        ' Only text picked from the list reaches this read-only box, so empty means nothing is
        ' selected.
        If TBURL.Text = Nothing Then
            MsgBox("Select A image to remove from the server")

        Else
            Try
                Dim path As String = My.Settings.FtpUploadUrl & TBURL.Text ' the file to delete on the server
                Dim reqFTP As FtpWebRequest

                reqFTP = DirectCast(WebRequest.Create(path), FtpWebRequest)
                reqFTP.Method = WebRequestMethods.Ftp.DeleteFile
                reqFTP.Credentials = New NetworkCredential(My.Settings.FtpUser, My.Settings.FtpPassword) ' login details
                ' GetResponse sends the delete; any failure is thrown and lands in the Catch
                ' below.
                Dim response As FtpWebResponse = DirectCast(reqFTP.GetResponse, FtpWebResponse) ' gets an FTP response
                response.Close()
                LBHistory.Items.Remove(LBHistory.SelectedItem) ' remove the selected item
                LBHistory.Items.Remove(LBHistory.SelectedItem) ' delete the selected item
                MsgBox("Your Image was deleted")
            Catch ex As Exception
                MsgBox("Error Please try again later or contact us")
            End Try
            My.Settings.ListBoxSettings = String.Join("", LBHistory.Items.Cast(Of String)()) ' keep the list for the next time
            My.Settings.Save() ' save the settings
            LBHistory.Refresh() ' redraw the listbox
            TBURL.Clear() ' delete from textbox
        End If

    End Sub

    Private Sub LBHistory_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LBHistory.SelectedIndexChanged
        Try
            ' Removing the selected item can fire this with no selection, making ToString throw,
            ' which the empty Catch ignores.
            TBURL.Text = LBHistory.SelectedItem.ToString() 'add the current selected history to the TextBox
        Catch ex As Exception

        End Try

    End Sub

    Private Sub history_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The whole stored setting goes in as one list entry.
        LBHistory.Items.Add(My.Settings.ListBoxSettings) ' load the history 
    End Sub
End Class
