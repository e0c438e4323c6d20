''' <summary>
''' Section button. A click shows the panel whose Tag is "W_" &amp; this button's Tag and hides the
''' other section panels and the licence panel (every control of the form whose Tag starts "W_").
''' </summary>
Public Class SineBut
    Inherits System.Windows.Forms.Button

    Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
        MyBase.OnClick(e)
        Dim w As String = "W_" & Me.Tag
        For Each c As Control In Parent.Controls
            If CStr(c.Tag) Like "W_*" Then c.Visible = (CStr(c.Tag) = w)
        Next
    End Sub

End Class
