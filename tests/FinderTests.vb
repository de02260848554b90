Public Class FinderTests

    <Fact>
    Public Sub Scanning_C_Lists_Its_Largest_Files_And_Folders()
        Run(Sub()
                Dim mainForm = Main_Form()
                Dim video = Path.Combine("C:", "Users", "demo", "Videos", "film.mkv")
                Directory.CreateDirectory(Path.GetDirectoryName(video))
                Using sparse = File.Create(video)
                    sparse.SetLength(150L * 1024 * 1024)
                End Using
                Raise(mainForm.Main_TabControl_Finder_Label, "Click")
                mainForm.Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox.SelectedItem = "Scan: C:\"
                Raise(mainForm.Finder_Tab_Large_Files_Scan_Button, "Click")
                Assert.Equal({"film.mkv - 150.00 MB"}, mainForm.Finder_Tab_Large_Files_ListBox.Items.Cast(Of String).Select(Function(item) Path.GetFileName(item)))

                Raise(mainForm.Finder_Tab_Large_Folders_Menu_Label, "Click")
                mainForm.Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox.SelectedItem = "Scan: C:\"
                Raise(mainForm.Finder_Tab_Large_Folders_Scan_Button, "Click")
                Assert.Equal({"Videos - 150.00 MB"}, mainForm.Finder_Tab_Large_Folders_ListBox.Items.Cast(Of String).Select(Function(item) Path.GetFileName(item)))
                File.Delete(video)
            End Sub)
    End Sub

End Class
