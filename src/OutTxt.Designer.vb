<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OutTxt
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Znachenie = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Znachenie
        '
        Me.Znachenie.BackColor = System.Drawing.Color.White
        Me.Znachenie.Location = New System.Drawing.Point(3, 3)
        Me.Znachenie.Name = "Znachenie"
        Me.Znachenie.ReadOnly = True
        Me.Znachenie.Size = New System.Drawing.Size(102, 20)
        Me.Znachenie.TabIndex = 1
        '
        'OutTxt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Znachenie)
        Me.Name = "OutTxt"
        Me.Size = New System.Drawing.Size(110, 69)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Znachenie As System.Windows.Forms.TextBox

End Class
