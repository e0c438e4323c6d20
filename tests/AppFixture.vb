''' <summary>
''' Starts the program as its start command does: the stand-in server on this machine, the
''' program's own entry point on a thread of its own, answering "No" to the update offer. The
''' tests then work on the main form through its thread.
''' </summary>
Public Class AppFixture
    Implements IDisposable

    Public Form As FenviNix
    Public ReadOnly Dialogs As New List(Of String)
    ' What the form showed once its Shown setup had run, before any test.
    Public ReadOnly AtStart As New Dictionary(Of String, Object)
    ' What the stand-in server answered, by scheme: "https files.example/smecalc/version.txt".
    Public ReadOnly Served As New List(Of String)
    Private ReadOnly stub As Process

    Public Sub New()
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Dim port As Integer = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        ' Its output is not the runner's, so a stand-in left running can't hold the test log open.
        stub = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(dir, "FilesStub.exe") & """ " & port & " """ & IO.Path.Combine(dir, "files.example.pfx") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        AddHandler stub.OutputDataReceived, Sub(s, e)
                                                SyncLock Served
                                                    Served.Add(e.Data)
                                                End SyncLock
                                            End Sub
        stub.BeginOutputReadLine()
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port & "/")
        Thread.Sleep(1500)
        Dim program As New Thread(Sub() GetType(FenviNix).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))
        program.SetApartmentState(ApartmentState.STA)
        program.IsBackground = True
        program.Start()
        Dim until As Date = Now.AddSeconds(90)
        Do
            Thread.Sleep(200)
            If Form Is Nothing Then
                SyncLock Application.OpenForms
                    Form = Application.OpenForms.OfType(Of FenviNix).FirstOrDefault()
                End SyncLock
            ElseIf Ui(Function() Form.Start) Then
                Exit Do
            Else
                ' A message box: its caption and text, then "No".
                Answer(Sub(f)
                           Dialogs.Add(f.Text & ": " & String.Join(" ", f.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                               Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))))
                           f.DialogResult = DialogResult.No
                       End Sub)
            End If
        Loop Until Now > until
        If Form Is Nothing OrElse Not Ui(Function() Form.Start) Then
            stub.Kill()
            Assert.True(False, "the program did not start")
        End If
        Ui(Sub()
               For Each c As Control In Form.Controls
                   If c.Visible And TypeOf c Is Panel Then AtStart("panel " & c.Name) = True
               Next
               For Each c As Control In {Form.Oblast, Form.Punkt, Form.Text_PUNKT, Form.ComboTIs, Form.ComboNKs, Form.KTNKs, Form.ComboTI, Form.W_Button2, Form.TrubaVodaName}
                   AtStart(c.Name) = c.Text
               Next
               AtStart("Parame A2") = Cell(Form.Parame, "A2")
               AtStart("Otoplen B3") = Cell(Form.Otoplen, "B3")
               AtStart("Teploizol D1") = Cell(Form.Teploizol, "D1")
               AtStart("Gazosnabjenie C2") = Cell(Form.Gazosnabjenie, "C2")
           End Sub)
    End Sub

    Public Function Ui(Of T)(ByVal work As Func(Of T)) As T
        Return Form.Invoke(work)
    End Function

    Public Sub Ui(ByVal work As Action)
        Form.Invoke(work)
    End Sub

    ''' <summary>
    ''' Hands each open dialog not yet answered to reply, on the program's thread, where it closes.
    ''' </summary>
    Public Sub Answer(ByVal reply As Action(Of Form))
        Ui(Sub()
               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                   If f.Visible And f.Modal And f.DialogResult = DialogResult.None Then reply(f)
               Next
           End Sub)
    End Sub

    ''' <summary>Moscow, 18 °C inside, a residential building.</summary>
    Public Sub Moskva()
        Ui(Sub()
               Form.Oblast.SelectedIndex = 37
               Form.Punkt.SelectedIndex = 2
               Form.TipPomesh.SelectedIndex = 0
               Vvod(Form.VnutrTemp, "18")
           End Sub)
    End Sub

    ''' <summary>Types a value into an input box and leaves it, as a user does.</summary>
    Public Shared Sub Vvod(ByVal box As InTxt, ByVal text As String)
        box.PreValue = box.Value
        box.Znachenie.Text = text
        GetType(InTxt).GetMethod("Znachenie_Leave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, New Object() {box.Znachenie, EventArgs.Empty})
    End Sub

    ''' <summary>The number in a cell of a sheet.</summary>
    Public Shared Function Cell(ByVal sheet As Control, ByVal name As String) As Double
        Return Calc.get_Excel(name, sheet.Controls)
    End Function

    ''' <summary>Waits for a condition checked on the program's thread.</summary>
    Public Function Wait(ByVal condition As Func(Of Boolean)) As Boolean
        Dim until As Date = Now.AddSeconds(30)
        Do Until Ui(condition)
            If Now > until Then Return False
            Thread.Sleep(100)
        Loop
        Return True
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui(Sub() Form.Close())
        stub.Kill()
    End Sub

End Class

<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of AppFixture)
End Class
