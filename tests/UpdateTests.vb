''' <summary>
''' Drives the update forms on the shared UI thread by setting the program's module-level fields to
''' force each path. The fields are restored before the assertions run, so a failed assertion cannot
''' leave state that changes later tests.
''' </summary>
Public Class UpdateTests

    <Fact>
    Public Sub A_Version_Four_Builds_Ahead_Makes_The_Update_Required()
        Run(Sub()
                Dim mainForm = Main_Form()
                Dim current = Easy_System_Utility.My.MyProject.Application.Info.Version
                Dim updateForm = Easy_System_Utility.My.MyProject.Forms.NewUpdateForm
                ' The label is given a version ten builds ahead of the running one, and the form
                ' reads it when shown.
                updateForm.Needs_To_Update_Label.Text = $"{current.Major}.{current.Minor}.{current.Build + 10}.{current.Revision}"
                updateForm.Show()
                ' The flag is read before it is reset, so the shared value returns to "False"
                ' whatever the result.
                Dim required = Easy_System_Utility.MustUpdateESU
                Easy_System_Utility.MustUpdateESU = "False"
                updateForm.Close()
                mainForm.Show()
                Assert.Equal("True", required)
            End Sub)
    End Sub

    <Fact>
    Public Sub An_Update_That_Fails_To_Download_Says_So_And_Installs_Nothing()
        Run(Sub()
                Dim mainForm = Main_Form()
                Dim appData = Easy_System_Utility.localappdata
                ' The download is written into a folder that does not exist, so it fails before it goes out.
                Easy_System_Utility.localappdata = Path.Combine(New_Folder(), "missing")
                Easy_System_Utility.GlobalAutoUpdate = "True"
                ' The tick starts the update; UpdatingForm reports failure in its message label,
                ' which Pump_Until polls for up to ten seconds.
                Raise(mainForm.Updates_Timer, "Tick")
                Dim updating = Easy_System_Utility.My.MyProject.Forms.UpdatingForm
                Dim failed = Pump_Until(Function() updating.Update_Message_Label.Text.EndsWith("ERROR CODE: 01"), 10)
                Easy_System_Utility.GlobalAutoUpdate = "False"
                Easy_System_Utility.localappdata = appData
                updating.Close()
                mainForm.Show()
                Assert.True(failed)
                ' No installer command may reach the host log after a failed download.
                Assert.DoesNotContain("msiexec /i", Host_Log())
            End Sub)
    End Sub

End Class
