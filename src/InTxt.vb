''' <summary>
''' Numeric entry control around the Znachenie text box that keeps Value in step with its text.
''' Config sets the bounds and starting value, or defolt reads them at load from the Tag in the
''' forms (min/max) and {value}. On entering, the value is saved in PreValue. On leaving, the text
''' is clamped by minimax and normalised to a Decimal, and only a changed value makes Calc hand the
''' Tag text between the last [ and ] to Calculon.
''' </summary>
Public Class InTxt
    Public Value As Decimal
    ''' <summary>
    ''' Holds the value from when the box was last entered, so leaving can tell whether
    ''' recalculation is needed.
    ''' </summary>
    Public PreValue As Decimal
    Dim filt As String = ",-0123456789"
    Dim min As Decimal = -1000000000
    Dim max As Decimal = 1000000000
    Dim dli As Short = 10

    ''' <summary>
    ''' MaxLength is applied here and again on load, so it takes effect whichever runs first.
    ''' </summary>
    Public Sub Config(ByVal sValue As Decimal, Optional ByVal filter As String = ",-0123456789", Optional ByVal minimum As Decimal = -1000000000, Optional ByVal maximum As Decimal = 1000000000, Optional ByVal dlina As Short = 10)
        Value = sValue
        PreValue = sValue
        Znachenie.Text = Value
        filt = filter
        min = minimum
        max = maximum
        dli = dlina
        Znachenie.MaxLength = dli
    End Sub

    Private Sub InTxt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Znachenie.Font = Me.Font
        Znachenie.Width = Me.Width
        Me.Height = Znachenie.Height
        Znachenie.MaxLength = dli
        defolt()
    End Sub

    Protected Friend Sub defolt()
        Dim t As String
        t = Me.Tag
        If t = Nothing Then Exit Sub
        If (t.Contains("(")) And (t.Contains("/")) And (t.Contains(")")) Then
            ' Mid is 1-based while LastIndexOf is 0-based, hence the +2 and -1: for Tag "(0/100)"
            ' ott is "0" and doo is "100", which convert implicitly to Decimal.
            Dim ott As String = Mid(t, t.LastIndexOf("(") + 2, t.LastIndexOf("/") - t.LastIndexOf("(") - 1)
            Dim doo As String = Mid(t, t.LastIndexOf("/") + 2, t.LastIndexOf(")") - t.LastIndexOf("/") - 1)
            min = ott
            max = doo
        End If
        If (t.Contains("{")) And (t.Contains("}")) Then
            ' A Tag such as "{5}" sets Value, PreValue and the text to 5.
            Dim ravno As String = Mid(t, t.LastIndexOf("{") + 2, t.LastIndexOf("}") - t.LastIndexOf("{") - 1)
            Value = ravno
            PreValue = ravno
            Znachenie.Text = Value
        End If

    End Sub

    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Znachenie.KeyPress 'Input Filter
        ' Backspace and Enter always pass. An empty filter accepts every key.
        If filt.Contains(e.KeyChar.ToString) Or (e.KeyChar = ControlChars.Back) Or (e.KeyChar = ControlChars.Cr) Or (filt = "") Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If filt.Contains("-") Then
            ' A minus is accepted only once and only at the very start of the text.
            If (e.KeyChar.ToString = "-") And (sender.Text.Contains("-")) Then e.Handled = True
            If (e.KeyChar.ToString = "-") And (sender.SelectionStart <> 0) Then e.Handled = True
        End If
        If filt.Contains(",") Then
            If (e.KeyChar.ToString = ",") And (sender.Text.Contains(",")) Then e.Handled = True
        End If
    End Sub

    Private Sub minimax() 'Проверка введенного значения. Если оно выходит за рамки минимума и максимума, то пробуем принудительно его изменить
        ' Equal bounds, including both being zero, turn clamping off entirely.
        If min = max Then Exit Sub
        Try
            Try
                If CDec(Znachenie.Text) < min Then Znachenie.Text = min
            Catch
                ' If the text is not a plain Decimal, Val reads its leading number, so "12abc" is
                ' compared as 12.
                If CDec(Val(Znachenie.Text)) < min Then Znachenie.Text = min
            End Try
            Try
                If CDec(Znachenie.Text) > max Then Znachenie.Text = max
            Catch
                If CDec(Val(Znachenie.Text)) > max Then Znachenie.Text = max
            End Try
        Catch
            ' Reached only when even the Val fallback fails; the control resets to zero.
            Value = 0
            PreValue = 0
            Znachenie.Text = "0"
        End Try
    End Sub

    Private Sub Znachenie_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Znachenie.Enter, Znachenie.MouseEnter
        ' With no active form only the cursor changes and no value is captured.
        If Form.ActiveForm Is Nothing Then
            Znachenie.Cursor = Cursors.Hand
        Else
            Znachenie.Cursor = Cursors.IBeam
            Znachenie.BackColor = Color.Honeydew
            Znachenie.Focus()
            Try
                Value = sender.text
                PreValue = Value
            Catch ex As Exception
                Value = 0
                PreValue = 0
                sender.text = "0"
            End Try
        End If
    End Sub

    Private Sub Znachenie_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Znachenie.Leave, Znachenie.MouseLeave
        Znachenie.BackColor = Color.White
        Znachenie.Enabled = False
        Znachenie.Enabled = True
        minimax()
        Try
            sender.text = CDec(sender.text)
        Catch
            Try
                sender.text = CDec(Val(sender.text))
            Catch
                sender.text = "0"
            End Try
        End Try
        Value = sender.text
        ' Recalculation runs only when the number differs from the one saved on entry, for example
        ' entering at 5 and leaving at 7.
        If PreValue <> Value Then Calc()
    End Sub

    Friend Sub Calc() 'Пересчет зависимых полей
        Dim t As String
        t = Me.Tag
        If t = Nothing Then Exit Sub
        If (t.Contains("[")) And (t.Contains("]")) Then
            t = Mid(t, t.LastIndexOf("[") + 2, t.LastIndexOf("]") - t.LastIndexOf("[") - 1)
            Global.Fenvinix.Calc.Calculon(t)
        End If

    End Sub

    Private Sub Znachenie_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Znachenie.TextChanged
        Try
            ' If neither conversion succeeds, Value keeps its previous number.
            Value = sender.text
        Catch
            Try
                Value = Val(sender.text)
            Catch
            End Try
        End Try

    End Sub

End Class
