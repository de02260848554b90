Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Main_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Home_Tab_Overview_Network_Label = New System.Windows.Forms.Label()
        Me.Home_Tab_Overview_Drives_Label = New System.Windows.Forms.Label()
        Me.Home_Tab_Overview_Motherboard_Label = New System.Windows.Forms.Label()
        Me.Home_Tab_Overview_Memory_Label = New System.Windows.Forms.Label()
        Me.Home_Tab_Overview_Graphics_Label = New System.Windows.Forms.Label()
        Me.Home_Tab_Overview_CPU_Label = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Home_Tab_Overview_OS_Label = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Home_Tab_Purchase_Button = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Clean_Tab_CheckedListBox_Exclude_Button = New System.Windows.Forms.Button()
        Me.Settings_Rename_Files_Before_Removing_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Clean_Tab_CheckedListBox_Include_Button = New System.Windows.Forms.Button()
        Me.Clean_Tab_Software_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.Clean_Tab_CheckedListBox_Save_Button = New System.Windows.Forms.Button()
        Me.Clean_Tab_Shutdown_After_Clean_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Clean_Tab_Automatic_Clean_Detection_Label = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Clean_Tab_CheckedListBox_Software_Button = New System.Windows.Forms.Button()
        Me.Clean_Tab_CheckedListBox_Windows_Button = New System.Windows.Forms.Button()
        Me.Clean_Tab_CheckedListBox_Header_Label = New System.Windows.Forms.Label()
        Me.Clean_Tab_Current_Process_Info_Label = New System.Windows.Forms.Label()
        Me.Clean_Tab_Percent_Label = New System.Windows.Forms.Label()
        Me.Clean_Tab_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.Clean_Tab_Analyze_Button = New System.Windows.Forms.Button()
        Me.Clean_Tab_Clean_Button = New System.Windows.Forms.Button()
        Me.Clean_Tab_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Clean_Tab_RichTextBox = New System.Windows.Forms.RichTextBox()
        Me.Clean_Tab_RichTextBox_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenLocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyLocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Unlocker_Tab_Top_Menu_Panel = New System.Windows.Forms.Panel()
        Me.Unlocker_TabControl_LargeFolders_Label = New System.Windows.Forms.Label()
        Me.Unlocker_TabControl_RenameFiles_Label = New System.Windows.Forms.Label()
        Me.Unlocker_TabControl_RenameFolders_Label = New System.Windows.Forms.Label()
        Me.Unlocker_TabControl_Unlock_Folders_Label = New System.Windows.Forms.Label()
        Me.Unlocker_TabControl_Watermark_Label = New System.Windows.Forms.Label()
        Me.Unlocker_TabControl_Unlock_Files_Label = New System.Windows.Forms.Label()
        Me.Unlocker_TabControl_Image_Size_Label = New System.Windows.Forms.Label()
        Me.Unlocker_TabControl_Panel = New System.Windows.Forms.Panel()
        Me.Unlocker_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_UnlockFolder_Bulk_Manually_Add_Folder_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Unlocker_Tab_Bulk_Finished_Label = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_TextBox = New System.Windows.Forms.TextBox()
        Me.Unlocker_Tab_Browse_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Unlock_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Bulk_Unlock_Folders_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Finished_Label = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Info_Label = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Add_Folder_Button = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Folders_ListBox = New System.Windows.Forms.ListBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Unlocker_Tab_UnlockFiles_Clear_List_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Manually_Add_Files_Unlock_Files_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Bulk_Unlock_Files_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Unlock_Files_Bulk_Finished_Label = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Add_Files_Unlock_Files_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Files_Unlock_Files_ListBox = New System.Windows.Forms.ListBox()
        Me.Unlocker_Tab_Remove_Unlock_Files_Button = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Unlock_File_TextBox = New System.Windows.Forms.TextBox()
        Me.Unlocker_Tab_Browse_Unlock_File_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Unlock_Unlock_File_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Unlock_Files_Finished_Label = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_ImageSize_Clear_list_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Image_Reduce_Size_Finish_Label = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Image_Bulk_Remove_File_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Bulk_Image_Resample_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Bulk_Image_Dimensions_Height_TextBox = New System.Windows.Forms.TextBox()
        Me.Unlocker_Tab_Bulk_Image_Dimensions_Width_TextBox = New System.Windows.Forms.TextBox()
        Me.Unlocker_Tab_Bulk_Image_Dimensions_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar_Label = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar = New System.Windows.Forms.TrackBar()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Finish_Label = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Image_Add_File_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Image_Bulk_ListBox = New System.Windows.Forms.ListBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Image_Reduce_Size_Button = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Image_Browse_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Image_Browse_TextBox = New System.Windows.Forms.TextBox()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.Unlocker_Tab_Watermark_Bulk_Clear_list_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Watermark_Bulk_Font_Size_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Unlocker_Tab_Watermark_Bulk_Font_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar_label = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar = New System.Windows.Forms.TrackBar()
        Me.Unlocker_Tab_Watermark_Bulk_Add_Watermark_Button = New System.Windows.Forms.Button()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Watermark_Bulk_WatermarkText_TextBox = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Unlocker_Tab_Watermark_Finished_Label = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Watermark_Bulk_Add_Images_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Watermark_Bulk_Colour_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Unlocker_Tab_Watermark_Bulk_Image_ListBox = New System.Windows.Forms.ListBox()
        Me.Unlocker_Tab_Watermark_Bulk_Remove_Image_Button = New System.Windows.Forms.Button()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Watermark_WatermarkText_TextBox = New System.Windows.Forms.TextBox()
        Me.Unlocker_Tab_Watermark_Apply_Button = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Watermark_Browse_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_Watermark_Browse_TextBox = New System.Windows.Forms.TextBox()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.Unlocker_Tab_RenameFolders_Bulk_Clear_List_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button_Label = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_RenameFolders_Bulk_Current_Folder_Name_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Numbers_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_RenameFolders_Bulk_TextBox = New System.Windows.Forms.TextBox()
        Me.Unlocker_Tab_RenameFolders_Bulk_Remove_Folder_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Folder_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_RenameFolders_Bulk_Folder_ListBox = New System.Windows.Forms.ListBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.Unlocker_Tab_RenameFiles_Bulk_Clear_List_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_Files_Button_Label = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_RenameFiles_Bulk_Current_File_Name_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_Numbers_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_RenameFiles_Bulk_TextBox = New System.Windows.Forms.TextBox()
        Me.Unlocker_Tab_RenameFiles_Bulk_Remove_File_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_File_Button = New System.Windows.Forms.Button()
        Me.Unlocker_Tab_RenameFiles_Bulk_File_ListBox = New System.Windows.Forms.ListBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.Large_Folder_Tab_Bulk_Clear_List_Button = New System.Windows.Forms.Button()
        Me.Large_Folder_Tab_Bulk_Browse_Button = New System.Windows.Forms.Button()
        Me.Large_Folder_Tab_Bulk_Remove_List_Button = New System.Windows.Forms.Button()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Large_Folder_Tab_Bulk_Finish_Label = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Large_Folder_Tab_Browse_TextBox = New System.Windows.Forms.TextBox()
        Me.Large_Folder_Tab_Browse_Button = New System.Windows.Forms.Button()
        Me.Large_Folder_Tab_Remove_Button = New System.Windows.Forms.Button()
        Me.Large_Folder_Tab_Bulk_Delete_Folder_Button = New System.Windows.Forms.Button()
        Me.Large_Folder_Tab_Finished_Label = New System.Windows.Forms.Label()
        Me.Large_Folder_Tab_Bulk_Add_Folder_Button = New System.Windows.Forms.Button()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Large_Folder_Tab_Bulk_ListBox = New System.Windows.Forms.ListBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Pro_Tools_Tab_Top_Menu_Panel = New System.Windows.Forms.Panel()
        Me.Pro_Tools_Tab_DNS_Changer_Menu_Label = New System.Windows.Forms.Label()
        Me.Pro_Tools_Tab_Bulk_Uninstaller_Menu_Label = New System.Windows.Forms.Label()
        Me.Pro_Tools_Tab_Main_TabControl_Panel = New System.Windows.Forms.Panel()
        Me.Pro_Tools_Tab_Main_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Pro_Tools_Tab_DNS_Changer_Reset_Button = New System.Windows.Forms.Button()
        Me.Pro_Tools_Tab_DNS_Changer_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Pro_Tools_Tab_DNS_Changer_Button_Label = New System.Windows.Forms.Label()
        Me.Pro_Tools_Tab_DNS_Changer_AdapterName_Label = New System.Windows.Forms.Label()
        Me.Pro_Tools_Tab_DNS_Changer_InterfaceName_Label = New System.Windows.Forms.Label()
        Me.Pro_Tools_Tab_DNS_Changer_Button = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Pro_Tools_Tab_DNS_Changer_ListBox = New System.Windows.Forms.ListBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Pro_Tools_Tab_Bulk_Uninstaller_Uninstall_Button = New System.Windows.Forms.Button()
        Me.Pro_Tools_Tab_Bulk_Uninstaller_Refresh_Button = New System.Windows.Forms.Button()
        Me.Pro_Tools_Tab_Bulk_Uninstaller_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Finder_Tab_Large_User_Profile_Menu_Label = New System.Windows.Forms.Label()
        Me.Finder_Tab_Large_Folders_Menu_Label = New System.Windows.Forms.Label()
        Me.Finder_Tab_Large_Files_Menu_Label = New System.Windows.Forms.Label()
        Me.Finder_Tab_Wifi_Password_Menu_Label = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Finder_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.Finder_Tab_Large_Files_Scan_Button_Label = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Finder_Tab_Large_Files_Scan_Button = New System.Windows.Forms.Button()
        Me.Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Finder_Tab_Large_Files_ListBox = New System.Windows.Forms.ListBox()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Wifi_Password_ListBox = New System.Windows.Forms.ListBox()
        Me.Key_Find_ListBox_Title_label = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.Finder_Tab_Large_Folders_Scan_Button_Label = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Finder_Tab_Large_Folders_Scan_Button = New System.Windows.Forms.Button()
        Me.Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Finder_Tab_Large_Folders_ListBox = New System.Windows.Forms.ListBox()
        Me.TabPage27 = New System.Windows.Forms.TabPage()
        Me.Finder_Tab_Large_User_Profile_Button_Label = New System.Windows.Forms.Label()
        Me.User_Profile_Storage_Space_ListBox = New System.Windows.Forms.ListBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Finder_Tab_OS_Info_Label = New System.Windows.Forms.Label()
        Me.Key_Find_Info_Label = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Generator_Tab_Bulk_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Generator_Tab_Bulk_Button = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Generator_Tab_Bulk_Textbox = New System.Windows.Forms.TextBox()
        Me.Generator_Tab_Bulk_Copy_Password_Button = New System.Windows.Forms.Button()
        Me.Generator_Tab_Single_Copy_Password_Button = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Generator_Tab_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.Generator_Tab_TrackBar = New System.Windows.Forms.TrackBar()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Generator_Tab_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Generator_Tab_Single_TextBox = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Launch_Tab_Clear_List_Button = New System.Windows.Forms.Button()
        Me.Launch_Tab_Browse_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Launch_Tab_Remove_Button = New System.Windows.Forms.Button()
        Me.Launch_Tab_Add_Button = New System.Windows.Forms.Button()
        Me.Launch_Tab_Browse_Button = New System.Windows.Forms.Button()
        Me.Launch_Tab_Browse_TextBox = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Launch_Tab_ListBox = New System.Windows.Forms.ListBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Settings_Tab_Top_Menu_Panel = New System.Windows.Forms.Panel()
        Me.Settings_Tab_Custom_Exclude_Menu_Label = New System.Windows.Forms.Label()
        Me.Settings_Tab_Activate_Menu_Label = New System.Windows.Forms.Label()
        Me.Settings_Tab_Settings_Menu_Label = New System.Windows.Forms.Label()
        Me.Settings_Tab_Custom_Include_Menu_Label = New System.Windows.Forms.Label()
        Me.Settings_Tab_Main_TabControl_Panel = New System.Windows.Forms.Panel()
        Me.Settings_Tab_Main_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage23 = New System.Windows.Forms.TabPage()
        Me.Settings_Share_Usage_Analytics_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_Language_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Settings_Quick_Clean_System_Tray_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_Context_Menu_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_Save_Button = New System.Windows.Forms.Button()
        Me.Settings_Start_With_Windows_CheckBox = New System.Windows.Forms.CheckBox()
        Me.ESU_Current_Version_Label = New System.Windows.Forms.Label()
        Me.Settings_AutoClean_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_AutoClean_Task_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Settings_AutoClean_Days_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Settings_AutoClean_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Settings_Clean_On_Windows_Startup_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_Minimise_System_Tray_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Settings_Save_Button_Saved_Label = New System.Windows.Forms.Label()
        Me.Settings_Tab_Report_Bug_Label = New System.Windows.Forms.Label()
        Me.TabPage24 = New System.Windows.Forms.TabPage()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Settings_Tab_Activate_ESU_Panel = New System.Windows.Forms.Panel()
        Me.Settings_Tab_Key_Icon_Label = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Settings_Tab_Activate_PRO_TextBox = New System.Windows.Forms.TextBox()
        Me.Settings_Tab_Activate_PRO_Button = New System.Windows.Forms.Button()
        Me.Settings_Tab_Purchase_PRO_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage25 = New System.Windows.Forms.TabPage()
        Me.Settings_Tab_Custom_Settings_Save_Button = New System.Windows.Forms.Button()
        Me.Settings_Tab_Custom_Settings_Save_Button_Label = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Remove_Button = New System.Windows.Forms.Button()
        Me.Settings_Tab_Custom_Include_Custom_Paths_ListBox = New System.Windows.Forms.ListBox()
        Me.Settings_Tab_Custom_Include_Browse_TextBox = New System.Windows.Forms.TextBox()
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Browse_Button = New System.Windows.Forms.Button()
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Add_Button = New System.Windows.Forms.Button()
        Me.TabPage26 = New System.Windows.Forms.TabPage()
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button = New System.Windows.Forms.Button()
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button_Label = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Remove_Button = New System.Windows.Forms.Button()
        Me.Settings_Tab_Custom_Exclude_Custom_Paths_ListBox = New System.Windows.Forms.ListBox()
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox = New System.Windows.Forms.TextBox()
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Browse_Button = New System.Windows.Forms.Button()
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Add_Button = New System.Windows.Forms.Button()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Repair_Tab_Attempt_Repair_Firefox_Button = New System.Windows.Forms.Button()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Repair_Tab_Attempt_Repair_Chrome_Button = New System.Windows.Forms.Button()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Repair_Tab_Attempt_Repair_Edge_Button = New System.Windows.Forms.Button()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Repair_Tab_Attempt_Repair_Internet_Button = New System.Windows.Forms.Button()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Repair_Tab_Attempt_Repair_System_Files_Button = New System.Windows.Forms.Button()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Repair_Tab_Attempt_Repair_Dead_Pixels_Button = New System.Windows.Forms.Button()
        Me.Repair_Tab_Attempt_Repair_Graphical_Glitches_Button = New System.Windows.Forms.Button()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Repair_Tab_Attempt_Repair_ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Repair_Tab_Attempt_Repair_Windows_Updates_Button = New System.Windows.Forms.Button()
        Me.Repair_Tab_Attempt_Repair_Printer_Button = New System.Windows.Forms.Button()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Repair_Tab_Deep_Attempt_Repair_Button = New System.Windows.Forms.Button()
        Me.Repair_Tab_Attempt_Repair_Button_Label = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Repair_Tab_Attempt_Repair_Button = New System.Windows.Forms.Button()
        Me.Repair_Tab_Browse_Button = New System.Windows.Forms.Button()
        Me.Repair_Tab_Browse_Repair_TextBox = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Unlocker_Tab_Info_Label2 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Home_Tab_Quick_Link_Generator_Label = New System.Windows.Forms.Label()
        Me.Home_Tab_Quick_Link_Wifi_Password_Label = New System.Windows.Forms.Label()
        Me.Home_Tab_Quick_Link_Key_Find_Label = New System.Windows.Forms.Label()
        Me.Home_Tab_Quick_Link_Watermark_Label = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Home_Tab_Quick_Link_Image_Size_Label = New System.Windows.Forms.Label()
        Me.Main_TabControl_Home_Label = New System.Windows.Forms.Label()
        Me.Main_TabControl_Clean_Label = New System.Windows.Forms.Label()
        Me.Main_TabControl_Unlocker_Label = New System.Windows.Forms.Label()
        Me.Main_TabControl_Finder_Label = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.Main_TabControl_Generator_Label = New System.Windows.Forms.Label()
        Me.Main_TabControl_Launch_Label = New System.Windows.Forms.Label()
        Me.Main_TabControl_Settings_Label = New System.Windows.Forms.Label()
        Me.Main_TabControl_Repair_Label = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Info_RichTextBox = New System.Windows.Forms.RichTextBox()
        Me.Timer_Task = New System.Windows.Forms.Timer(Me.components)
        Me.Easy_System_Utility_Title_Label = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Start_ESU_As_Admin_Button = New System.Windows.Forms.Button()
        Me.Main_TabControl_Community_Label = New System.Windows.Forms.Label()
        Me.Main_TabControl_ProTools_Label = New System.Windows.Forms.Label()
        Me.Check_For_Updates_Label = New System.Windows.Forms.Label()
        Me.Unlock_Pro_Version_Label = New System.Windows.Forms.Label()
        Me.Main_Close_Label = New System.Windows.Forms.Label()
        Me.Main_Minimize_Label = New System.Windows.Forms.Label()
        Me.Easy_System_Utility_Main_Top_Title_Label = New System.Windows.Forms.Label()
        Me.System_Tray_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CleanSavedSelectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenEasySystemUtilityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitEasySystemUtilityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Info_RichTextBox_Label = New System.Windows.Forms.Label()
        Me.AutoCleanTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Productkeys_Yearly_Label = New System.Windows.Forms.Label()
        Me.Buy_Pro_Label = New System.Windows.Forms.Label()
        Me.AD_Holder_PictureBox_Close_Label = New System.Windows.Forms.Label()
        Me.Updates_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Productkeys_Lifetime_Label = New System.Windows.Forms.Label()
        Me.Dead_PixelTab_Main_Panel = New System.Windows.Forms.Panel()
        Me.Dead_PixelTab_Title_Panel = New System.Windows.Forms.Panel()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Dead_PixelTab_Close_Label = New System.Windows.Forms.Label()
        Me.Dead_Pixel_Tab_Border_Panel = New System.Windows.Forms.Panel()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Dead_PixelTab_Run_Fixer_Button = New System.Windows.Forms.Button()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Dead_PixelTab_Start_Test_Button = New System.Windows.Forms.Button()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_PixelTab_Start_Test_White_Color_PictureBox = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Main_Did_You_Know_Label = New System.Windows.Forms.Label()
        Me.Current_Language_Label = New System.Windows.Forms.Label()
        Me.DidYouKnowTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Print_Control_Texts_Button = New System.Windows.Forms.Button()
        Me.Control_Texts_RichTextBox = New System.Windows.Forms.RichTextBox()
        Me.Settings_Language_Code_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.AD_Holder_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Productkeys_CSProPlus_Label = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Main_TabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Clean_Tab_RichTextBox_ContextMenuStrip.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Unlocker_Tab_Top_Menu_Panel.SuspendLayout()
        Me.Unlocker_TabControl_Panel.SuspendLayout()
        Me.Unlocker_TabControl.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        CType(Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage15.SuspendLayout()
        CType(Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unlocker_Tab_Watermark_Bulk_Colour_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Pro_Tools_Tab_Top_Menu_Panel.SuspendLayout()
        Me.Pro_Tools_Tab_Main_TabControl_Panel.SuspendLayout()
        Me.Pro_Tools_Tab_Main_TabControl.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Finder_TabControl.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.TabPage27.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.Generator_Tab_Bulk_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Generator_Tab_TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Generator_Tab_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.Settings_Tab_Top_Menu_Panel.SuspendLayout()
        Me.Settings_Tab_Main_TabControl_Panel.SuspendLayout()
        Me.Settings_Tab_Main_TabControl.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.Settings_Tab_Activate_ESU_Panel.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.System_Tray_ContextMenuStrip.SuspendLayout()
        Me.Dead_PixelTab_Main_Panel.SuspendLayout()
        Me.Dead_PixelTab_Title_Panel.SuspendLayout()
        CType(Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dead_PixelTab_Start_Test_White_Color_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.AD_Holder_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Main_TabControl)
        Me.Panel1.Location = New System.Drawing.Point(177, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(821, 496)
        Me.Panel1.TabIndex = 0
        '
        'Main_TabControl
        '
        Me.Main_TabControl.Controls.Add(Me.TabPage19)
        Me.Main_TabControl.Controls.Add(Me.TabPage1)
        Me.Main_TabControl.Controls.Add(Me.TabPage2)
        Me.Main_TabControl.Controls.Add(Me.TabPage3)
        Me.Main_TabControl.Controls.Add(Me.TabPage4)
        Me.Main_TabControl.Controls.Add(Me.TabPage5)
        Me.Main_TabControl.Controls.Add(Me.TabPage8)
        Me.Main_TabControl.Controls.Add(Me.TabPage9)
        Me.Main_TabControl.Controls.Add(Me.TabPage10)
        Me.Main_TabControl.Controls.Add(Me.TabPage11)
        Me.Main_TabControl.Location = New System.Drawing.Point(-6, -7)
        Me.Main_TabControl.Name = "Main_TabControl"
        Me.Main_TabControl.SelectedIndex = 0
        Me.Main_TabControl.Size = New System.Drawing.Size(834, 515)
        Me.Main_TabControl.TabIndex = 0
        '
        'TabPage19
        '
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(826, 489)
        Me.TabPage19.TabIndex = 9
        Me.TabPage19.Text = "Blank"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel18)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(826, 489)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Home"
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(447, -17)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(33, 529)
        Me.Panel4.TabIndex = 4
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Home_Tab_Overview_Network_Label)
        Me.Panel2.Controls.Add(Me.Home_Tab_Overview_Drives_Label)
        Me.Panel2.Controls.Add(Me.Home_Tab_Overview_Motherboard_Label)
        Me.Panel2.Controls.Add(Me.Home_Tab_Overview_Memory_Label)
        Me.Panel2.Controls.Add(Me.Home_Tab_Overview_Graphics_Label)
        Me.Panel2.Controls.Add(Me.Home_Tab_Overview_CPU_Label)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Home_Tab_Overview_OS_Label)
        Me.Panel2.Location = New System.Drawing.Point(15, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(447, 471)
        Me.Panel2.TabIndex = 3
        '
        'Home_Tab_Overview_Network_Label
        '
        Me.Home_Tab_Overview_Network_Label.AutoSize = True
        Me.Home_Tab_Overview_Network_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Home_Tab_Overview_Network_Label.ForeColor = System.Drawing.Color.DimGray
        Me.Home_Tab_Overview_Network_Label.Location = New System.Drawing.Point(133, 294)
        Me.Home_Tab_Overview_Network_Label.Name = "Home_Tab_Overview_Network_Label"
        Me.Home_Tab_Overview_Network_Label.Size = New System.Drawing.Size(61, 17)
        Me.Home_Tab_Overview_Network_Label.TabIndex = 14
        Me.Home_Tab_Overview_Network_Label.Text = "Unknown"
        '
        'Home_Tab_Overview_Drives_Label
        '
        Me.Home_Tab_Overview_Drives_Label.AutoSize = True
        Me.Home_Tab_Overview_Drives_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Home_Tab_Overview_Drives_Label.ForeColor = System.Drawing.Color.DimGray
        Me.Home_Tab_Overview_Drives_Label.Location = New System.Drawing.Point(133, 344)
        Me.Home_Tab_Overview_Drives_Label.Name = "Home_Tab_Overview_Drives_Label"
        Me.Home_Tab_Overview_Drives_Label.Size = New System.Drawing.Size(61, 17)
        Me.Home_Tab_Overview_Drives_Label.TabIndex = 13
        Me.Home_Tab_Overview_Drives_Label.Text = "Unknown"
        '
        'Home_Tab_Overview_Motherboard_Label
        '
        Me.Home_Tab_Overview_Motherboard_Label.AutoSize = True
        Me.Home_Tab_Overview_Motherboard_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Home_Tab_Overview_Motherboard_Label.ForeColor = System.Drawing.Color.DimGray
        Me.Home_Tab_Overview_Motherboard_Label.Location = New System.Drawing.Point(133, 144)
        Me.Home_Tab_Overview_Motherboard_Label.Name = "Home_Tab_Overview_Motherboard_Label"
        Me.Home_Tab_Overview_Motherboard_Label.Size = New System.Drawing.Size(61, 17)
        Me.Home_Tab_Overview_Motherboard_Label.TabIndex = 12
        Me.Home_Tab_Overview_Motherboard_Label.Text = "Unknown"
        '
        'Home_Tab_Overview_Memory_Label
        '
        Me.Home_Tab_Overview_Memory_Label.AutoSize = True
        Me.Home_Tab_Overview_Memory_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Home_Tab_Overview_Memory_Label.ForeColor = System.Drawing.Color.DimGray
        Me.Home_Tab_Overview_Memory_Label.Location = New System.Drawing.Point(133, 194)
        Me.Home_Tab_Overview_Memory_Label.Name = "Home_Tab_Overview_Memory_Label"
        Me.Home_Tab_Overview_Memory_Label.Size = New System.Drawing.Size(61, 17)
        Me.Home_Tab_Overview_Memory_Label.TabIndex = 11
        Me.Home_Tab_Overview_Memory_Label.Text = "Unknown"
        '
        'Home_Tab_Overview_Graphics_Label
        '
        Me.Home_Tab_Overview_Graphics_Label.AutoSize = True
        Me.Home_Tab_Overview_Graphics_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Home_Tab_Overview_Graphics_Label.ForeColor = System.Drawing.Color.DimGray
        Me.Home_Tab_Overview_Graphics_Label.Location = New System.Drawing.Point(133, 244)
        Me.Home_Tab_Overview_Graphics_Label.Name = "Home_Tab_Overview_Graphics_Label"
        Me.Home_Tab_Overview_Graphics_Label.Size = New System.Drawing.Size(61, 17)
        Me.Home_Tab_Overview_Graphics_Label.TabIndex = 10
        Me.Home_Tab_Overview_Graphics_Label.Text = "Unknown"
        '
        'Home_Tab_Overview_CPU_Label
        '
        Me.Home_Tab_Overview_CPU_Label.AutoSize = True
        Me.Home_Tab_Overview_CPU_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Home_Tab_Overview_CPU_Label.ForeColor = System.Drawing.Color.DimGray
        Me.Home_Tab_Overview_CPU_Label.Location = New System.Drawing.Point(133, 94)
        Me.Home_Tab_Overview_CPU_Label.Name = "Home_Tab_Overview_CPU_Label"
        Me.Home_Tab_Overview_CPU_Label.Size = New System.Drawing.Size(61, 17)
        Me.Home_Tab_Overview_CPU_Label.TabIndex = 9
        Me.Home_Tab_Overview_CPU_Label.Text = "Unknown"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(15, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 17)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "Operating System:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(4, 15)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(130, 20)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "System Overview"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(15, 294)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 17)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "Network:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(15, 344)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 17)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "Drives:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(15, 244)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 17)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "Graphics:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(15, 144)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(92, 17)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Motherboard:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(15, 194)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 17)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Memory:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(15, 94)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(36, 17)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "CPU:"
        '
        'Home_Tab_Overview_OS_Label
        '
        Me.Home_Tab_Overview_OS_Label.AutoSize = True
        Me.Home_Tab_Overview_OS_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Home_Tab_Overview_OS_Label.ForeColor = System.Drawing.Color.DimGray
        Me.Home_Tab_Overview_OS_Label.Location = New System.Drawing.Point(133, 44)
        Me.Home_Tab_Overview_OS_Label.Name = "Home_Tab_Overview_OS_Label"
        Me.Home_Tab_Overview_OS_Label.Size = New System.Drawing.Size(61, 17)
        Me.Home_Tab_Overview_OS_Label.TabIndex = 0
        Me.Home_Tab_Overview_OS_Label.Text = "Unknown"
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.Home_Tab_Purchase_Button)
        Me.Panel18.Controls.Add(Me.PictureBox1)
        Me.Panel18.Location = New System.Drawing.Point(486, 2)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(330, 477)
        Me.Panel18.TabIndex = 28
        '
        'Home_Tab_Purchase_Button
        '
        Me.Home_Tab_Purchase_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Home_Tab_Purchase_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Home_Tab_Purchase_Button.Location = New System.Drawing.Point(33, 414)
        Me.Home_Tab_Purchase_Button.Name = "Home_Tab_Purchase_Button"
        Me.Home_Tab_Purchase_Button.Size = New System.Drawing.Size(262, 41)
        Me.Home_Tab_Purchase_Button.TabIndex = 27
        Me.Home_Tab_Purchase_Button.Text = "PURCHASE PRO"
        Me.Home_Tab_Purchase_Button.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.esu_upgrade_image
        Me.PictureBox1.Location = New System.Drawing.Point(-1, -3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(330, 481)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Silver
        Me.TabPage2.Controls.Add(Me.Clean_Tab_CheckedListBox_Exclude_Button)
        Me.TabPage2.Controls.Add(Me.Settings_Rename_Files_Before_Removing_CheckBox)
        Me.TabPage2.Controls.Add(Me.Clean_Tab_CheckedListBox_Include_Button)
        Me.TabPage2.Controls.Add(Me.Clean_Tab_Software_CheckedListBox)
        Me.TabPage2.Controls.Add(Me.Clean_Tab_CheckedListBox_Save_Button)
        Me.TabPage2.Controls.Add(Me.Clean_Tab_Shutdown_After_Clean_CheckBox)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Clean_Tab_Automatic_Clean_Detection_Label)
        Me.TabPage2.Controls.Add(Me.Panel6)
        Me.TabPage2.Controls.Add(Me.Clean_Tab_CheckedListBox_Software_Button)
        Me.TabPage2.Controls.Add(Me.Clean_Tab_CheckedListBox_Windows_Button)
        Me.TabPage2.Controls.Add(Me.Clean_Tab_CheckedListBox_Header_Label)
        Me.TabPage2.Controls.Add(Me.Clean_Tab_Current_Process_Info_Label)
        Me.TabPage2.Controls.Add(Me.Clean_Tab_Percent_Label)
        Me.TabPage2.Controls.Add(Me.Clean_Tab_CheckedListBox)
        Me.TabPage2.Controls.Add(Me.Clean_Tab_Analyze_Button)
        Me.TabPage2.Controls.Add(Me.Clean_Tab_Clean_Button)
        Me.TabPage2.Controls.Add(Me.Clean_Tab_ProgressBar)
        Me.TabPage2.Controls.Add(Me.Clean_Tab_RichTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(826, 489)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Clean"
        '
        'Clean_Tab_CheckedListBox_Exclude_Button
        '
        Me.Clean_Tab_CheckedListBox_Exclude_Button.BackColor = System.Drawing.SystemColors.Window
        Me.Clean_Tab_CheckedListBox_Exclude_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Clean_Tab_CheckedListBox_Exclude_Button.Font = New System.Drawing.Font("Segoe UI", 6.75!)
        Me.Clean_Tab_CheckedListBox_Exclude_Button.ForeColor = System.Drawing.Color.Black
        Me.Clean_Tab_CheckedListBox_Exclude_Button.Location = New System.Drawing.Point(108, 447)
        Me.Clean_Tab_CheckedListBox_Exclude_Button.Name = "Clean_Tab_CheckedListBox_Exclude_Button"
        Me.Clean_Tab_CheckedListBox_Exclude_Button.Size = New System.Drawing.Size(100, 33)
        Me.Clean_Tab_CheckedListBox_Exclude_Button.TabIndex = 30
        Me.Clean_Tab_CheckedListBox_Exclude_Button.Text = "Exclude"
        Me.Clean_Tab_CheckedListBox_Exclude_Button.UseVisualStyleBackColor = False
        '
        'Settings_Rename_Files_Before_Removing_CheckBox
        '
        Me.Settings_Rename_Files_Before_Removing_CheckBox.AutoSize = True
        Me.Settings_Rename_Files_Before_Removing_CheckBox.Location = New System.Drawing.Point(350, 465)
        Me.Settings_Rename_Files_Before_Removing_CheckBox.Name = "Settings_Rename_Files_Before_Removing_CheckBox"
        Me.Settings_Rename_Files_Before_Removing_CheckBox.Size = New System.Drawing.Size(174, 17)
        Me.Settings_Rename_Files_Before_Removing_CheckBox.TabIndex = 29
        Me.Settings_Rename_Files_Before_Removing_CheckBox.Text = "Rename files before deleting"
        Me.Settings_Rename_Files_Before_Removing_CheckBox.UseVisualStyleBackColor = True
        '
        'Clean_Tab_CheckedListBox_Include_Button
        '
        Me.Clean_Tab_CheckedListBox_Include_Button.BackColor = System.Drawing.SystemColors.Window
        Me.Clean_Tab_CheckedListBox_Include_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Clean_Tab_CheckedListBox_Include_Button.Font = New System.Drawing.Font("Segoe UI", 6.75!)
        Me.Clean_Tab_CheckedListBox_Include_Button.ForeColor = System.Drawing.Color.Black
        Me.Clean_Tab_CheckedListBox_Include_Button.Location = New System.Drawing.Point(8, 447)
        Me.Clean_Tab_CheckedListBox_Include_Button.Name = "Clean_Tab_CheckedListBox_Include_Button"
        Me.Clean_Tab_CheckedListBox_Include_Button.Size = New System.Drawing.Size(100, 33)
        Me.Clean_Tab_CheckedListBox_Include_Button.TabIndex = 18
        Me.Clean_Tab_CheckedListBox_Include_Button.Text = "Include"
        Me.Clean_Tab_CheckedListBox_Include_Button.UseVisualStyleBackColor = False
        '
        'Clean_Tab_Software_CheckedListBox
        '
        Me.Clean_Tab_Software_CheckedListBox.BackColor = System.Drawing.Color.White
        Me.Clean_Tab_Software_CheckedListBox.CheckOnClick = True
        Me.Clean_Tab_Software_CheckedListBox.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Clean_Tab_Software_CheckedListBox.FormattingEnabled = True
        Me.Clean_Tab_Software_CheckedListBox.Items.AddRange(New Object() {"Select/Deselect All", "Battle.net", "Blender", "Brave Browser Cache", "Brave Browser Login Data", "Brave Browser Session History", "Brave Browser Top Sites", "Brave Browser Visited Links", "Discord Cache", "Firefox Cache", "Firefox Form History", "Firefox Session History", "Google Chrome Cache", "Google Chrome Login Data", "Google Chrome Session History", "Google Chrome Top Sites", "Google Chrome Visited Links", "LibreOffice", "Microsoft Edge Cache", "Microsoft Edge Login Data", "Microsoft Edge Session History", "Microsoft Edge Top Sites", "Microsoft Edge Visited Links", "Microsoft Office Recent Files", "Microsoft OneDrive Cache", "Microsoft OneDrive Logs", "OBS Studio", "Opera Cache", "Opera Crash Reports", "Opera Login Data", "Opera Session History", "Opera Visited Links", "Razer Software", "Vivaldi Browser Cache", "Vivaldi Browser Login Data", "Vivaldi Browser Session History", "Vivaldi Browser Top Sites", "Vivaldi Browser Visited Links"})
        Me.Clean_Tab_Software_CheckedListBox.Location = New System.Drawing.Point(373, 19)
        Me.Clean_Tab_Software_CheckedListBox.Name = "Clean_Tab_Software_CheckedListBox"
        Me.Clean_Tab_Software_CheckedListBox.Size = New System.Drawing.Size(200, 361)
        Me.Clean_Tab_Software_CheckedListBox.TabIndex = 17
        Me.Clean_Tab_Software_CheckedListBox.Visible = False
        '
        'Clean_Tab_CheckedListBox_Save_Button
        '
        Me.Clean_Tab_CheckedListBox_Save_Button.BackColor = System.Drawing.SystemColors.Window
        Me.Clean_Tab_CheckedListBox_Save_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Clean_Tab_CheckedListBox_Save_Button.ForeColor = System.Drawing.Color.Black
        Me.Clean_Tab_CheckedListBox_Save_Button.Location = New System.Drawing.Point(8, 423)
        Me.Clean_Tab_CheckedListBox_Save_Button.Name = "Clean_Tab_CheckedListBox_Save_Button"
        Me.Clean_Tab_CheckedListBox_Save_Button.Size = New System.Drawing.Size(200, 24)
        Me.Clean_Tab_CheckedListBox_Save_Button.TabIndex = 16
        Me.Clean_Tab_CheckedListBox_Save_Button.Text = "Save Selections"
        Me.Clean_Tab_CheckedListBox_Save_Button.UseVisualStyleBackColor = False
        '
        'Clean_Tab_Shutdown_After_Clean_CheckBox
        '
        Me.Clean_Tab_Shutdown_After_Clean_CheckBox.AutoSize = True
        Me.Clean_Tab_Shutdown_After_Clean_CheckBox.Location = New System.Drawing.Point(212, 465)
        Me.Clean_Tab_Shutdown_After_Clean_CheckBox.Name = "Clean_Tab_Shutdown_After_Clean_CheckBox"
        Me.Clean_Tab_Shutdown_After_Clean_CheckBox.Size = New System.Drawing.Size(137, 17)
        Me.Clean_Tab_Shutdown_After_Clean_CheckBox.TabIndex = 15
        Me.Clean_Tab_Shutdown_After_Clean_CheckBox.Text = "Shutdown after clean"
        Me.Clean_Tab_Shutdown_After_Clean_CheckBox.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(350, 449)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Last Clean:"
        Me.Label9.Visible = False
        '
        'Clean_Tab_Automatic_Clean_Detection_Label
        '
        Me.Clean_Tab_Automatic_Clean_Detection_Label.AutoSize = True
        Me.Clean_Tab_Automatic_Clean_Detection_Label.Location = New System.Drawing.Point(209, 448)
        Me.Clean_Tab_Automatic_Clean_Detection_Label.Name = "Clean_Tab_Automatic_Clean_Detection_Label"

        InitializeCleanAndFilesTabs
        InitializeFilesAndProToolsTabs
        InitializeFinderGeneratorLaunchTabs
        InitializeSettingsRepairHomeTabs
        InitializeTitleBarTrayAndDeadPixelTab
    End Sub

End Class
