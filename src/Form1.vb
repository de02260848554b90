' A Windows Forms window that runs InitializeComponent when constructed and can report whether the
' current Windows account holds the built-in Administrator role.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private startPoint As Point

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Productkeys_CSProPlus_Label As Label

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Function ESUUsingAdmin() As Boolean
        Dim authID = System.Security.Principal.WindowsIdentity.GetCurrent()
        Dim wp As New System.Security.Principal.WindowsPrincipal(authID)
        ' This is True only when the process token carries the Administrators role, so a
        ' non-elevated process under User Account Control usually gets False.
        Return wp.IsInRole(System.Security.Principal.WindowsBuiltInRole.Administrator)
    End Function

End Class
