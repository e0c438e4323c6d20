' Declares a form's startup fields, its constructor and its disposal; the application folder path
' is kept both as-is and with forward slashes.
Imports System.Net

Partial Public Class FenviNix
    Inherits System.Windows.Forms.Form

    'Является обязательной для конструктора форм Windows Forms

    Public ver As Short = 1
    Private wc As New WebClient
    Public mepath As String = My.Application.Info.DirectoryPath.TrimEnd("\"c)
    ''' <summary>
    ''' Relies on mepath being initialized first, since field initializers run in declaration order;
    ''' for example, C:\App becomes C:/App.
    ''' </summary>
    Public mewebpath As String = mepath.Replace("\", "/")
    Protected regstatus2 As Short = 2
    Private nakopit As Short = 0
    Public Start As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is always disposed, even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
