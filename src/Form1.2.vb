Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Function ESUUsingAdmin() As Boolean
        Dim authID = System.Security.Principal.WindowsIdentity.GetCurrent()
        Dim wp As New System.Security.Principal.WindowsPrincipal(authID)
        ' Under UAC this returns True only when the process runs elevated.
        Return wp.IsInRole(System.Security.Principal.WindowsBuiltInRole.Administrator)
    End Function

End Class
