Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Folders and Files tab (shared)"
    ''' <summary>
    ''' The paths a tool acts on, each checked to exist first: a missing one, or none at all, is
    ''' reported and gives Nothing, so nothing is changed.
    ''' </summary>
    Private Function Existing_Paths(paths As IEnumerable(Of Object), isFolder As Boolean) As List(Of String)
        ' Each entry is turned into text and trimmed, so " C:\Data " becomes "C:\Data". An empty
        ' text box reaches here as a one-element list holding "", which the next check refuses
        ' just as it refuses an empty bulk list.
        Dim checkedPaths As List(Of String) = paths.Select(Function(listedPath) listedPath.ToString().Trim()).ToList()
        ' Contains("") looks at the trimmed texts, so an entry made only of spaces counts as blank
        ' too.
        If checkedPaths.Count = 0 OrElse checkedPaths.Contains("") Then
            MsgBox(If(isFolder, "Add or browse for a folder first.", "Add or browse for a file first."))
            Return Nothing
        End If
        ' Every path is checked before any tool runs. The first missing one stops the check with
        ' its message, so a list with one bad path changes nothing at all.
        For Each checkedPath In checkedPaths
            ' isFolder picks the test, so a file path given to a folder tool is reported as not
            ' existing, and a folder given to a file tool is too.
            If Not If(isFolder, Directory.Exists(checkedPath), File.Exists(checkedPath)) Then
                MsgBox("This path does not exist: " & checkedPath)
                Return Nothing
            End If
        Next
        Return checkedPaths
    End Function

    ''' <summary>
    ''' Runs a tool on each path, then shows its finished label; a failure is reported and ends
    ''' the run.
    ''' </summary>
    Private Sub Run_Files_Tool(paths As IEnumerable(Of Object), isFolder As Boolean, tool As Action(Of String), finishedLabel As Label)
        ' The label is hidden first, so a label left over from an earlier success is not shown
        ' after a refused or failed run.
        finishedLabel.Visible = False
        Dim toolPaths As List(Of String) = Existing_Paths(paths, isFolder)
        ' Nothing means Existing_Paths has already shown its message, so nothing more is said
        ' here.
        If toolPaths Is Nothing Then Exit Sub
        ' One Try covers the whole loop. If the third of five paths throws, the first two stay
        ' done, the last two are never tried, and the label stays hidden.
        Try
            For Each toolPath In toolPaths
                tool(toolPath)
            Next
            ' This is reached only when every path finished without an exception, so the label's
            ' Visible doubles as a success flag that
            ' Large_Folder_Tab_Bulk_Delete_Folder_Button_Click reads.
            finishedLabel.Visible = True
        Catch ex As Exception
            MsgBox("Failed: " & ex.Message)
        End Try
    End Sub

    ''' <summary>The list on the same page as the bulk button that was pressed.</summary>
    Private Function Bulk_List_Of(bulkButton As Object) As ListBox
        ' The list is the first ListBox among the pressed button's siblings in the same parent. If
        ' the parent holds none, First throws.
        Return DirectCast(bulkButton, Control).Parent.Controls.OfType(Of ListBox)().First()
    End Function

    ''' <summary>
    ''' One handler serves several pages, and Bulk_List_Of picks the list that sits beside the
    ''' pressed button.
    ''' </summary>
    Private Sub Bulk_Add_Folder_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_Add_Folder_Button.Click, Unlocker_Tab_RenameFolders_Bulk_Add_Folder_Button.Click, Large_Folder_Tab_Bulk_Add_Folder_Button.Click
        If FolderBrowserDialog.ShowDialog() = DialogResult.OK Then
            Bulk_List_Of(sender).Items.Add(FolderBrowserDialog.SelectedPath)
        End If
    End Sub

    Private Sub Bulk_Add_Files_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_Add_Files_Unlock_Files_Button.Click, Unlocker_Tab_Image_Add_File_Button.Click, Unlocker_Tab_Watermark_Bulk_Add_Images_Button.Click, Unlocker_Tab_RenameFiles_Bulk_Add_File_Button.Click
        ' The two image buttons get the image filter, and every other button gets all files.
        OpenFileDialog1.Filter = If(sender Is Unlocker_Tab_Image_Add_File_Button OrElse sender Is Unlocker_Tab_Watermark_Bulk_Add_Images_Button, "Images|*.jpg;*.jpeg;*.png;*.bmp;*.gif", "All files|*.*")
        ' Multiselect is turned on only for this dialog and reset below, because
        ' Browse_File_Button_Click uses the same OpenFileDialog1 and reads a single FileName.
        OpenFileDialog1.Multiselect = True
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Bulk_List_Of(sender).Items.AddRange(OpenFileDialog1.FileNames)
        End If
        OpenFileDialog1.Multiselect = False
    End Sub

    Private Sub Bulk_Manually_Add_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_UnlockFolder_Bulk_Manually_Add_Folder_Button.Click, Unlocker_Tab_Manually_Add_Files_Unlock_Files_Button.Click, Large_Folder_Tab_Bulk_Browse_Button.Click
        ' The text is split on ";", so "C:\a; ;C:\b" gives "C:\a", " " and "C:\b". The blank part
        ' is dropped by the trim test below. A cancelled box returns "", which gives no parts.
        For Each typedPath In InputBox("Type or paste the path(s) to add, separated by ;").Split({";"c}, StringSplitOptions.RemoveEmptyEntries)
            ' Nothing is checked for existence or duplicates here. Existence is checked when a
            ' tool runs, through Existing_Paths.
            If typedPath.Trim() <> "" Then Bulk_List_Of(sender).Items.Add(typedPath.Trim())
        Next
    End Sub

    Private Sub Bulk_Remove_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button.Click, Unlocker_Tab_Remove_Unlock_Files_Button.Click, Unlocker_Tab_Image_Bulk_Remove_File_Button.Click, Unlocker_Tab_Watermark_Bulk_Remove_Image_Button.Click, Unlocker_Tab_RenameFolders_Bulk_Remove_Folder_Button.Click, Unlocker_Tab_RenameFiles_Bulk_Remove_File_Button.Click, Large_Folder_Tab_Bulk_Remove_List_Button.Click
        Dim bulkList As ListBox = Bulk_List_Of(sender)
        If bulkList.SelectedItems.Count = 0 Then
            MsgBox("Select the item(s) to remove.")
            Exit Sub
        End If
        ' The selection is copied into its own list first, because removing items from Items
        ' changes SelectedItems while it is being walked.
        For Each selectedItem In bulkList.SelectedItems.Cast(Of Object).ToList()
            bulkList.Items.Remove(selectedItem)
        Next
    End Sub

    Private Sub Bulk_Clear_List_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button.Click, Unlocker_Tab_UnlockFiles_Clear_List_Button.Click, Unlocker_Tab_ImageSize_Clear_list_Button.Click, Unlocker_Tab_Watermark_Bulk_Clear_list_Button.Click, Unlocker_Tab_RenameFolders_Bulk_Clear_List_Button.Click, Unlocker_Tab_RenameFiles_Bulk_Clear_List_Button.Click, Large_Folder_Tab_Bulk_Clear_List_Button.Click
        Bulk_List_Of(sender).Items.Clear()
    End Sub

    Private Sub Browse_Folder_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_Browse_Button.Click, Large_Folder_Tab_Browse_Button.Click
        If FolderBrowserDialog.ShowDialog() = DialogResult.OK Then
            ' Any sender other than the Unlocker browse button fills the large-folder text box.
            If sender Is Unlocker_Tab_Browse_Button Then Unlocker_Tab_TextBox.Text = FolderBrowserDialog.SelectedPath Else Large_Folder_Tab_Browse_TextBox.Text = FolderBrowserDialog.SelectedPath
        End If
    End Sub

    Private Sub Browse_File_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_Browse_Unlock_File_Button.Click, Unlocker_Tab_Image_Browse_Button.Click, Unlocker_Tab_Watermark_Browse_Button.Click
        ' Each button maps to the text box that receives its choice. The lookup below throws for a
        ' button not in this map.
        Dim pathTextBoxes As New Dictionary(Of Object, TextBox) From {
            {Unlocker_Tab_Browse_Unlock_File_Button, Unlocker_Tab_Unlock_File_TextBox},
            {Unlocker_Tab_Image_Browse_Button, Unlocker_Tab_Image_Browse_TextBox},
            {Unlocker_Tab_Watermark_Browse_Button, Unlocker_Tab_Watermark_Browse_TextBox}}
        ' Only the unlock-file button accepts any file, and the two image buttons limit the dialog
        ' to image files.
        OpenFileDialog1.Filter = If(sender Is Unlocker_Tab_Browse_Unlock_File_Button, "All files|*.*", "Images|*.jpg;*.jpeg;*.png;*.bmp;*.gif")
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            pathTextBoxes(sender).Text = OpenFileDialog1.FileName
        End If
    End Sub
#End Region
#Region "Folders and Files tab (Unlock)"
    ''' <summary>
    ''' Takes ownership of a folder (and all inside it) or a file, and gives the signed-in user
    ''' full access to it.
    ''' </summary>
    Private Sub Unlock_Path(unlockPath As String, isFolder As Boolean)
        ' The path is quoted so that a path containing spaces stays one argument on the command
        ' line.
        Dim quotedPath As String = """" & unlockPath & """"
        If isFolder Then
            ' For a folder, takeown /r /d y recurses and answers yes to its prompts, and icacls /t
            ' /c applies the grant to everything inside and carries on past errors. With &&,
            ' icacls runs only if takeown exits with success.
            Read_Cmd_Output($"/c takeown /f {quotedPath} /r /d y && icacls {quotedPath} /grant ""{Environment.UserName}"":F /t /c")
        Else
            Read_Cmd_Output($"/c takeown /f {quotedPath} && icacls {quotedPath} /grant ""{Environment.UserName}"":F")
        End If
    End Sub

    Private Sub Unlocker_Tab_Unlock_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_Unlock_Button.Click
        ' The single text box is wrapped in a one-element array, so it takes the same checks and
        ' reporting as the bulk list.
        Run_Files_Tool({Unlocker_Tab_TextBox.Text}, True, Sub(folderPath) Unlock_Path(folderPath, True), Unlocker_Tab_Finished_Label)
    End Sub

    Private Sub Unlocker_Tab_Bulk_Unlock_Folders_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_Bulk_Unlock_Folders_Button.Click
        Run_Files_Tool(Unlocker_Tab_Folders_ListBox.Items.Cast(Of Object), True, Sub(folderPath) Unlock_Path(folderPath, True), Unlocker_Tab_Bulk_Finished_Label)
    End Sub

    Private Sub Unlocker_Tab_Unlock_Unlock_File_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_Unlock_Unlock_File_Button.Click
        Run_Files_Tool({Unlocker_Tab_Unlock_File_TextBox.Text}, False, Sub(filePath) Unlock_Path(filePath, False), Unlocker_Tab_Unlock_Files_Finished_Label)
    End Sub

    Private Sub Unlocker_Tab_Bulk_Unlock_Files_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_Bulk_Unlock_Files_Button.Click
        Run_Files_Tool(Unlocker_Tab_Files_Unlock_Files_ListBox.Items.Cast(Of Object), False, Sub(filePath) Unlock_Path(filePath, False), Unlocker_Tab_Unlock_Files_Bulk_Finished_Label)
    End Sub
#End Region
#Region "Folders and Files tab (Image size and watermark)"
    ''' <summary>
    ''' Saves the image again as a JPEG beside it ("name-reduced.jpg"), at the chosen quality and
    ''' resampling, and at the custom size when that is ticked.
    ''' </summary>
    Private Sub Reduce_Image(imagePath As String)
        ' Image.FromFile holds the file open until the image is disposed, so the Using releases it
        ' when the method ends.
        Using original As Image = Image.FromFile(imagePath)
            Dim reducedSize As Size = original.Size
            If Unlocker_Tab_Bulk_Image_Dimensions_CheckBox.Checked Then
                ' CInt on text that is not a number throws. A width or height of zero makes the
                ' Bitmap below throw. Run_Files_Tool reports either failure and stops the run.
                reducedSize = New Size(CInt(Unlocker_Tab_Bulk_Image_Dimensions_Width_TextBox.Text), CInt(Unlocker_Tab_Bulk_Image_Dimensions_Height_TextBox.Text))
            End If
            Using reduced As New Bitmap(reducedSize.Width, reducedSize.Height)
                Using drawing As Graphics = Graphics.FromImage(reduced)
                    ' The resample names (Bicubic, Default, High, Low) are InterpolationMode names.
                    drawing.InterpolationMode = [Enum].Parse(GetType(InterpolationMode), Unlocker_Tab_Bulk_Image_Resample_ComboBox.Text)
                    ' The image is stretched to fill the new size, so the aspect ratio is not
                    ' kept. For example, 4000×3000 drawn at 800×800 comes out squashed.
                    drawing.DrawImage(original, 0, 0, reducedSize.Width, reducedSize.Height)
                End Using
                Dim quality As New EncoderParameters(1)
                ' The single encoder parameter is the JPEG quality, taken as a Long from the
                ' trackbar.
                quality.Param(0) = New EncoderParameter(Imaging.Encoder.Quality, CLng(Unlocker_Tab_Bulk_Image_Quality_TrackBar.Value))
                ' The result is always a JPEG, found by matching the encoder's FormatID. For
                ' example, "C:\p\cat.png" is saved as "C:\p\cat-reduced.jpg".
                reduced.Save(Path.Combine(Path.GetDirectoryName(imagePath), Path.GetFileNameWithoutExtension(imagePath) & "-reduced.jpg"), ImageCodecInfo.GetImageEncoders().First(Function(codec) codec.FormatID = ImageFormat.Jpeg.Guid), quality)
            End Using
        End Using
    End Sub

    Private Sub Unlocker_Tab_Image_Reduce_Size_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_Image_Reduce_Size_Button.Click
        Run_Files_Tool({Unlocker_Tab_Image_Browse_TextBox.Text}, False, AddressOf Reduce_Image, Unlocker_Tab_Image_Reduce_Size_Finish_Label)
    End Sub

    Private Sub Unlocker_Tab_Image_Bulk_Reduce_Size_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_Image_Bulk_Reduce_Size_Button.Click
        Run_Files_Tool(Unlocker_Tab_Image_Bulk_ListBox.Items.Cast(Of Object), False, AddressOf Reduce_Image, Unlocker_Tab_Image_Bulk_Reduce_Size_Finish_Label)
    End Sub

    ''' <summary>
    ''' Draws the text across the middle of the image in the chosen font, size, colour and opacity,
    ''' and saves it beside the original as "name-watermark" in the original's format.
    ''' </summary>
    Private Sub Watermark_Image(imagePath As String, watermarkText As String)
        ' The format is read here, while the original is still open, because RawFormat cannot be
        ' read once the image is disposed.
        Dim imageFormat As ImageFormat
        Dim watermarked As Bitmap
        Using original As Image = Image.FromFile(imagePath)
            imageFormat = original.RawFormat
            ' Drawing goes onto a new Bitmap copy. Graphics.FromImage rejects indexed-pixel images
            ' such as many GIFs, and making the copy also lets the source file be closed before
            ' the save.
            watermarked = New Bitmap(original)
        End Using
        Using watermarked
            ' A Val of "" gives 0, and a zero font size makes Font throw. Opacity maps 0–100 onto
            ' the 0–255 alpha range by integer division, so 50 gives 127.
            Using drawing As Graphics = Graphics.FromImage(watermarked),
                  watermarkFont As New Font(Unlocker_Tab_Watermark_Bulk_Font_ComboBox.Text, CSng(Val(Unlocker_Tab_Watermark_Bulk_Font_Size_ComboBox.Text)), FontStyle.Bold, GraphicsUnit.Point),
                  watermarkBrush As New SolidBrush(Color.FromArgb(Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar.Value * 255 \ 100, Unlocker_Tab_Watermark_Bulk_Colour_PictureBox.BackColor))
                ' The text is centred by halving the leftover space. For example, a
                ' 1000-pixel-wide image with 200-pixel-wide text draws it at x = 400.
                Dim textSize As SizeF = drawing.MeasureString(watermarkText, watermarkFont)
                drawing.DrawString(watermarkText, watermarkFont, watermarkBrush, (watermarked.Width - textSize.Width) / 2, (watermarked.Height - textSize.Height) / 2)
            End Using
            ' The original format and extension are kept, so "a.png" is saved as "a-watermark.png"
            ' in the same folder.
            watermarked.Save(Path.Combine(Path.GetDirectoryName(imagePath), Path.GetFileNameWithoutExtension(imagePath) & "-watermark" & Path.GetExtension(imagePath)), imageFormat)
        End Using
    End Sub

    Private Sub Unlocker_Tab_Watermark_Apply_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_Watermark_Apply_Button.Click
        ' The empty-text check runs before Run_Files_Tool, so no file is opened when there is no
        ' text.
        If Unlocker_Tab_Watermark_WatermarkText_TextBox.Text = "" Then
            MsgBox("Type the watermark text first.")
            Exit Sub
        End If
        Run_Files_Tool({Unlocker_Tab_Watermark_Browse_TextBox.Text}, False, Sub(imagePath) Watermark_Image(imagePath, Unlocker_Tab_Watermark_WatermarkText_TextBox.Text), Unlocker_Tab_Watermark_Finished_Label)
    End Sub

    Private Sub Unlocker_Tab_Watermark_Bulk_Add_Watermark_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_Watermark_Bulk_Add_Watermark_Button.Click
        If Unlocker_Tab_Watermark_Bulk_WatermarkText_TextBox.Text = "" Then
            MsgBox("Type the watermark text first.")
            Exit Sub
        End If
        Run_Files_Tool(Unlocker_Tab_Watermark_Bulk_Image_ListBox.Items.Cast(Of Object), False, Sub(imagePath) Watermark_Image(imagePath, Unlocker_Tab_Watermark_Bulk_WatermarkText_TextBox.Text), Unlocker_Tab_Watermark_Finished_Label)
    End Sub

    Private Sub Unlocker_Tab_Watermark_Bulk_Colour_PictureBox_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_Watermark_Bulk_Colour_PictureBox.Click
        ' The dialog opens on the current colour. Cancelling leaves the colour as it was.
        ColorDialog1.Color = Unlocker_Tab_Watermark_Bulk_Colour_PictureBox.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            Unlocker_Tab_Watermark_Bulk_Colour_PictureBox.BackColor = ColorDialog1.Color
        End If
    End Sub
#End Region
#Region "Folders and Files tab (Rename)"
    ''' <summary>
    ''' Renames each listed file or folder to its original name (when ticked), the "Add on" text and
    ''' its number in the list (when ticked), joined by spaces; a file keeps its extension.
    ''' </summary>
    Private Sub Rename_Listed(renameList As ListBox, addOnText As String, withOriginalName As Boolean, withNumbers As Boolean, isFolder As Boolean, successLabel As Label)
        ' With no add-on text and no numbers, the new name would be only the old name or empty, so
        ' the run is refused. Numbers alone are allowed: with the original name unticked the names
        ' are "1", "2" and so on.
        If addOnText.Trim() = "" AndAlso Not withNumbers Then
            MsgBox("Type the text to add on first.")
            Exit Sub
        End If
        ' The counter lives outside the lambda and goes up once per path. Run_Files_Tool visits
        ' the paths in list order, so itemNumber − 1 is the current item's index.
        Dim itemNumber As Integer = 0
        ' A snapshot of the items is passed in, because the lambda replaces list entries while the
        ' run goes on.
        Run_Files_Tool(renameList.Items.Cast(Of Object).ToList(), isFolder,
                       Sub(oldPath)
                           itemNumber += 1
                           Dim nameParts As New List(Of String)
                           ' A folder path is trimmed first, so "C:\Photos\" gives "Photos" and
                           ' not "". For a file, the name is taken without its extension.
                           If withOriginalName Then nameParts.Add(If(isFolder, Path.GetFileName(oldPath.TrimEnd("/"c, "\"c)), Path.GetFileNameWithoutExtension(oldPath)))
                           If addOnText.Trim() <> "" Then nameParts.Add(addOnText.Trim())
                           If withNumbers Then nameParts.Add(CStr(itemNumber))
                           ' For example, "C:\x\cat.jpg" with the original name ticked, the text
                           ' "holiday" and number 2 becomes "cat holiday 2.jpg".
                           Dim newName As String = String.Join(" ", nameParts) & If(isFolder, "", Path.GetExtension(oldPath))
                           ' Both calls take only the new name, not a full path. A rename that
                           ' throws ends the run, and the items renamed before it keep their new
                           ' names and their updated entries.
                           If isFolder Then My.Computer.FileSystem.RenameDirectory(oldPath, newName) Else My.Computer.FileSystem.RenameFile(oldPath, newName)
                           ' The entry is changed to the new path so that a later run finds paths
                           ' that exist.
                           renameList.Items(itemNumber - 1) = Path.Combine(Path.GetDirectoryName(oldPath.TrimEnd("/"c, "\"c)), newName)
                       End Sub, successLabel)
    End Sub

    Private Sub Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button.Click
        Rename_Listed(Unlocker_Tab_RenameFiles_Bulk_File_ListBox, Unlocker_Tab_RenameFiles_Bulk_TextBox.Text, Unlocker_Tab_RenameFiles_Bulk_Current_File_Name_CheckBox.Checked, Unlocker_Tab_RenameFiles_Bulk_Add_Numbers_CheckBox.Checked, False, Unlocker_Tab_RenameFiles_Bulk_Rename_Files_Button_Label)
    End Sub

    Private Sub Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button_Click(sender As Object, e As EventArgs) Handles Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button.Click
        Rename_Listed(Unlocker_Tab_RenameFolders_Bulk_Folder_ListBox, Unlocker_Tab_RenameFolders_Bulk_TextBox.Text, Unlocker_Tab_RenameFolders_Bulk_Current_Folder_Name_CheckBox.Checked, Unlocker_Tab_RenameFolders_Bulk_Add_Numbers_CheckBox.Checked, True, Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button_Label)
    End Sub
#End Region
#Region "Folders and Files tab (Large folders)"
    Private Sub Large_Folder_Tab_Remove_Button_Click(sender As Object, e As EventArgs) Handles Large_Folder_Tab_Remove_Button.Click
        ' Directory.Delete with True removes the folder and everything inside it.
        Run_Files_Tool({Large_Folder_Tab_Browse_TextBox.Text}, True, Sub(folderPath) Directory.Delete(folderPath, True), Large_Folder_Tab_Finished_Label)
    End Sub

    Private Sub Large_Folder_Tab_Bulk_Delete_Folder_Button_Click(sender As Object, e As EventArgs) Handles Large_Folder_Tab_Bulk_Delete_Folder_Button.Click
        Run_Files_Tool(Large_Folder_Tab_Bulk_ListBox.Items.Cast(Of Object), True, Sub(folderPath) Directory.Delete(folderPath, True), Large_Folder_Tab_Bulk_Finish_Label)
        ' The list is cleared only when the finished label shows, which happens only after every
        ' folder was deleted without error. After a failure the list is left as it was.
        If Large_Folder_Tab_Bulk_Finish_Label.Visible Then Large_Folder_Tab_Bulk_ListBox.Items.Clear()
    End Sub
#End Region

End Class
