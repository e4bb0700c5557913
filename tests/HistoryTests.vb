Imports System.IO

' Runs with the FTP stand-in of stubs/services, serving $stubs_run/ftp.
<TestFixture>
Public Class HistoryTests
    ''' <summary>
    ''' Set anew in each SetUp to the form's default instance from AppMy.Forms, so every test works
    ''' on the same form object the program would show.
    ''' </summary>
    Private history As history
    Private ReadOnly image As String = Path.Combine(Environment.GetEnvironmentVariable("stubs_run"), "ftp", "upload", "test.png")

    <SetUp>
    Public Sub Open()
        ' Recreated before every test because the delete test removes this file; only the file's
        ' existence is checked, never its content.
        File.WriteAllText(image, "image")
        AppMy.Settings.FtpUploadUrl = "ftp://127.0.0.1:2121/upload/"
        ' Set before Show because this setting is what the form lists when it opens, so the list
        ' starts with exactly test.png.
        AppMy.Settings.ListBoxSettings = "test.png"
        history = AppMy.Forms.history
        history.Show()
        ' Pumps pending window messages so the newly shown form has finished opening before the
        ' test reads its list.
        Application.DoEvents()
    End Sub

    <TearDown>
    Public Sub CloseForm()
        history.Close()
    End Sub

    <Test>
    Public Sub DeleteRemovesThePickedImageFromListAndServer()
        CollectionAssert.AreEqual({"test.png"}, history.LBHistory.Items)
        history.LBHistory.SelectedIndex = 0
        Assert.AreEqual("test.png", history.TBURL.Text)

        ' CloseMessageBox clicks Delete, closes the message box the click opens and returns that
        ' box's text; Nothing would mean no box appeared.
        Assert.AreEqual("Your Image was deleted", CloseMessageBox(AddressOf history.ButtDelete.PerformClick))
        Assert.AreEqual(0, history.LBHistory.Items.Count)
        Assert.IsFalse(File.Exists(image))
        Assert.AreEqual("", AppMy.Settings.ListBoxSettings) ' what history lists when it opens again
    End Sub

    <Test>
    Public Sub DeleteWithNothingPickedAsksForAnImage()
        ' No SelectedIndex is set in this test, so the click refuses before reaching the server,
        ' and the file stays.
        Assert.AreEqual("Select A image to remove from the server", CloseMessageBox(AddressOf history.ButtDelete.PerformClick))
        Assert.IsTrue(File.Exists(image))
    End Sub

    <Test>
    Public Sub DeleteWithNoServerShowsTheError()
        ' Only the port changes, so the failure comes from the connection, not from the path.
        AppMy.Settings.FtpUploadUrl = "ftp://127.0.0.1:2/upload/" ' nothing listens there
        history.LBHistory.SelectedIndex = 0
        StringAssert.StartsWith("Error Please try again", CloseMessageBox(AddressOf history.ButtDelete.PerformClick))
        Assert.IsTrue(File.Exists(image))
    End Sub
End Class
