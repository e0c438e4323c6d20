''' <summary>
''' Page view: shows the wait text while it loads the document at an address (a local path or an
''' http address), then the document in a WebBrowser, or the fail text when it can't be loaded.
''' Whether the page loaded is told by the download itself, not by the browser's events.
''' </summary>
Public Class webpag
    Inherits System.Windows.Forms.UserControl

    Friend Soobsh As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
    Friend Brauzer As New WebBrowser With {.Dock = DockStyle.Fill, .Visible = False}
    Private zagruzka As System.Net.WebClient
    Private adres As String
    Private failText As String

    Public Sub New()
        Controls.Add(Brauzer)
        Controls.Add(Soobsh)
    End Sub

    Public Sub STARTFILE(ByVal address As String, ByVal waitText As String, ByVal failText As String)
        adres = address
        Me.failText = failText
        Brauzer.Visible = False
        Soobsh.Text = waitText
        Soobsh.Visible = True
        zagruzka = New System.Net.WebClient
        AddHandler zagruzka.DownloadDataCompleted, AddressOf Zagruzheno
        Try
            zagruzka.DownloadDataAsync(New Uri(address))
        Catch
            Soobsh.Text = failText
        End Try
    End Sub

    Private Sub Zagruzheno(ByVal sender As Object, ByVal e As System.Net.DownloadDataCompletedEventArgs)
        ' Only the last address asked for is shown.
        If sender IsNot zagruzka Then Exit Sub
        If e.Error IsNot Nothing Then
            Soobsh.Text = failText
        Else
            Soobsh.Visible = False
            Brauzer.Visible = True
            Brauzer.Navigate(adres)
        End If
    End Sub

End Class
