''' <summary>
''' Displays a number in the Znachenie text box, sized to the control with a 6-pixel margin, and
''' keeps value in step with the text. Each text change converts the text to Decimal, replacing text
''' that fails to convert with "0", and then calls Calc. Calc passes the Tag text between the last [
''' and ] to Calculon, so every result written here is passed on. Entering only sets the cursor and
''' focus, and leaving toggles Enabled off and on.
''' </summary>
Public Class OutTxt
    Public value As Decimal

    Private Sub OutTxt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Znachenie.Font = Me.Font
        Znachenie.Width = Me.Width - 6
        Me.Height = Znachenie.Height + 6
    End Sub

    Private Sub Znachenie_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Znachenie.Enter, Znachenie.MouseEnter
        If Form.ActiveForm Is Nothing Then
            Znachenie.Cursor = Cursors.Hand
        Else
            Znachenie.Cursor = Cursors.Arrow
            Znachenie.Focus()
        End If
    End Sub

    Private Sub Znachenie_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Znachenie.Leave, Znachenie.MouseLeave
        Znachenie.Enabled = False
        Znachenie.Enabled = True
    End Sub

    Private Sub Znachenie_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Znachenie.TextChanged
        Try
            value = sender.text
        Catch ex As Exception
            sender.text = "0"
            value = sender.text
        End Try
        Calc()
    End Sub

    Private Sub Calc() 'Пересчет зависимых полей
        Dim t As String
        t = Me.Tag
        If t = Nothing Then Exit Sub
        If (t.Contains("[")) And (t.Contains("]")) Then
            t = Mid(t, t.LastIndexOf("[") + 2, t.LastIndexOf("]") - t.LastIndexOf("[") - 1)
            Global.Fenvinix.Calc.Calculon(t)
        End If

    End Sub

End Class
