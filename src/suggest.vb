' A feedback form that checks the name, email and subject fields, then mails the user's subject
' and message, along with the processor ID, local address and external IP, to a fixed mailbox. It
' sends over SMTP with SSL, taking the host and password from application settings. The local
' address is resolved once when the form is built, while the external IP is fetched on each send.
' Buttons are disabled while sending and restored on failure, and closing the form shows Home.
Imports System.Net
Imports System.Net.Mail
Imports DevComponents.DotNetBar

Public Class suggest
    Dim Host As String = System.Net.Dns.GetHostName()
    ''' <summary>
    ''' Taken from the first entry of the host's DNS address list, so which address appears depends
    ''' on the resolver's order.
    ''' </summary>
    Dim IP As String = System.Net.Dns.GetHostByName(Host).AddressList(0).ToString()
    ''' <summary>
    ''' One message object is reused across sends, so its recipient list is cleared before each
    ''' send.
    ''' </summary>
    Dim Mail As New MailMessage
    Public Sub New()
        InitializeComponent()

    End Sub
    Private Sub suggest_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Takes the first dotted-quad match from the downloaded page. Any failure, including a page
    ''' with no match, returns vbNullString, which then reads as empty text in the mail body.
    ''' </summary>
    Private Function GetExternalIp() As String
        Try
            Dim webclient As New WebClient()
            Dim myIP As String = webclient.DownloadString("http://checkip.dyndns.org/")
            Dim ipRegex As New System.Text.RegularExpressions.Regex("\d{1,3}\.\d{1,3}\.\d{1,3}\.\d{1,3}")
            myIP = ipRegex.Matches(myIP)(0).ToString()
            Return myIP
        Catch
            Return vbNullString
        End Try
    End Function

    Private Sub ButtSend_Click(sender As Object, e As EventArgs) Handles ButtSend.Click
        Timeremail.Start()
        ' In VB, comparing a string with Nothing also matches an empty string, so blank fields
        ' take this branch.
        If TBName.Text = Nothing Or TBEmail.Text = Nothing Or TBSubject.Text = Nothing Then
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.Show("Please enter the following, " & vbCrLf & vbCrLf & "1. Your Name - This is needed as if your idea gets used we will add it to the software." & vbCrLf & vbCrLf & "2. Your Email - This is needed so that we can contact you." & vbCrLf & vbCrLf & "3. Subject" & vbCrLf & vbCrLf & "4. Your Message")
        Else
            Labelpleasewait.Visible = True
            ButtSend.Enabled = False
            ButtonX1.Enabled = False
            Try
                Dim serialnumber As String = String.Empty
                Dim mc As New System.Management.ManagementClass("win32_processor")
                Dim moc As System.Management.ManagementObjectCollection = mc.GetInstances()
                ' Only the first processor instance is read, and ?. leaves the ID as Nothing if
                ' the property has no value.
                For Each mo As System.Management.ManagementObject In moc
                    If serialnumber = "" Then
                        serialnumber = mo.Properties("processorID").Value?.ToString()
                        Exit For
                    End If
                Next

                Mail.Subject = TBSubject.Text
                Mail.To.Clear()
                Mail.To.Add("feedback@mail.example")
                Mail.From = New MailAddress("feedback@mail.example")
                Mail.Body = " Customers Email: " & TBEmail.Text & vbCrLf & " Customers Name: " & TBName.Text & vbCrLf & " Customers HWID Address: " & serialnumber & vbCrLf & " Customers IP Address: " & IP & vbCrLf & " Customers Ex IP Address: " & GetExternalIp() & vbCrLf & " Customers Message: " & TBMessage.Text
                Dim smtp As SmtpClient
                smtp = New System.Net.Mail.SmtpClient(My.Settings.SmtpHost)
                smtp.EnableSsl = True
                smtp.Credentials = New System.Net.NetworkCredential("feedback@mail.example", My.Settings.SmtpPassword)
                smtp.Port = "25"
                smtp.Send(Mail)
                smtp.Dispose()
                ' After a successful send, Send stays disabled to block a second send, and only
                ' the close button comes back.
                ButtonX1.Enabled = True
                LabelSent.Visible = True
                Labelpleasewait.Visible = False
            Catch ex As Exception
                MsgBox("There was a error, Please try again or if the issue persists contact Us.", MsgBoxStyle.Exclamation, "")
                ButtSend.Enabled = True
                ButtonX1.Enabled = True
                Labelpleasewait.Visible = False
            End Try

        End If
    End Sub


    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Me.Close()
        Home.Show()

    End Sub

End Class
