<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InTxt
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
        Me.Znachenie.Location = New System.Drawing.Point(0, 0)
        Me.Znachenie.Name = "Znachenie"
        Me.Znachenie.Size = New System.Drawing.Size(103, 20)
        Me.Znachenie.TabIndex = 0
        '
        'InTxt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Znachenie)
        Me.Name = "InTxt"
        Me.Size = New System.Drawing.Size(174, 182)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Znachenie As System.Windows.Forms.TextBox

End Class
