' Declares the controls of a Windows Forms window as class fields (labels, text boxes, a combo
' box, radio buttons, link labels, a panel, a tab control, three tab pages and several custom
' control types), plus a component container and three plain fields. Every control field is
' WithEvents, so any method in the class that names one in a Handles clause is wired to that
' control's events, and the wiring follows whatever instance the field currently holds. The
' DesignerGenerated attribute marks the class as maintained by the Windows Forms designer.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FenviNix
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Typed as IContainer, the interface for a container that holds components; the field stays
    ''' Nothing until something assigns it, so code that disposes through it has to allow for
    ''' Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InTxt and OutTxt are custom control types; renaming a field such as DopTepNagr or InTxt24
    ''' also means renaming every Handles clause and reference that uses it, or the event wiring and
    ''' compilation break.
    ''' </summary>
    Friend WithEvents DopTepNagr As InTxt
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents OutTxt41 As OutTxt
    Friend WithEvents OutTxt40 As OutTxt
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents KolKotlov As InTxt
    Friend WithEvents MoshKotla As InTxt
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents ComboKodnovr As System.Windows.Forms.ComboBox
    Friend WithEvents InTxt24 As InTxt
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents InTxt25 As InTxt
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents OutTxt42 As OutTxt
    Friend WithEvents OutTxt43 As OutTxt
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents TrubaGasName As System.Windows.Forms.TextBox
    Friend WithEvents InTxt27 As InTxt
    Friend WithEvents InTxt26 As InTxt
    Friend WithEvents OutTxt46 As OutTxt
    Friend WithEvents OutTxt45 As OutTxt
    Friend WithEvents OutTxt44 As OutTxt
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents RadioISXmosh As System.Windows.Forms.RadioButton
    Friend WithEvents RadioISXnagr As System.Windows.Forms.RadioButton
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents W_Button1 As SineBut
    Friend WithEvents W_Button2 As SineBut
    Friend WithEvents W_Button3 As SineBut
    Friend WithEvents W_Button4 As SineBut
    Friend WithEvents W_Button5 As SineBut
    Friend WithEvents W_Button6 As SineBut
    Friend WithEvents W_Button7 As SineBut
    Friend WithEvents Mowe As System.Windows.Forms.Label
    Friend WithEvents W_SmallBut1 As SmallBut
    Friend WithEvents Spravka As webpag
    Friend WithEvents Novosti As webpag
    Friend WithEvents Licenze As System.Windows.Forms.Panel
    ''' <summary>
    ''' Declaring TabLS and TabPage1 to TabPage3 as fields does not put the pages inside the tab
    ''' control; that happens only when they are added to its TabPages collection.
    ''' </summary>
    Friend WithEvents TabLS As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Clocker1 As clocker
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents TextLS As System.Windows.Forms.TextBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents LicLabFree As System.Windows.Forms.Label

    ''' <summary>
    ''' Protected, so derived forms can read and set it too; like any String field it is Nothing
    ''' until assigned.
    ''' </summary>
    Protected kd As String ' код разработчика
    ''' <summary>
    ''' Both fields are Short, so each holds only -32768 to 32767; with VB's default overflow
    ''' checking, assigning a larger value raises an OverflowException.
    ''' </summary>
    Private t_x, t_y As Short

#End Region

End Class
