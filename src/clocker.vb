''' <summary>
''' Busy indicator: while it runs, a lit dot walks round a ring of eight.
''' </summary>
Public Class clocker
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Each tick moves the lit dot one place, so a full turn of the eight dots takes 8 × 120 = 960
    ''' ms.
    ''' </summary>
    Private WithEvents Tik As New Timer With {.Interval = 120}
    Private shag As Integer = 0

    Public Sub starting()
        Tik.Start()
    End Sub

    Public Sub stoping()
        Tik.Stop()
    End Sub

    Private Sub Tik_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tik.Tick
        shag = (shag + 1) Mod 8
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        ' Half the shorter side less 4 keeps each 6-pixel dot inside the control: a 40×30 control
        ' gives r = 11, so a dot reaches at most 14 of the 15 pixels.
        Dim r As Single = Math.Min(Width, Height) / 2.0F - 4
        For i As Integer = 0 To 7
            ' The dots sit 45° apart starting at the right; y grows downward on screen, so the lit
            ' dot walks clockwise.
            Dim a As Double = i * Math.PI / 4
            Dim x As Single = CSng(Width / 2 + r * Math.Cos(a)) - 3
            Dim y As Single = CSng(Height / 2 + r * Math.Sin(a)) - 3
            e.Graphics.FillEllipse(If(i = shag, Brushes.Red, Brushes.LightGray), x, y, 6, 6)
        Next
    End Sub

End Class
