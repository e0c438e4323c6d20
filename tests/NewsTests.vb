<Collection("App")>
Public Class NewsTests
    Private ReadOnly app As AppFixture

    Public Sub New(ByVal app As AppFixture)
        Me.app = app
    End Sub

    Private Function Shown(ByVal page As webpag) As Boolean
        Return page.Brauzer.Visible And Not page.Soobsh.Visible
    End Function

    <Fact>
    Public Sub The_help_page_loads_and_an_address_that_cant_be_loaded_shows_the_fail_text()
        app.Ui(Sub() app.Form.W_Button7.PerformClick())
        Assert.True(app.Wait(Function() Shown(app.Form.Spravka)))
        app.Ui(Sub() app.Form.Spravka.STARTFILE(app.Form.mewebpath & "/MHT/none.mht", "wait", "fail"))
        Assert.True(app.Wait(Function() app.Form.Spravka.Soobsh.Text = "fail" And Not app.Form.Spravka.Brauzer.Visible))
    End Sub

    <Fact>
    Public Sub The_news_page_and_the_newer_version_come_from_the_server()
        app.Ui(Sub() app.Form.W_Button1.PerformClick())
        Assert.True(app.Wait(Function() Shown(app.Form.Novosti)))
        ' The update check at start offered version 3, and was told no.
        Assert.Contains("Обнаружено обновление программы № 3", app.Dialogs(0))
        Assert.Contains("отменена", app.Dialogs(1))
    End Sub

End Class
