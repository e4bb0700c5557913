Imports System.IO

' Runs with the stand-ins of stubs/services: the SMTP server writes to $stubs_run/mailbox and
' http_proxy leads to the check-IP service.
<TestFixture>
Public Class SuggestTests
    Private suggest As suggest
    ''' <summary>
    ''' Mails treats each file in this folder as one delivered message; a folder that does not exist
    ''' counts as none.
    ''' </summary>
    Private ReadOnly mailbox As String = Path.Combine(Environment.GetEnvironmentVariable("stubs_run"), "mailbox", "new")

    <SetUp>
    Public Sub Fill()
        ' Reset in every SetUp because the no-server test points this setting at a host with no
        ' listener, and the change would otherwise carry over to later tests.
        AppMy.Settings.SmtpHost = "localhost"
        suggest = AppMy.Forms.suggest
        suggest.Show()
        Application.DoEvents()
        suggest.TBName.Text = "Ada"
        suggest.TBEmail.Text = "ada@home.example"
        ' Index 2 is the subject that the mail must carry as "Subject: Question".
        suggest.TBSubject.SelectedIndex = 2
        suggest.TBMessage.Text = "More colours, please."
    End Sub

    <TearDown>
    Public Sub CloseForm()
        suggest.Close()
    End Sub

    Private Function Mails() As String()
        Return If(Directory.Exists(mailbox), Directory.GetFiles(mailbox), New String() {})
    End Function

    <Test>
    Public Sub SendMailsTheFeedback()
        Dim before = Mails()
        ' A successful send opens no message box, so CloseMessageBox returns Nothing.
        Assert.IsNull(CloseMessageBox(AddressOf suggest.ButtSend.PerformClick))

        ' Comparing against the earlier listing leaves out messages from earlier tests or runs, so
        ' exactly one new file must appear.
        Dim sent = Mails().Except(before).ToArray()
        Assert.AreEqual(1, sent.Length)
        Dim mail = File.ReadAllText(sent(0))
        StringAssert.Contains("To: feedback@mail.example", mail)
        StringAssert.Contains("Subject: Question", mail)
        StringAssert.Contains("Customers Email: ada@home.example", mail)
        StringAssert.Contains("Customers Name: Ada", mail)
        ' The hardware ID depends on the machine, so the test only requires some non-space text
        ' after the label.
        StringAssert.IsMatch("Customers HWID Address: \S", mail)
        StringAssert.Contains("Customers Ex IP Address: 127.0.0.1", mail)
        StringAssert.Contains("Customers Message: More colours, please.", mail)
        Assert.IsTrue(suggest.LabelSent.Visible)
        ' After a success the Send button is disabled and the sent label shows; the failure test
        ' below expects the opposite.
        Assert.IsFalse(suggest.ButtSend.Enabled)
    End Sub

    <Test>
    Public Sub SendWithBlankNameAsksForItAndSendsNothing()
        suggest.TBName.Text = ""
        Dim before = Mails()
        StringAssert.StartsWith("Please enter the following", CloseMessageBox(AddressOf suggest.ButtSend.PerformClick))
        ' The set of mailbox files must be unchanged, since the blank name stops the send before
        ' any mail goes out.
        CollectionAssert.AreEquivalent(before, Mails())
    End Sub

    <Test>
    Public Sub SendWithNoServerShowsTheErrorAndAllowsRetry()
        ' No server listens on this host, so the send fails.
        AppMy.Settings.SmtpHost = "127.0.0.2" ' nothing listens there
        StringAssert.StartsWith("There was a error", CloseMessageBox(AddressOf suggest.ButtSend.PerformClick))
        ' After a failure both buttons stay enabled, so the user can try again.
        Assert.IsTrue(suggest.ButtSend.Enabled)
        Assert.IsTrue(suggest.ButtonX1.Enabled)
        Assert.IsFalse(suggest.LabelSent.Visible)
    End Sub
End Class
