''' <summary>
''' Checks the two button classes: each SineBut on the shared main form shows only its own section
''' panel and keeps the licence panel hidden, and a SmallBut closes the form it sits on.
''' </summary>
<Collection("App")>
Public Class SectionTests
    Private ReadOnly app As AppFixture

    Public Sub New(ByVal app As AppFixture)
        Me.app = app
    End Sub

    <Fact>
    Public Sub Each_section_button_shows_its_panel_and_hides_the_others()
        app.Ui(Sub()
                   Dim f As FenviNix = app.Form
                   Dim panels() As Control = {f.Novosti, f.Parame, f.Otoplen, f.Teploizol, f.Vodoprovod, f.Gazosnabjenie, f.Spravka}
                   Dim buttons() As SineBut = {f.W_Button1, f.W_Button2, f.W_Button3, f.W_Button4, f.W_Button5, f.W_Button6, f.W_Button7}
                   For i As Integer = 0 To 6
                       buttons(i).PerformClick()
                       For j As Integer = 0 To 6
                           Assert.Equal(i = j, panels(j).Visible)
                       Next
                       Assert.False(f.Licenze.Visible)
                       ' Obshie must be visible for the second to sixth buttons only.
                       Assert.Equal(i >= 1 And i <= 5, f.Obshie.Visible)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub The_exit_button_closes_its_form()
        app.Ui(Sub()
                   ' The test uses a window of its own, because closing the main form would end
                   ' the program that the other tests share.
                   Dim window As New Form
                   Dim exitButton As New SmallBut
                   window.Controls.Add(exitButton)
                   window.Show()
                   exitButton.PerformClick()
                   ' A form shown without a modal loop is disposed when it closes, so IsDisposed
                   ' shows that the click closed it.
                   Assert.True(window.IsDisposed)
               End Sub)
    End Sub

End Class
