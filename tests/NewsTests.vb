''' <summary>
''' Checks the two page views against the local server. The help section loads its page, and an
''' address that can't be downloaded leaves the fail text up. The news page loads, the start-time
''' update offer was refused, and a repeated Upgrade saves the installer. Both tests poll until
''' done, because downloads and dialogs finish on later messages of the program's thread.
''' </summary>
<Collection("App")>
Public Class NewsTests
    Private ReadOnly app As AppFixture

    Public Sub New(ByVal app As AppFixture)
        Me.app = app
    End Sub

    ''' <summary>
    ''' webpag shows the browser and hides the label only after the download succeeds.
    ''' </summary>
    Private Function Shown(ByVal page As webpag) As Boolean
        Return page.Brauzer.Visible And Not page.Soobsh.Visible
    End Function

    <Fact>
    Public Sub The_help_page_loads_and_an_address_that_cant_be_loaded_shows_the_fail_text()
        app.Ui(Sub() app.Form.W_Button7.PerformClick())
        Assert.True(app.Wait(Function() Shown(app.Form.Spravka)))
        ' A failed download makes Zagruzheno put up the fail text and leave the browser hidden.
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
        ' Asked again and told yes, it saves the installer where the user names it; both files
        ' come over TLS.
        Dim saved As String = IO.Path.Combine(IO.Path.GetTempPath(), "fenvinix-setup.exe")
        IO.File.Delete(saved)
        ' BeginInvoke is used because Upgrade shows modal dialogs that hold the program's thread.
        ' The test thread must stay free to answer them. Reflection is needed because Upgrade is
        ' not public.
        app.Form.BeginInvoke(Sub() GetType(FenviNix).GetMethod("Upgrade", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app.Form, Nothing))
        Dim done As Boolean = False
        Dim until As Date = Now.AddSeconds(30)
        Do Until done Or Now > until
            Thread.Sleep(200)
            app.Answer(Sub(f)
                           If f.Text = "Сохранить установочный файл" Then
                               ' The file dialog nests its boxes in containers, so every
                               ' descendant is searched.
                               Dim boxes As List(Of Control) = Inside(f)
                               boxes.OfType(Of ComboBox).First(Function(c) c.Text = "smecalc_setup.exe").Text = saved
                               boxes.OfType(Of Button).First(Function(c) c.Text = "Save").PerformClick()
                           Else
                               ' Every other box is answered Yes. The completion box ends the
                               ' loop.
                               done = f.Text = "Загрузка обновления завершена"
                               f.DialogResult = DialogResult.Yes
                           End If
                       End Sub)
        Loop
        Assert.True(done And IO.File.Exists(saved))
        ' Served is filled from the server's output thread, so it is read under the same lock.
        SyncLock app.Served
            Assert.Contains("https files.example/smecalc/version.txt", app.Served)
            Assert.Contains("https files.example/smecalc/smecalc_setup.exe", app.Served)
        End SyncLock
    End Sub

    Private Shared Function Inside(ByVal parent As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each c As Control In parent.Controls
            all.Add(c)
            all.AddRange(Inside(c))
        Next
        Return all
    End Function

End Class
