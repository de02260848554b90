''' <summary>
''' Runs the Finder tab's drive, folder and user-profile scans against files created under C: paths
''' and checks the strings its list boxes show. Each test sizes a new file with SetLength, so the
''' reported size follows the file length without writing that much data. It then clicks through the
''' menus, compares the list entries and deletes what it created.
''' </summary>
Public Class FinderTests

    <Fact>
    Public Sub Scanning_C_Lists_Its_Largest_Files_And_Folders()
        Run(Sub()
                Dim mainForm = Main_Form()
                Dim video = Path.Combine("C:", "Users", "demo", "Videos", "film.mkv")
                Directory.CreateDirectory(Path.GetDirectoryName(video))
                Using sparse = File.Create(video)
                    ' 150 × 1024 × 1024 = 157,286,400 bytes, which must show as 150.00 MB, so a
                    ' megabyte here is 1024 × 1024 bytes shown with two decimals.
                    sparse.SetLength(150L * 1024 * 1024)
                End Using
                Raise(mainForm.Main_TabControl_Finder_Label, "Click")
                ' Both scan buttons are first clicked with no drive selected (SelectedIndex -1),
                ' and each must show only the choose-a-drive message.
                For Each scan In {(mainForm.Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox, mainForm.Finder_Tab_Large_Files_Scan_Button),
                                  (mainForm.Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox, mainForm.Finder_Tab_Large_Folders_Scan_Button)}
                    Messages.Clear()
                    scan.Item1.SelectedIndex = -1
                    Raise(scan.Item2, "Click")
                    Assert.Equal({"Choose a drive to scan first."}, Messages)
                Next
                mainForm.Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox.SelectedItem = "Scan: C:\"
                Raise(mainForm.Finder_Tab_Large_Files_Scan_Button, "Click")
                ' Path.GetFileName keeps only the part after the last separator, so the check
                ' ignores where the file was found.
                Assert.Equal({"film.mkv - 150.00 MB"}, mainForm.Finder_Tab_Large_Files_ListBox.Items.Cast(Of String).Select(Function(item) Path.GetFileName(item)))

                Raise(mainForm.Finder_Tab_Large_Folders_Menu_Label, "Click")
                mainForm.Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox.SelectedItem = "Scan: C:\"
                Raise(mainForm.Finder_Tab_Large_Folders_Scan_Button, "Click")
                ' Only Videos is expected in the folder list, carrying the file's full 150.00 MB.
                Assert.Equal({"Videos - 150.00 MB"}, mainForm.Finder_Tab_Large_Folders_ListBox.Items.Cast(Of String).Select(Function(item) Path.GetFileName(item)))
                File.Delete(video)
            End Sub)
    End Sub

    <Fact>
    Public Sub Largest_User_Profile_Lists_Each_Account_With_Its_Profile_Size()
        Run(Sub()
                Dim mainForm = Main_Form()
                Dim profile = Path.Combine("C:", "Users", Environment.UserName)
                Using sparse = File.Create(Path.Combine(Directory.CreateDirectory(Path.Combine(profile, "Documents")).FullName, "disk.img"))
                    ' 1536 × 1024 × 1024 bytes is 1536 / 1024 = 1.5 GB, which must show as 1.50
                    ' GB.
                    sparse.SetLength(1536L * 1024 * 1024)
                End Using
                ' Mono reads C:\Users\name as one name, so a link of that name leads to the folder.
                Diagnostics.Process.Start("ln", "-s " & profile & " ""C:\\Users\\" & Environment.UserName & """").WaitForExit()
                Raise(mainForm.Main_TabControl_Finder_Label, "Click")
                Raise(mainForm.Finder_Tab_Large_User_Profile_Menu_Label, "Click")
                Dim profiles = mainForm.User_Profile_Storage_Space_ListBox.Items.Cast(Of String).Select(Function(item) item.Trim()).ToList()
                Assert.Contains("User: " & Environment.UserName & " - Profile size: 1.50 GB", profiles)
                ' Every other listed account is expected to end with the failed-size text instead
                ' of a size.
                Assert.All(profiles.Where(Function(item) Not item.StartsWith("User: " & Environment.UserName & " ")), Sub(item) Assert.EndsWith(" - Failed to load profile size restart as admin to view size", item))
                Directory.Delete(profile, True)
            End Sub)
    End Sub

End Class
