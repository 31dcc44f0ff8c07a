' Form exposing five public fields, which keep their defaults (Nothing or zero) until assigned.
Partial Public Class Form1

    Public riso As String
    Public vedi As Integer
    Public pianta As String
    Public foto As String
    Public dir As String

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
