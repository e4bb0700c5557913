''' <summary>
''' Clicks each of Home's buttons on the default instances in AppMy.Forms and checks which forms end
''' up visible: About and Suggest take Home's place, while History opens beside it.
''' </summary>
<TestFixture>
Public Class HomeTests
    <SetUp>
    Public Sub ShowHome()
        AppMy.Forms.Home.Show()
        Application.DoEvents()
    End Sub

    <TearDown>
    Public Sub CloseForms()
        ' OpenForms is copied into a list first because closing a form removes it from that
        ' collection during the loop.
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
            f.Close()
        Next
    End Sub

    <Test>
    Public Sub AboutShowsVersionAndCloseBringsHomeBack()
        AppMy.Forms.Home.ButtAbout.PerformClick()
        Dim about = AppMy.Forms.about
        Assert.IsTrue(about.Visible)
        Assert.IsFalse(AppMy.Forms.Home.Visible)
        Assert.AreEqual(GetType(Home).Assembly.GetName().Version.ToString(), about.LabelVersion.Text)

        ' This click closes and disposes about, and Home must come back.
        about.ButtonX1.PerformClick()
        Assert.IsTrue(about.IsDisposed)
        Assert.IsTrue(AppMy.Forms.Home.Visible)
    End Sub

    <Test>
    Public Sub SuggestOpensFromHomeInItsPlace()
        AppMy.Forms.Home.ButtSuggest.PerformClick()
        Assert.IsTrue(AppMy.Forms.suggest.Visible)
        ' The subject list must hold five entries once the form shows.
        Assert.AreEqual(5, AppMy.Forms.suggest.TBSubject.Items.Count)
        Assert.IsFalse(AppMy.Forms.Home.Visible)
    End Sub

    <Test>
    Public Sub HistoryOpensBesideHome()
        AppMy.Forms.Home.ButtHistory.PerformClick()
        Assert.IsTrue(AppMy.Forms.history.Visible)
        Assert.IsTrue(AppMy.Forms.Home.Visible)
    End Sub
End Class
