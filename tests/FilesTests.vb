Imports System.Drawing.Imaging

''' <summary>
''' Drives the Folders and Files pages of Form1 through their controls, then checks the result on
''' disk, in the host command log, in the finish labels and in the collected messages.
''' </summary>
Public Class FilesTests

    ''' <summary>Opens a Folders and Files page from the menus, as the user does.</summary>
    Private Shared Function Open_Page(subMenuLabel As Func(Of Easy_System_Utility.Form1, Label)) As Easy_System_Utility.Form1
        Dim mainForm = Main_Form()
        ' The unlocker menu label is clicked before the submenu label the caller picks, so each
        ' page is reached the same way a user reaches it.
        Raise(mainForm.Main_TabControl_Unlocker_Label, "Click")
        Raise(subMenuLabel(mainForm), "Click")
        ' Messages raised while the menus open are dropped, so a test's message assertions see
        ' only what its own clicks produced.
        Messages.Clear()
        Return mainForm
    End Function

    ''' <summary>
    ''' Writes a PNG of dark random noise to imagePath and returns that same path, so callers can
    ''' build and use it in one expression. Seed 7 gives the same pixels on every run. Each channel
    ''' stays below 40. Noise compresses poorly as PNG, which leaves room for the reduce test's
    ''' smaller-JPEG check.
    ''' </summary>
    Private Shared Function Make_Image(imagePath As String, width As Integer, height As Integer) As String
        Using picture As New Bitmap(width, height)
            Dim noise As New Random(7)
            For x = 0 To width - 1
                For y = 0 To height - 1
                    picture.SetPixel(x, y, Color.FromArgb(noise.Next(40), noise.Next(40), noise.Next(40)))
                Next
            Next
            picture.Save(imagePath, ImageFormat.Png)
        End Using
        Return imagePath
    End Function

    <Fact>
    Public Sub Unlocking_A_Folder_Takes_Ownership_And_Grants_Access()
        Run(Sub()
                Dim mainForm = Open_Page(Function(f) f.Unlocker_TabControl_Unlock_Folders_Label)
                Dim folder = New_Folder()
                mainForm.Unlocker_Tab_TextBox.Text = folder
                Raise(mainForm.Unlocker_Tab_Unlock_Button, "Click")
                Assert.True(mainForm.Unlocker_Tab_Finished_Label.Visible)
                ' The folder command takes ownership recursively, with /r and /d y answering
                ' prompts yes. It then grants the current user full control (:F) down the tree
                ' (/t), carrying on past errors (/c).
                Assert_Host_Logged("cmd /c takeown /f " & folder & " /r /d y && icacls " & folder & " /grant " & Environment.UserName & ":F /t /c")
            End Sub)
    End Sub

    <Fact>
    Public Sub Unlocking_Listed_Files_Takes_Each_One()
        Run(Sub()
                Dim mainForm = Open_Page(Function(f) f.Unlocker_TabControl_Unlock_Files_Label)
                Dim lockedFile = Path.Combine(New_Folder(), "locked.dat")
                File.WriteAllText(lockedFile, "x")
                mainForm.Unlocker_Tab_Files_Unlock_Files_ListBox.Items.Add(lockedFile)
                Raise(mainForm.Unlocker_Tab_Bulk_Unlock_Files_Button, "Click")
                Assert.True(mainForm.Unlocker_Tab_Unlock_Files_Bulk_Finished_Label.Visible)
                ' For a single listed file the expected command drops the recursive switches /r,
                ' /d y, /t and /c that the folder command uses.
                Assert_Host_Logged("cmd /c takeown /f " & lockedFile & " && icacls " & lockedFile & " /grant " & Environment.UserName & ":F")
            End Sub)
    End Sub

    <Fact>
    Public Sub A_Missing_Path_Or_An_Empty_List_Is_Reported_And_Changes_Nothing()
        Run(Sub()
                Dim mainForm = Open_Page(Function(f) f.Unlocker_TabControl_LargeFolders_Label)
                Dim kept = New_Folder()
                Dim missing = Path.Combine(kept, "gone")
                ' One existing and one missing folder go into the list. The bulk delete is
                ' expected to stop with a message naming only the missing path. It must leave the
                ' existing folder on disk and keep the finish label hidden.
                mainForm.Large_Folder_Tab_Bulk_ListBox.Items.AddRange({kept, missing})
                Raise(mainForm.Large_Folder_Tab_Bulk_Delete_Folder_Button, "Click")
                Assert.Equal({"This path does not exist: " & missing}, Messages)
                Assert.True(Directory.Exists(kept))
                Assert.False(mainForm.Large_Folder_Tab_Bulk_Finish_Label.Visible)

                ' Second case: an empty list must give its own prompt instead of a path error, so
                ' Messages is cleared first and must then hold exactly that one text.
                Messages.Clear()
                mainForm.Large_Folder_Tab_Bulk_ListBox.Items.Clear()
                Raise(mainForm.Large_Folder_Tab_Bulk_Delete_Folder_Button, "Click")
                Assert.Equal({"Add or browse for a folder first."}, Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub Deleting_A_Large_Folder_Removes_All_Inside()
        Run(Sub()
                Dim mainForm = Open_Page(Function(f) f.Unlocker_TabControl_LargeFolders_Label)
                Dim folder = New_Folder()
                ' A 4096-byte file two folders deep checks that removal is recursive and not
                ' limited to an empty top folder.
                Directory.CreateDirectory(Path.Combine(folder, "deep", "er"))
                File.WriteAllBytes(Path.Combine(folder, "deep", "er", "big.bin"), New Byte(4095) {})
                mainForm.Large_Folder_Tab_Browse_TextBox.Text = folder
                ' This Remove button takes its folder from the browse text box, not from the bulk
                ' list used above.
                Raise(mainForm.Large_Folder_Tab_Remove_Button, "Click")
                Assert.False(Directory.Exists(folder))
                Assert.True(mainForm.Large_Folder_Tab_Finished_Label.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Reducing_An_Image_Writes_A_Smaller_Jpeg_Beside_It()
        Run(Sub()
                Dim mainForm = Open_Page(Function(f) f.Unlocker_TabControl_Image_Size_Label)
                Dim photo = Make_Image(Path.Combine(New_Folder(), "photo.png"), 300, 200)
                mainForm.Unlocker_Tab_Image_Browse_TextBox.Text = photo
                Raise(mainForm.Unlocker_Tab_Image_Reduce_Size_Button, "Click")
                ' The reduced copy is expected beside the source, with -reduced added to the base
                ' name and a .jpg extension even though the source is a PNG.
                Dim reduced = Path.Combine(Path.GetDirectoryName(photo), "photo-reduced.jpg")
                Assert.True(mainForm.Unlocker_Tab_Image_Reduce_Size_Finish_Label.Visible)
                ' The single reduce must make a file smaller than the 300 by 200 PNG, encoded as
                ' JPEG yet keeping the same size, so only the encoding changes.
                Assert.True(New FileInfo(reduced).Length < New FileInfo(photo).Length)
                ' Disposing the image releases the lock Image.FromFile holds on the file, which
                ' the bulk pass below needs in order to write the same path again.
                Using result = Image.FromFile(reduced)
                    Assert.Equal(ImageFormat.Jpeg.Guid, result.RawFormat.Guid)
                    Assert.Equal(New Size(300, 200), result.Size)
                End Using

                ' The bulk pass on the same photo overwrites the same -reduced.jpg, this time
                ' resized to 60 by 40 with bicubic resampling.
                mainForm.Unlocker_Tab_Image_Bulk_ListBox.Items.Add(photo)
                mainForm.Unlocker_Tab_Bulk_Image_Dimensions_CheckBox.Checked = True
                mainForm.Unlocker_Tab_Bulk_Image_Dimensions_Width_TextBox.Text = "60"
                mainForm.Unlocker_Tab_Bulk_Image_Dimensions_Height_TextBox.Text = "40"
                mainForm.Unlocker_Tab_Bulk_Image_Resample_ComboBox.Text = "Bicubic"
                Raise(mainForm.Unlocker_Tab_Image_Bulk_Reduce_Size_Button, "Click")
                ' The dimension and resample options go back to unticked and Default after the
                ' click. The assertions below read only the finish label and the written file.
                mainForm.Unlocker_Tab_Bulk_Image_Dimensions_CheckBox.Checked = False
                mainForm.Unlocker_Tab_Bulk_Image_Resample_ComboBox.Text = "Default"
                Assert.True(mainForm.Unlocker_Tab_Image_Bulk_Reduce_Size_Finish_Label.Visible)
                Using result = Image.FromFile(reduced)
                    Assert.Equal(New Size(60, 40), result.Size)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub A_Watermark_Is_Drawn_Over_The_Middle_Of_A_Copy()
        Run(Sub()
                Dim mainForm = Open_Page(Function(f) f.Unlocker_TabControl_Watermark_Label)
                Dim photo = Path.Combine(New_Folder(), "dark.png")
                ' The 400 by 200 source is all black, so any pixel whose red is above 128 can only
                ' come from the white watermark.
                Using picture As New Bitmap(400, 200)
                    Graphics.FromImage(picture).Clear(Color.Black)
                    picture.Save(photo, ImageFormat.Png)
                End Using
                mainForm.Unlocker_Tab_Watermark_Browse_TextBox.Text = photo
                mainForm.Unlocker_Tab_Watermark_WatermarkText_TextBox.Text = "ESU"
                mainForm.Unlocker_Tab_Watermark_Bulk_Colour_PictureBox.BackColor = Color.White
                ' White text at opacity 100 gives the strongest contrast against the black.
                mainForm.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar.Value = 100
                Raise(mainForm.Unlocker_Tab_Watermark_Apply_Button, "Click")
                Assert.True(mainForm.Unlocker_Tab_Watermark_Finished_Label.Visible)
                Using marked As New Bitmap(Path.Combine(Path.GetDirectoryName(photo), "dark-watermark.png"))
                    ' Range(100, 200) and Range(50, 100) cover x 100 to 299 and y 50 to 149, the
                    ' middle half of each axis. More than 100 light pixels there shows the text
                    ' sits in the middle. The black pixel at (2, 2) shows the corner is untouched.
                    Dim lightPixels = Aggregate x In Enumerable.Range(100, 200), y In Enumerable.Range(50, 100) Where marked.GetPixel(x, y).R > 128 Into Count()
                    Dim cornerPixel = marked.GetPixel(2, 2)
                    Assert.True(lightPixels > 100)
                    Assert.Equal(Color.Black.ToArgb(), cornerPixel.ToArgb())
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Bulk_Rename_Builds_Names_From_The_Add_On_Text()
        Run(Sub()
                Dim mainForm = Open_Page(Function(f) f.Unlocker_TabControl_RenameFiles_Label)
                Dim folder = New_Folder()
                For Each fileName In {"a.txt", "b.txt"}
                    File.WriteAllText(Path.Combine(folder, fileName), fileName)
                    mainForm.Unlocker_Tab_RenameFiles_Bulk_File_ListBox.Items.Add(Path.Combine(folder, fileName))
                Next
                ' With add-on text trip and numbering ticked, each name is expected to be the base
                ' name, a space, the text, a space and a counter from 1, keeping the extension. So
                ' a.txt becomes a trip 1.txt and b.txt becomes b trip 2.txt.
                mainForm.Unlocker_Tab_RenameFiles_Bulk_TextBox.Text = "trip"
                mainForm.Unlocker_Tab_RenameFiles_Bulk_Add_Numbers_CheckBox.Checked = True
                Raise(mainForm.Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button, "Click")
                Assert.True(mainForm.Unlocker_Tab_RenameFiles_Bulk_Rename_Files_Button_Label.Visible)
                ' The names are sorted before comparing because Directory.GetFiles does not
                ' guarantee an order.
                Assert.Equal({"a trip 1.txt", "b trip 2.txt"}, Directory.GetFiles(folder).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))

                Raise(mainForm.Unlocker_TabControl_RenameFolders_Label, "Click")
                Dim parent = New_Folder()
                Dim oldFolder = Directory.CreateDirectory(Path.Combine(parent, "Photos")).FullName
                mainForm.Unlocker_Tab_RenameFolders_Bulk_Folder_ListBox.Items.Add(oldFolder)
                ' With the current-name box unticked, the folder is expected to be named by the
                ' add-on text alone, so Photos becomes exactly Holiday.
                mainForm.Unlocker_Tab_RenameFolders_Bulk_Current_Folder_Name_CheckBox.Checked = False
                mainForm.Unlocker_Tab_RenameFolders_Bulk_TextBox.Text = "Holiday"
                Raise(mainForm.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button, "Click")
                Assert.Equal({Path.Combine(parent, "Holiday")}, Directory.GetDirectories(parent))
                ' The list entry is expected to be replaced by the new path, not left pointing at
                ' the old folder.
                Assert.Equal(Path.Combine(parent, "Holiday"), mainForm.Unlocker_Tab_RenameFolders_Bulk_Folder_ListBox.Items(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub Remove_Takes_The_Selected_Items_And_Clear_Takes_All()
        Run(Sub()
                Dim mainForm = Open_Page(Function(f) f.Unlocker_TabControl_Unlock_Folders_Label)
                Dim bulkList = mainForm.Unlocker_Tab_Folders_ListBox
                ' The list is emptied first so the indices below refer only to the three entries
                ' added here. The entries are plain strings and are never touched on disk.
                bulkList.Items.Clear()
                bulkList.Items.AddRange({"/one", "/two", "/three"})
                ' With nothing selected, Remove must only show its prompt.
                Raise(mainForm.Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button, "Click")
                Assert.Equal({"Select the item(s) to remove."}, Messages)
                ' Selecting indices 0 and 2 removes /one and /three together, leaving /two.
                bulkList.SetSelected(0, True)
                bulkList.SetSelected(2, True)
                Raise(mainForm.Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button, "Click")
                Assert.Equal({"/two"}, bulkList.Items.Cast(Of String))
                Raise(mainForm.Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button, "Click")
                Assert.Empty(bulkList.Items)
            End Sub)
    End Sub

End Class
