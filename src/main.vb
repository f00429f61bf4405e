' Partial main form: the constructor builds the designer controls, and disposal frees the
' designer's component container before the base form cleans up.
Imports System.ComponentModel

Partial Public Class main
    Inherits System.Windows.Forms.Form

    Public StrFind As String = ""
    Dim strReplace As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container may be Nothing, and it is freed only on an explicit Dispose call, not
        ' during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
