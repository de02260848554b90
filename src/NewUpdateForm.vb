' Offers an update when the version text already in Needs_To_Update_Label is at least the running
' version with its build raised by 4; in that case it sets MustUpdateESU to "True" and hides
' Form1. The download button opens one of two pages in Explorer and ends the application. The
' close controls end the application when MustUpdateESU is "True" and otherwise close only this
' form. Dragging the form or Panel1 moves the window through the shared startPoint.
Imports System.IO.Path
Imports System.Net.WebRequestMethods
Imports System.Security.Cryptography
Imports System.Management
Imports System.Runtime.InteropServices
Imports System.Security.Principal

Public Class NewUpdateForm
    Private Sub NewUpdateForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NewUpdateFormShown = True
        Dim versionBeforeUpdate As Version
        versionBeforeUpdate = New Version(My.Application.Info.Version.Major,
                                    My.Application.Info.Version.Minor,
                                    My.Application.Info.Version.Build + 4,
                                    My.Application.Info.Version.Revision)
        ' Compared as Version values, part by part, so a build of 10 comes after a build of 4; a
        ' label that holds no version requires nothing. When it passes, the main form is hidden, so
        ' this dialog is the only way out.
        Dim latestVersion As Version = Nothing
        If Version.TryParse(Needs_To_Update_Label.Text, latestVersion) AndAlso latestVersion >= versionBeforeUpdate Then
            MustUpdateESU = "True"
            Update_Required_Label.Visible = True
            Form1.Hide()
        End If
        Panel1.BackColor = Color.FromArgb(235, 240, 250)
    End Sub

    Private Sub Download_Update_Button_Click(sender As Object, e As EventArgs) Handles Download_Update_Button.Click
        If GlobalActivatePro = True Then
            ' In both branches, End stops the whole application right after Explorer is asked to
            ' open the page.
            Process.Start("explorer.exe", "https://vendor.example/downloads/easy-system-utility-setup/")
            End
        Else
            Process.Start("explorer.exe", "https://vendor.example/downloads/easy-system-utility/")
            End
        End If
    End Sub

    Private Sub Close_Form_Button_Click(sender As Object, e As EventArgs) Handles Close_Form_Button.Click
        ' The flag is compared as text, so only the exact string "True" forces the exit.
        If MustUpdateESU = "True" Then
            MsgBox("You have not updated in a while you need to update to the latest version to carry on using Easy System Utility.")
            End
        End If
        Me.Close()
    End Sub

    Private Sub Close_Form_Label_Click(sender As Object, e As EventArgs) Handles Close_Form_Label.Click
        If MustUpdateESU = "True" Then
            MsgBox("You have not updated in a while you need to update to the latest version to carry on using Easy System Utility.")
            End
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' Holds the mouse-down point in the client coordinates of the control that was pressed.
    ''' </summary>
    Dim startPoint As Point

    Private Sub NewUpdateForm_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        startPoint = e.Location
    End Sub

    Private Sub NewUpdateForm_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = MouseButtons.Left Then
            ' Pressing at (10,5) and moving to (30,8) shifts the window by (20,3).
            Me.Location = New Point(Me.Left + e.X - startPoint.X, Me.Top + e.Y - startPoint.Y)
        End If
    End Sub

    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        startPoint = e.Location
    End Sub

    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        If e.Button = MouseButtons.Left Then
            ' Both e and startPoint are in Panel1's coordinates here, so their difference matches
            ' how far the cursor moved.
            Me.Location = New Point(Me.Left + e.X - startPoint.X, Me.Top + e.Y - startPoint.Y)
        End If
    End Sub

    End Class
