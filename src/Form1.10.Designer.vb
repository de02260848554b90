Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Unlocker_Tab_RenameFolders_Bulk_Remove_Folder_Button As Button
    Friend WithEvents Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button As Button
    Friend WithEvents Unlocker_Tab_RenameFolders_Bulk_Add_Folder_Button As Button
    Friend WithEvents Unlocker_Tab_RenameFolders_Bulk_Folder_ListBox As ListBox
    Friend WithEvents Label69 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents TabPage17 As TabPage
    Friend WithEvents Unlocker_Tab_RenameFolders_Bulk_TextBox As TextBox
    Friend WithEvents Unlocker_Tab_RenameFolders_Bulk_Add_Numbers_CheckBox As CheckBox
    Friend WithEvents Label62 As Label
    Friend WithEvents Unlocker_Tab_RenameFolders_Bulk_Current_Folder_Name_CheckBox As CheckBox
    Friend WithEvents Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button_Label As Label
    Friend WithEvents Unlocker_Tab_RenameFiles_Bulk_Rename_Files_Button_Label As Label
    Friend WithEvents Unlocker_Tab_RenameFiles_Bulk_Current_File_Name_CheckBox As CheckBox
    Friend WithEvents Unlocker_Tab_RenameFiles_Bulk_Add_Numbers_CheckBox As CheckBox
    Friend WithEvents Label71 As Label
    Friend WithEvents Unlocker_Tab_RenameFiles_Bulk_TextBox As TextBox
    Friend WithEvents Unlocker_Tab_RenameFiles_Bulk_Remove_File_Button As Button
    Friend WithEvents Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button As Button
    Friend WithEvents Unlocker_Tab_RenameFiles_Bulk_Add_File_Button As Button
    Friend WithEvents Unlocker_Tab_RenameFiles_Bulk_File_ListBox As ListBox
    Friend WithEvents Label72 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Unlocker_Tab_Bulk_Unlock_Files_Button As Button
    Friend WithEvents Unlocker_Tab_Unlock_Files_Finished_Label2 As Label
    Friend WithEvents Unlocker_Tab_Add_Files_Unlock_Files_Button As Button
    Friend WithEvents Unlocker_Tab_Files_Unlock_Files_ListBox As ListBox
    Friend WithEvents Unlocker_Tab_Remove_Unlock_Files_Button As Button
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Repair_Tab_Attempt_Repair_Windows_Updates_Button As Button
    Friend WithEvents Repair_Tab_Attempt_Repair_ProgressBar As ProgressBar
    Friend WithEvents Settings_Minimise_System_Tray_CheckBox As CheckBox
    Friend WithEvents Unlocker_Tab_Manually_Add_Files_Unlock_Files_Button As Button
    Friend WithEvents Info_RichTextBox_Label As Label
    Friend WithEvents Clean_Tab_Automatic_Clean_Detection_Label As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents AutoCleanTimer As Timer
    Friend WithEvents Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button As Button
    Friend WithEvents Unlocker_Tab_UnlockFolder_Bulk_Manually_Add_Folder_Button As Button
    Friend WithEvents Unlocker_Tab_Image_Reduce_Size_Finish_Label As Label
    Friend WithEvents Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button As Button
    Friend WithEvents Unlocker_Tab_UnlockFiles_Clear_List_Button As Button
    Friend WithEvents Unlocker_Tab_ImageSize_Clear_list_Button As Button
End Class
