''' <summary>
''' Exit button of the borderless main window: a click closes the form and with it the program.
''' </summary>
Public Class SmallBut
    Inherits System.Windows.Forms.Button

    Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
        MyBase.OnClick(e)
        FindForm.Close()
    End Sub

End Class
