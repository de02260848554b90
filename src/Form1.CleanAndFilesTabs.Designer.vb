Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeCleanAndFilesTabs()
        Me.Clean_Tab_Automatic_Clean_Detection_Label.Size = New System.Drawing.Size(135, 13)
        Me.Clean_Tab_Automatic_Clean_Detection_Label.TabIndex = 13
        Me.Clean_Tab_Automatic_Clean_Detection_Label.Text = "Automatic Cleaning: OFF"
        'Panel6
        Me.Panel6.Location = New System.Drawing.Point(212, 5)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(532, 15)
        Me.Panel6.TabIndex = 12
        Me.Panel6.Visible = False
        'Clean_Tab_CheckedListBox_Software_Button
        Me.Clean_Tab_CheckedListBox_Software_Button.BackColor = System.Drawing.SystemColors.Window
        Me.Clean_Tab_CheckedListBox_Software_Button.FlatAppearance.BorderColor = System.Drawing.SystemColors.WindowFrame
        Me.Clean_Tab_CheckedListBox_Software_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Clean_Tab_CheckedListBox_Software_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Clean_Tab_CheckedListBox_Software_Button.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Clean_Tab_CheckedListBox_Software_Button.Location = New System.Drawing.Point(108, 390)
        Me.Clean_Tab_CheckedListBox_Software_Button.Name = "Clean_Tab_CheckedListBox_Software_Button"
        Me.Clean_Tab_CheckedListBox_Software_Button.Size = New System.Drawing.Size(100, 33)
        Me.Clean_Tab_CheckedListBox_Software_Button.TabIndex = 11
        Me.Clean_Tab_CheckedListBox_Software_Button.Text = "Software"
        Me.Clean_Tab_CheckedListBox_Software_Button.UseVisualStyleBackColor = False
        'Clean_Tab_CheckedListBox_Windows_Button
        Me.Clean_Tab_CheckedListBox_Windows_Button.BackColor = System.Drawing.SystemColors.Window
        Me.Clean_Tab_CheckedListBox_Windows_Button.FlatAppearance.BorderColor = System.Drawing.SystemColors.WindowFrame
        Me.Clean_Tab_CheckedListBox_Windows_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Clean_Tab_CheckedListBox_Windows_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Clean_Tab_CheckedListBox_Windows_Button.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Clean_Tab_CheckedListBox_Windows_Button.Location = New System.Drawing.Point(8, 390)
        Me.Clean_Tab_CheckedListBox_Windows_Button.Name = "Clean_Tab_CheckedListBox_Windows_Button"
        Me.Clean_Tab_CheckedListBox_Windows_Button.Size = New System.Drawing.Size(100, 33)
        Me.Clean_Tab_CheckedListBox_Windows_Button.TabIndex = 10
        Me.Clean_Tab_CheckedListBox_Windows_Button.Text = "Windows"
        Me.Clean_Tab_CheckedListBox_Windows_Button.UseVisualStyleBackColor = False
        'Clean_Tab_CheckedListBox_Header_Label
        Me.Clean_Tab_CheckedListBox_Header_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Clean_Tab_CheckedListBox_Header_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Clean_Tab_CheckedListBox_Header_Label.Location = New System.Drawing.Point(14, 5)
        Me.Clean_Tab_CheckedListBox_Header_Label.Name = "Clean_Tab_CheckedListBox_Header_Label"
        Me.Clean_Tab_CheckedListBox_Header_Label.Size = New System.Drawing.Size(180, 21)
        Me.Clean_Tab_CheckedListBox_Header_Label.TabIndex = 8
        Me.Clean_Tab_CheckedListBox_Header_Label.Text = "Windows"
        Me.Clean_Tab_CheckedListBox_Header_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Clean_Tab_Current_Process_Info_Label
        Me.Clean_Tab_Current_Process_Info_Label.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!)
        Me.Clean_Tab_Current_Process_Info_Label.ForeColor = System.Drawing.Color.Black
        Me.Clean_Tab_Current_Process_Info_Label.Location = New System.Drawing.Point(209, 431)
        Me.Clean_Tab_Current_Process_Info_Label.Name = "Clean_Tab_Current_Process_Info_Label"
        Me.Clean_Tab_Current_Process_Info_Label.Size = New System.Drawing.Size(309, 17)
        Me.Clean_Tab_Current_Process_Info_Label.TabIndex = 7
        Me.Clean_Tab_Current_Process_Info_Label.Text = "Currently Cleaning:"
        Me.Clean_Tab_Current_Process_Info_Label.Visible = False
        'Clean_Tab_Percent_Label
        Me.Clean_Tab_Percent_Label.AutoSize = True
        Me.Clean_Tab_Percent_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Clean_Tab_Percent_Label.Location = New System.Drawing.Point(418, 448)
        Me.Clean_Tab_Percent_Label.Name = "Clean_Tab_Percent_Label"
        Me.Clean_Tab_Percent_Label.Size = New System.Drawing.Size(15, 17)
        Me.Clean_Tab_Percent_Label.TabIndex = 6
        Me.Clean_Tab_Percent_Label.Text = "0"
        Me.Clean_Tab_Percent_Label.Visible = False
        'Clean_Tab_CheckedListBox
        Me.Clean_Tab_CheckedListBox.BackColor = System.Drawing.Color.White
        Me.Clean_Tab_CheckedListBox.CheckOnClick = True
        Me.Clean_Tab_CheckedListBox.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Clean_Tab_CheckedListBox.FormattingEnabled = True
        Me.Clean_Tab_CheckedListBox.HorizontalScrollbar = True
        Me.Clean_Tab_CheckedListBox.Items.AddRange(New Object() {"Select/Deselect All", "Clipboard", "Crash Dump Files", "Delivery Optimisation Files", "DirectX Shader Cache", "DNS Cache", "Downloaded Program Files", "Prefetch Files", "Recent Files", "Recycle Bin", "Temporary Files", "Thumbnail Cache", "Windows Cryptnet Url Cache", "Windows Data Usage", "Windows Defender Backup Files", "Windows Error Report Archive", "Windows Log Files", "Custom Locations"})
        Me.Clean_Tab_CheckedListBox.Location = New System.Drawing.Point(8, 29)
        Me.Clean_Tab_CheckedListBox.Name = "Clean_Tab_CheckedListBox"
        Me.Clean_Tab_CheckedListBox.Size = New System.Drawing.Size(200, 361)
        Me.Clean_Tab_CheckedListBox.TabIndex = 5
        'Clean_Tab_Analyze_Button
        Me.Clean_Tab_Analyze_Button.FlatAppearance.BorderSize = 0
        Me.Clean_Tab_Analyze_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Clean_Tab_Analyze_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clean_Tab_Analyze_Button.ForeColor = System.Drawing.Color.White
        Me.Clean_Tab_Analyze_Button.Location = New System.Drawing.Point(524, 435)
        Me.Clean_Tab_Analyze_Button.Name = "Clean_Tab_Analyze_Button"
        Me.Clean_Tab_Analyze_Button.Size = New System.Drawing.Size(145, 45)
        Me.Clean_Tab_Analyze_Button.TabIndex = 4
        Me.Clean_Tab_Analyze_Button.Text = "Analyze"
        Me.Clean_Tab_Analyze_Button.UseVisualStyleBackColor = True
        'Clean_Tab_Clean_Button
        Me.Clean_Tab_Clean_Button.FlatAppearance.BorderSize = 0
        Me.Clean_Tab_Clean_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Clean_Tab_Clean_Button.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clean_Tab_Clean_Button.ForeColor = System.Drawing.Color.White
        Me.Clean_Tab_Clean_Button.Location = New System.Drawing.Point(675, 435)
        Me.Clean_Tab_Clean_Button.Name = "Clean_Tab_Clean_Button"
        Me.Clean_Tab_Clean_Button.Size = New System.Drawing.Size(145, 45)
        Me.Clean_Tab_Clean_Button.TabIndex = 3
        Me.Clean_Tab_Clean_Button.Text = "Clean"
        Me.Clean_Tab_Clean_Button.UseVisualStyleBackColor = True
        'Clean_Tab_ProgressBar
        Me.Clean_Tab_ProgressBar.Location = New System.Drawing.Point(212, 414)
        Me.Clean_Tab_ProgressBar.Name = "Clean_Tab_ProgressBar"
        Me.Clean_Tab_ProgressBar.Size = New System.Drawing.Size(608, 15)
        Me.Clean_Tab_ProgressBar.TabIndex = 2
        'Clean_Tab_RichTextBox
        Me.Clean_Tab_RichTextBox.BackColor = System.Drawing.Color.White
        Me.Clean_Tab_RichTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Clean_Tab_RichTextBox.ContextMenuStrip = Me.Clean_Tab_RichTextBox_ContextMenuStrip
        Me.Clean_Tab_RichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.Clean_Tab_RichTextBox.Font = New System.Drawing.Font("Segoe UI", 6.75!)
        Me.Clean_Tab_RichTextBox.Location = New System.Drawing.Point(212, 28)
        Me.Clean_Tab_RichTextBox.Name = "Clean_Tab_RichTextBox"
        Me.Clean_Tab_RichTextBox.ReadOnly = True
        Me.Clean_Tab_RichTextBox.Size = New System.Drawing.Size(608, 379)
        Me.Clean_Tab_RichTextBox.TabIndex = 1
        Me.Clean_Tab_RichTextBox.Text = ""
        Me.Clean_Tab_RichTextBox.WordWrap = False
        'Clean_Tab_RichTextBox_ContextMenuStrip
        Me.Clean_Tab_RichTextBox_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenLocationToolStripMenuItem, Me.CopyLocationToolStripMenuItem})
        Me.Clean_Tab_RichTextBox_ContextMenuStrip.Name = "Clean_Tab_RichTextBox_ContextMenuStrip"
        Me.Clean_Tab_RichTextBox_ContextMenuStrip.ShowImageMargin = False
        Me.Clean_Tab_RichTextBox_ContextMenuStrip.Size = New System.Drawing.Size(128, 48)
        'OpenLocationToolStripMenuItem
        Me.OpenLocationToolStripMenuItem.Name = "OpenLocationToolStripMenuItem"
        Me.OpenLocationToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.OpenLocationToolStripMenuItem.Text = "Open Location"
        'CopyLocationToolStripMenuItem
        Me.CopyLocationToolStripMenuItem.Name = "CopyLocationToolStripMenuItem"
        Me.CopyLocationToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.CopyLocationToolStripMenuItem.Text = "Copy Location"
        'TabPage3
        Me.TabPage3.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage3.Controls.Add(Me.Unlocker_Tab_Top_Menu_Panel)
        Me.TabPage3.Controls.Add(Me.Unlocker_TabControl_Panel)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(826, 489)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Unlocker & Files"
        'Unlocker_Tab_Top_Menu_Panel
        Me.Unlocker_Tab_Top_Menu_Panel.Controls.Add(Me.Unlocker_TabControl_LargeFolders_Label)
        Me.Unlocker_Tab_Top_Menu_Panel.Controls.Add(Me.Unlocker_TabControl_RenameFiles_Label)
        Me.Unlocker_Tab_Top_Menu_Panel.Controls.Add(Me.Unlocker_TabControl_RenameFolders_Label)
        Me.Unlocker_Tab_Top_Menu_Panel.Controls.Add(Me.Unlocker_TabControl_Unlock_Folders_Label)
        Me.Unlocker_Tab_Top_Menu_Panel.Controls.Add(Me.Unlocker_TabControl_Watermark_Label)
        Me.Unlocker_Tab_Top_Menu_Panel.Controls.Add(Me.Unlocker_TabControl_Unlock_Files_Label)
        Me.Unlocker_Tab_Top_Menu_Panel.Controls.Add(Me.Unlocker_TabControl_Image_Size_Label)
        Me.Unlocker_Tab_Top_Menu_Panel.Location = New System.Drawing.Point(-17, -12)
        Me.Unlocker_Tab_Top_Menu_Panel.Name = "Unlocker_Tab_Top_Menu_Panel"
        Me.Unlocker_Tab_Top_Menu_Panel.Size = New System.Drawing.Size(857, 63)
        Me.Unlocker_Tab_Top_Menu_Panel.TabIndex = 24
        'Unlocker_TabControl_LargeFolders_Label
        Me.Unlocker_TabControl_LargeFolders_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unlocker_TabControl_LargeFolders_Label.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_TabControl_LargeFolders_Label.Location = New System.Drawing.Point(723, 17)
        Me.Unlocker_TabControl_LargeFolders_Label.Name = "Unlocker_TabControl_LargeFolders_Label"
        Me.Unlocker_TabControl_LargeFolders_Label.Size = New System.Drawing.Size(110, 40)
        Me.Unlocker_TabControl_LargeFolders_Label.TabIndex = 26
        Me.Unlocker_TabControl_LargeFolders_Label.Text = "Large Folders"
        Me.Unlocker_TabControl_LargeFolders_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Unlocker_TabControl_RenameFiles_Label
        Me.Unlocker_TabControl_RenameFiles_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unlocker_TabControl_RenameFiles_Label.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_TabControl_RenameFiles_Label.Location = New System.Drawing.Point(607, 17)
        Me.Unlocker_TabControl_RenameFiles_Label.Name = "Unlocker_TabControl_RenameFiles_Label"
        Me.Unlocker_TabControl_RenameFiles_Label.Size = New System.Drawing.Size(110, 40)
        Me.Unlocker_TabControl_RenameFiles_Label.TabIndex = 25
        Me.Unlocker_TabControl_RenameFiles_Label.Text = "Rename Files"
        Me.Unlocker_TabControl_RenameFiles_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Unlocker_TabControl_RenameFolders_Label
        Me.Unlocker_TabControl_RenameFolders_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unlocker_TabControl_RenameFolders_Label.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_TabControl_RenameFolders_Label.Location = New System.Drawing.Point(491, 17)
        Me.Unlocker_TabControl_RenameFolders_Label.Name = "Unlocker_TabControl_RenameFolders_Label"
        Me.Unlocker_TabControl_RenameFolders_Label.Size = New System.Drawing.Size(110, 40)
        Me.Unlocker_TabControl_RenameFolders_Label.TabIndex = 24
        Me.Unlocker_TabControl_RenameFolders_Label.Text = "Rename Folders"
        Me.Unlocker_TabControl_RenameFolders_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Unlocker_TabControl_Unlock_Folders_Label
        Me.Unlocker_TabControl_Unlock_Folders_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unlocker_TabControl_Unlock_Folders_Label.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_TabControl_Unlock_Folders_Label.Location = New System.Drawing.Point(27, 17)
        Me.Unlocker_TabControl_Unlock_Folders_Label.Name = "Unlocker_TabControl_Unlock_Folders_Label"
        Me.Unlocker_TabControl_Unlock_Folders_Label.Size = New System.Drawing.Size(110, 40)
        Me.Unlocker_TabControl_Unlock_Folders_Label.TabIndex = 20
        Me.Unlocker_TabControl_Unlock_Folders_Label.Text = "Unlock Folders"
        Me.Unlocker_TabControl_Unlock_Folders_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Unlocker_TabControl_Watermark_Label
        Me.Unlocker_TabControl_Watermark_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unlocker_TabControl_Watermark_Label.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_TabControl_Watermark_Label.Location = New System.Drawing.Point(375, 17)
        Me.Unlocker_TabControl_Watermark_Label.Name = "Unlocker_TabControl_Watermark_Label"
        Me.Unlocker_TabControl_Watermark_Label.Size = New System.Drawing.Size(110, 40)
        Me.Unlocker_TabControl_Watermark_Label.TabIndex = 23
        Me.Unlocker_TabControl_Watermark_Label.Text = "Watermark"
        Me.Unlocker_TabControl_Watermark_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Unlocker_TabControl_Unlock_Files_Label
        Me.Unlocker_TabControl_Unlock_Files_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unlocker_TabControl_Unlock_Files_Label.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_TabControl_Unlock_Files_Label.Location = New System.Drawing.Point(143, 17)
        Me.Unlocker_TabControl_Unlock_Files_Label.Name = "Unlocker_TabControl_Unlock_Files_Label"
        Me.Unlocker_TabControl_Unlock_Files_Label.Size = New System.Drawing.Size(110, 40)
        Me.Unlocker_TabControl_Unlock_Files_Label.TabIndex = 21
        Me.Unlocker_TabControl_Unlock_Files_Label.Text = "Unlock Files"
        Me.Unlocker_TabControl_Unlock_Files_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Unlocker_TabControl_Image_Size_Label
        Me.Unlocker_TabControl_Image_Size_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unlocker_TabControl_Image_Size_Label.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_TabControl_Image_Size_Label.Location = New System.Drawing.Point(259, 17)
        Me.Unlocker_TabControl_Image_Size_Label.Name = "Unlocker_TabControl_Image_Size_Label"
        Me.Unlocker_TabControl_Image_Size_Label.Size = New System.Drawing.Size(110, 40)
        Me.Unlocker_TabControl_Image_Size_Label.TabIndex = 22
        Me.Unlocker_TabControl_Image_Size_Label.Text = "Image Size"
        Me.Unlocker_TabControl_Image_Size_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Unlocker_TabControl_Panel
        Me.Unlocker_TabControl_Panel.Controls.Add(Me.Unlocker_TabControl)
        Me.Unlocker_TabControl_Panel.Location = New System.Drawing.Point(-3, 57)
        Me.Unlocker_TabControl_Panel.Name = "Unlocker_TabControl_Panel"
        Me.Unlocker_TabControl_Panel.Size = New System.Drawing.Size(859, 437)
        Me.Unlocker_TabControl_Panel.TabIndex = 19
        'Unlocker_TabControl
        Me.Unlocker_TabControl.Controls.Add(Me.TabPage12)
        Me.Unlocker_TabControl.Controls.Add(Me.TabPage13)
        Me.Unlocker_TabControl.Controls.Add(Me.TabPage14)
        Me.Unlocker_TabControl.Controls.Add(Me.TabPage15)
        Me.Unlocker_TabControl.Controls.Add(Me.TabPage16)
        Me.Unlocker_TabControl.Controls.Add(Me.TabPage17)
        Me.Unlocker_TabControl.Controls.Add(Me.TabPage18)
        Me.Unlocker_TabControl.Location = New System.Drawing.Point(-8, -9)
        Me.Unlocker_TabControl.Name = "Unlocker_TabControl"
        Me.Unlocker_TabControl.SelectedIndex = 0
        Me.Unlocker_TabControl.Size = New System.Drawing.Size(848, 455)
        Me.Unlocker_TabControl.TabIndex = 18
        'TabPage12
        Me.TabPage12.BackColor = System.Drawing.Color.White
        Me.TabPage12.Controls.Add(Me.Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button)
        Me.TabPage12.Controls.Add(Me.Unlocker_Tab_UnlockFolder_Bulk_Manually_Add_Folder_Button)
        Me.TabPage12.Controls.Add(Me.Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button)
        Me.TabPage12.Controls.Add(Me.Panel7)
        Me.TabPage12.Controls.Add(Me.Unlocker_Tab_Bulk_Finished_Label)
        Me.TabPage12.Controls.Add(Me.Label5)
        Me.TabPage12.Controls.Add(Me.Unlocker_Tab_TextBox)
        Me.TabPage12.Controls.Add(Me.Unlocker_Tab_Browse_Button)
        Me.TabPage12.Controls.Add(Me.Unlocker_Tab_Unlock_Button)
        Me.TabPage12.Controls.Add(Me.Unlocker_Tab_Bulk_Unlock_Folders_Button)
        Me.TabPage12.Controls.Add(Me.Unlocker_Tab_Finished_Label)
        Me.TabPage12.Controls.Add(Me.Unlocker_Tab_Info_Label)
        Me.TabPage12.Controls.Add(Me.Unlocker_Tab_Add_Folder_Button)
        Me.TabPage12.Controls.Add(Me.Label11)
        Me.TabPage12.Controls.Add(Me.Unlocker_Tab_Folders_ListBox)
        Me.TabPage12.Controls.Add(Me.Label12)
        Me.TabPage12.Controls.Add(Me.Label13)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(840, 429)
        Me.TabPage12.TabIndex = 0
        Me.TabPage12.Text = "TabPage12"
        'Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button
        Me.Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button.Enabled = False
        Me.Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button.Location = New System.Drawing.Point(184, 393)
        Me.Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button.Name = "Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button"
        Me.Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button.Size = New System.Drawing.Size(72, 32)
        Me.Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button.TabIndex = 70
        Me.Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button.Text = "Clear List"
        Me.Unlocker_Tab_UnlockFolder_Bulk_Clear_List_Button.UseVisualStyleBackColor = False
        'Unlocker_Tab_UnlockFolder_Bulk_Manually_Add_Folder_Button
        Me.Unlocker_Tab_UnlockFolder_Bulk_Manually_Add_Folder_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_UnlockFolder_Bulk_Manually_Add_Folder_Button.Enabled = False
        Me.Unlocker_Tab_UnlockFolder_Bulk_Manually_Add_Folder_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_UnlockFolder_Bulk_Manually_Add_Folder_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_UnlockFolder_Bulk_Manually_Add_Folder_Button.Location = New System.Drawing.Point(15, 393)
        Me.Unlocker_Tab_UnlockFolder_Bulk_Manually_Add_Folder_Button.Name = "Unlocker_Tab_UnlockFolder_Bulk_Manually_Add_Folder_Button"
        Me.Unlocker_Tab_UnlockFolder_Bulk_Manually_Add_Folder_Button.Size = New System.Drawing.Size(163, 32)
        Me.Unlocker_Tab_UnlockFolder_Bulk_Manually_Add_Folder_Button.TabIndex = 69
        Me.Unlocker_Tab_UnlockFolder_Bulk_Manually_Add_Folder_Button.Text = "Manually Add Folder(s)"
        Me.Unlocker_Tab_UnlockFolder_Bulk_Manually_Add_Folder_Button.UseVisualStyleBackColor = False
        'Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button
        Me.Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button.Enabled = False
        Me.Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button.Location = New System.Drawing.Point(570, 393)
        Me.Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button.Name = "Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button"
        Me.Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button.Size = New System.Drawing.Size(109, 32)
        Me.Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button.TabIndex = 18
        Me.Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button.Text = "Remove Folder(s)"
        Me.Unlocker_Tab_UnlockFolder_Bulk_Remove_Folder_Button.UseVisualStyleBackColor = False
        'Panel7
        Me.Panel7.Location = New System.Drawing.Point(-19, 116)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(884, 30)
        Me.Panel7.TabIndex = 17
        'Unlocker_Tab_Bulk_Finished_Label
        Me.Unlocker_Tab_Bulk_Finished_Label.AutoSize = True
        Me.Unlocker_Tab_Bulk_Finished_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Unlocker_Tab_Bulk_Finished_Label.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Bulk_Finished_Label.Location = New System.Drawing.Point(774, 432)
        Me.Unlocker_Tab_Bulk_Finished_Label.Name = "Unlocker_Tab_Bulk_Finished_Label"
        Me.Unlocker_Tab_Bulk_Finished_Label.Size = New System.Drawing.Size(51, 13)
        Me.Unlocker_Tab_Bulk_Finished_Label.TabIndex = 15
        Me.Unlocker_Tab_Bulk_Finished_Label.Text = "Finished"
        Me.Unlocker_Tab_Bulk_Finished_Label.Visible = False
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(16, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(365, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Browse for the folder that you would like to unlock then click Unlock."
        'Unlocker_Tab_TextBox
        Me.Unlocker_Tab_TextBox.Location = New System.Drawing.Point(19, 50)
        Me.Unlocker_Tab_TextBox.Name = "Unlocker_Tab_TextBox"
        Me.Unlocker_Tab_TextBox.Size = New System.Drawing.Size(576, 22)
        Me.Unlocker_Tab_TextBox.TabIndex = 0
        'Unlocker_Tab_Browse_Button
        Me.Unlocker_Tab_Browse_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Browse_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Browse_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Browse_Button.Location = New System.Drawing.Point(601, 40)
        Me.Unlocker_Tab_Browse_Button.Name = "Unlocker_Tab_Browse_Button"
        Me.Unlocker_Tab_Browse_Button.Size = New System.Drawing.Size(109, 40)
        Me.Unlocker_Tab_Browse_Button.TabIndex = 1
        Me.Unlocker_Tab_Browse_Button.Text = "Browse"
        Me.Unlocker_Tab_Browse_Button.UseVisualStyleBackColor = False
        'Unlocker_Tab_Unlock_Button
        Me.Unlocker_Tab_Unlock_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Unlock_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Unlock_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Unlock_Button.Location = New System.Drawing.Point(716, 40)
        Me.Unlocker_Tab_Unlock_Button.Name = "Unlocker_Tab_Unlock_Button"
        Me.Unlocker_Tab_Unlock_Button.Size = New System.Drawing.Size(109, 40)
        Me.Unlocker_Tab_Unlock_Button.TabIndex = 2
        Me.Unlocker_Tab_Unlock_Button.Text = "Unlock"
        Me.Unlocker_Tab_Unlock_Button.UseVisualStyleBackColor = False
        'Unlocker_Tab_Bulk_Unlock_Folders_Button
        Me.Unlocker_Tab_Bulk_Unlock_Folders_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Bulk_Unlock_Folders_Button.Enabled = False
        Me.Unlocker_Tab_Bulk_Unlock_Folders_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Bulk_Unlock_Folders_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Bulk_Unlock_Folders_Button.Location = New System.Drawing.Point(685, 393)
        Me.Unlocker_Tab_Bulk_Unlock_Folders_Button.Name = "Unlocker_Tab_Bulk_Unlock_Folders_Button"
        Me.Unlocker_Tab_Bulk_Unlock_Folders_Button.Size = New System.Drawing.Size(140, 32)
        Me.Unlocker_Tab_Bulk_Unlock_Folders_Button.TabIndex = 13
        Me.Unlocker_Tab_Bulk_Unlock_Folders_Button.Text = "Unlock Folder(s)"
        Me.Unlocker_Tab_Bulk_Unlock_Folders_Button.UseVisualStyleBackColor = False
        'Unlocker_Tab_Finished_Label
        Me.Unlocker_Tab_Finished_Label.AutoSize = True
        Me.Unlocker_Tab_Finished_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Unlocker_Tab_Finished_Label.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Finished_Label.Location = New System.Drawing.Point(774, 86)
        Me.Unlocker_Tab_Finished_Label.Name = "Unlocker_Tab_Finished_Label"
        Me.Unlocker_Tab_Finished_Label.Size = New System.Drawing.Size(51, 13)
        Me.Unlocker_Tab_Finished_Label.TabIndex = 4
        Me.Unlocker_Tab_Finished_Label.Text = "Finished"
        Me.Unlocker_Tab_Finished_Label.Visible = False
        'Unlocker_Tab_Info_Label
        Me.Unlocker_Tab_Info_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Unlocker_Tab_Info_Label.ForeColor = System.Drawing.Color.Crimson
        Me.Unlocker_Tab_Info_Label.Location = New System.Drawing.Point(19, 85)
        Me.Unlocker_Tab_Info_Label.Name = "Unlocker_Tab_Info_Label"
        Me.Unlocker_Tab_Info_Label.Size = New System.Drawing.Size(618, 34)
        Me.Unlocker_Tab_Info_Label.TabIndex = 5
        Me.Unlocker_Tab_Info_Label.Text = "If you are not running ESU as an administrator, if you are still unable to access" &
    " the folder aftering clicking unlock then try running the program with administr" &
    "ator rights."
        Me.Unlocker_Tab_Info_Label.Visible = False
        'Unlocker_Tab_Add_Folder_Button
        Me.Unlocker_Tab_Add_Folder_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Add_Folder_Button.Enabled = False
        Me.Unlocker_Tab_Add_Folder_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Add_Folder_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Add_Folder_Button.Location = New System.Drawing.Point(455, 393)
        Me.Unlocker_Tab_Add_Folder_Button.Name = "Unlocker_Tab_Add_Folder_Button"
        Me.Unlocker_Tab_Add_Folder_Button.Size = New System.Drawing.Size(109, 32)
        Me.Unlocker_Tab_Add_Folder_Button.TabIndex = 12
        Me.Unlocker_Tab_Add_Folder_Button.Text = "Add Folder"
        Me.Unlocker_Tab_Add_Folder_Button.UseVisualStyleBackColor = False
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(12, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(92, 15)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Unlock a folder"
        'Unlocker_Tab_Folders_ListBox
        Me.Unlocker_Tab_Folders_ListBox.Enabled = False
        Me.Unlocker_Tab_Folders_ListBox.FormattingEnabled = True
        Me.Unlocker_Tab_Folders_ListBox.Location = New System.Drawing.Point(15, 175)
        Me.Unlocker_Tab_Folders_ListBox.Name = "Unlocker_Tab_Folders_ListBox"
        Me.Unlocker_Tab_Folders_ListBox.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.Unlocker_Tab_Folders_ListBox.Size = New System.Drawing.Size(810, 212)
        Me.Unlocker_Tab_Folders_ListBox.TabIndex = 9
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(12, 155)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(117, 15)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Bulk Unlock Folders"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.Orange
        Me.Label13.Location = New System.Drawing.Point(135, 157)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Pro Feature"
        'TabPage13
        Me.TabPage13.BackColor = System.Drawing.Color.White
        Me.TabPage13.Controls.Add(Me.Unlocker_Tab_UnlockFiles_Clear_List_Button)
        Me.TabPage13.Controls.Add(Me.Unlocker_Tab_Manually_Add_Files_Unlock_Files_Button)
        Me.TabPage13.Controls.Add(Me.Unlocker_Tab_Bulk_Unlock_Files_Button)
        Me.TabPage13.Controls.Add(Me.Unlocker_Tab_Unlock_Files_Bulk_Finished_Label)
        Me.TabPage13.Controls.Add(Me.Unlocker_Tab_Add_Files_Unlock_Files_Button)
        Me.TabPage13.Controls.Add(Me.Unlocker_Tab_Files_Unlock_Files_ListBox)
        Me.TabPage13.Controls.Add(Me.Unlocker_Tab_Remove_Unlock_Files_Button)
        Me.TabPage13.Controls.Add(Me.Label45)
        Me.TabPage13.Controls.Add(Me.Label46)
        Me.TabPage13.Controls.Add(Me.Panel15)
        Me.TabPage13.Controls.Add(Me.Label40)
        Me.TabPage13.Controls.Add(Me.Unlocker_Tab_Unlock_File_TextBox)
        Me.TabPage13.Controls.Add(Me.Unlocker_Tab_Browse_Unlock_File_Button)
        Me.TabPage13.Controls.Add(Me.Unlocker_Tab_Unlock_Unlock_File_Button)
        Me.TabPage13.Controls.Add(Me.Unlocker_Tab_Unlock_Files_Finished_Label)
        Me.TabPage13.Controls.Add(Me.Label43)
        Me.TabPage13.Controls.Add(Me.Label44)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(840, 429)
        Me.TabPage13.TabIndex = 1
        Me.TabPage13.Text = "TabPage13"
        'Unlocker_Tab_UnlockFiles_Clear_List_Button
        Me.Unlocker_Tab_UnlockFiles_Clear_List_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_UnlockFiles_Clear_List_Button.Enabled = False
        Me.Unlocker_Tab_UnlockFiles_Clear_List_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_UnlockFiles_Clear_List_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_UnlockFiles_Clear_List_Button.Location = New System.Drawing.Point(184, 393)
        Me.Unlocker_Tab_UnlockFiles_Clear_List_Button.Name = "Unlocker_Tab_UnlockFiles_Clear_List_Button"
        Me.Unlocker_Tab_UnlockFiles_Clear_List_Button.Size = New System.Drawing.Size(72, 32)
        Me.Unlocker_Tab_UnlockFiles_Clear_List_Button.TabIndex = 71
        Me.Unlocker_Tab_UnlockFiles_Clear_List_Button.Text = "Clear List"
        Me.Unlocker_Tab_UnlockFiles_Clear_List_Button.UseVisualStyleBackColor = False
        'Unlocker_Tab_Manually_Add_Files_Unlock_Files_Button
        Me.Unlocker_Tab_Manually_Add_Files_Unlock_Files_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Manually_Add_Files_Unlock_Files_Button.Enabled = False
        Me.Unlocker_Tab_Manually_Add_Files_Unlock_Files_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Manually_Add_Files_Unlock_Files_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Manually_Add_Files_Unlock_Files_Button.Location = New System.Drawing.Point(15, 393)
        Me.Unlocker_Tab_Manually_Add_Files_Unlock_Files_Button.Name = "Unlocker_Tab_Manually_Add_Files_Unlock_Files_Button"
        Me.Unlocker_Tab_Manually_Add_Files_Unlock_Files_Button.Size = New System.Drawing.Size(163, 32)
        Me.Unlocker_Tab_Manually_Add_Files_Unlock_Files_Button.TabIndex = 68
        Me.Unlocker_Tab_Manually_Add_Files_Unlock_Files_Button.Text = "Manually Add File(s)"
        Me.Unlocker_Tab_Manually_Add_Files_Unlock_Files_Button.UseVisualStyleBackColor = False
        'Unlocker_Tab_Bulk_Unlock_Files_Button
        Me.Unlocker_Tab_Bulk_Unlock_Files_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Bulk_Unlock_Files_Button.Enabled = False
        Me.Unlocker_Tab_Bulk_Unlock_Files_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Bulk_Unlock_Files_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Bulk_Unlock_Files_Button.Location = New System.Drawing.Point(716, 393)
        Me.Unlocker_Tab_Bulk_Unlock_Files_Button.Name = "Unlocker_Tab_Bulk_Unlock_Files_Button"
        Me.Unlocker_Tab_Bulk_Unlock_Files_Button.Size = New System.Drawing.Size(109, 32)
        Me.Unlocker_Tab_Bulk_Unlock_Files_Button.TabIndex = 67
        Me.Unlocker_Tab_Bulk_Unlock_Files_Button.Text = "Unlock File(s)"
        Me.Unlocker_Tab_Bulk_Unlock_Files_Button.UseVisualStyleBackColor = False
        'Unlocker_Tab_Unlock_Files_Bulk_Finished_Label
        Me.Unlocker_Tab_Unlock_Files_Bulk_Finished_Label.AutoSize = True
        Me.Unlocker_Tab_Unlock_Files_Bulk_Finished_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Unlocker_Tab_Unlock_Files_Bulk_Finished_Label.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Unlock_Files_Bulk_Finished_Label.Location = New System.Drawing.Point(774, 432)
        Me.Unlocker_Tab_Unlock_Files_Bulk_Finished_Label.Name = "Unlocker_Tab_Unlock_Files_Bulk_Finished_Label"
        Me.Unlocker_Tab_Unlock_Files_Bulk_Finished_Label.Size = New System.Drawing.Size(51, 13)
        Me.Unlocker_Tab_Unlock_Files_Bulk_Finished_Label.TabIndex = 64
        Me.Unlocker_Tab_Unlock_Files_Bulk_Finished_Label.Text = "Finished"
        Me.Unlocker_Tab_Unlock_Files_Bulk_Finished_Label.Visible = False
        'Unlocker_Tab_Add_Files_Unlock_Files_Button
        Me.Unlocker_Tab_Add_Files_Unlock_Files_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Add_Files_Unlock_Files_Button.Enabled = False
        Me.Unlocker_Tab_Add_Files_Unlock_Files_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Add_Files_Unlock_Files_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Add_Files_Unlock_Files_Button.Location = New System.Drawing.Point(486, 393)
        Me.Unlocker_Tab_Add_Files_Unlock_Files_Button.Name = "Unlocker_Tab_Add_Files_Unlock_Files_Button"
        Me.Unlocker_Tab_Add_Files_Unlock_Files_Button.Size = New System.Drawing.Size(109, 32)
        Me.Unlocker_Tab_Add_Files_Unlock_Files_Button.TabIndex = 63
        Me.Unlocker_Tab_Add_Files_Unlock_Files_Button.Text = "Add File(s)"
        Me.Unlocker_Tab_Add_Files_Unlock_Files_Button.UseVisualStyleBackColor = False
        'Unlocker_Tab_Files_Unlock_Files_ListBox
        Me.Unlocker_Tab_Files_Unlock_Files_ListBox.Enabled = False
        Me.Unlocker_Tab_Files_Unlock_Files_ListBox.FormattingEnabled = True
        Me.Unlocker_Tab_Files_Unlock_Files_ListBox.Location = New System.Drawing.Point(15, 175)
        Me.Unlocker_Tab_Files_Unlock_Files_ListBox.Name = "Unlocker_Tab_Files_Unlock_Files_ListBox"
        Me.Unlocker_Tab_Files_Unlock_Files_ListBox.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.Unlocker_Tab_Files_Unlock_Files_ListBox.Size = New System.Drawing.Size(810, 212)
        Me.Unlocker_Tab_Files_Unlock_Files_ListBox.TabIndex = 61
        'Unlocker_Tab_Remove_Unlock_Files_Button
        Me.Unlocker_Tab_Remove_Unlock_Files_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Remove_Unlock_Files_Button.Enabled = False
        Me.Unlocker_Tab_Remove_Unlock_Files_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Remove_Unlock_Files_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Remove_Unlock_Files_Button.Location = New System.Drawing.Point(601, 393)
        Me.Unlocker_Tab_Remove_Unlock_Files_Button.Name = "Unlocker_Tab_Remove_Unlock_Files_Button"
        Me.Unlocker_Tab_Remove_Unlock_Files_Button.Size = New System.Drawing.Size(109, 32)
        Me.Unlocker_Tab_Remove_Unlock_Files_Button.TabIndex = 62
        Me.Unlocker_Tab_Remove_Unlock_Files_Button.Text = "Remove File(s)"
        Me.Unlocker_Tab_Remove_Unlock_Files_Button.UseVisualStyleBackColor = False
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(12, 155)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(100, 15)
        Me.Label45.TabIndex = 59
        Me.Label45.Text = "Unlock Files PRO"
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label46.ForeColor = System.Drawing.Color.Orange
        Me.Label46.Location = New System.Drawing.Point(118, 156)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(67, 13)
        Me.Label46.TabIndex = 60
        Me.Label46.Text = "Pro Feature"
        'Panel15
        Me.Panel15.Location = New System.Drawing.Point(-23, 116)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(981, 30)
        Me.Panel15.TabIndex = 35
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(16, 30)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(228, 13)
        Me.Label40.TabIndex = 21
        Me.Label40.Text = "Browse for the file or paste in the file path."
        'Unlocker_Tab_Unlock_File_TextBox
        Me.Unlocker_Tab_Unlock_File_TextBox.Location = New System.Drawing.Point(19, 50)
        Me.Unlocker_Tab_Unlock_File_TextBox.Name = "Unlocker_Tab_Unlock_File_TextBox"
        Me.Unlocker_Tab_Unlock_File_TextBox.Size = New System.Drawing.Size(576, 22)
        Me.Unlocker_Tab_Unlock_File_TextBox.TabIndex = 18
        'Unlocker_Tab_Browse_Unlock_File_Button
        Me.Unlocker_Tab_Browse_Unlock_File_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Browse_Unlock_File_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Browse_Unlock_File_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Browse_Unlock_File_Button.Location = New System.Drawing.Point(601, 40)
        Me.Unlocker_Tab_Browse_Unlock_File_Button.Name = "Unlocker_Tab_Browse_Unlock_File_Button"
        Me.Unlocker_Tab_Browse_Unlock_File_Button.Size = New System.Drawing.Size(109, 40)
        Me.Unlocker_Tab_Browse_Unlock_File_Button.TabIndex = 19
        Me.Unlocker_Tab_Browse_Unlock_File_Button.Text = "Browse"
        Me.Unlocker_Tab_Browse_Unlock_File_Button.UseVisualStyleBackColor = False
        'Unlocker_Tab_Unlock_Unlock_File_Button
        Me.Unlocker_Tab_Unlock_Unlock_File_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Unlock_Unlock_File_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Unlock_Unlock_File_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Unlock_Unlock_File_Button.Location = New System.Drawing.Point(716, 40)
        Me.Unlocker_Tab_Unlock_Unlock_File_Button.Name = "Unlocker_Tab_Unlock_Unlock_File_Button"
        Me.Unlocker_Tab_Unlock_Unlock_File_Button.Size = New System.Drawing.Size(109, 40)
        Me.Unlocker_Tab_Unlock_Unlock_File_Button.TabIndex = 20
        Me.Unlocker_Tab_Unlock_Unlock_File_Button.Text = "Unlock"
        Me.Unlocker_Tab_Unlock_Unlock_File_Button.UseVisualStyleBackColor = False
        'Unlocker_Tab_Unlock_Files_Finished_Label
        Me.Unlocker_Tab_Unlock_Files_Finished_Label.AutoSize = True
        Me.Unlocker_Tab_Unlock_Files_Finished_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Unlocker_Tab_Unlock_Files_Finished_Label.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Unlock_Files_Finished_Label.Location = New System.Drawing.Point(774, 86)
        Me.Unlocker_Tab_Unlock_Files_Finished_Label.Name = "Unlocker_Tab_Unlock_Files_Finished_Label"
        Me.Unlocker_Tab_Unlock_Files_Finished_Label.Size = New System.Drawing.Size(51, 13)
        Me.Unlocker_Tab_Unlock_Files_Finished_Label.TabIndex = 22
        Me.Unlocker_Tab_Unlock_Files_Finished_Label.Text = "Finished"
        Me.Unlocker_Tab_Unlock_Files_Finished_Label.Visible = False
        'Label43
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Label43.ForeColor = System.Drawing.Color.Crimson
        Me.Label43.Location = New System.Drawing.Point(19, 85)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(618, 33)
        Me.Label43.TabIndex = 23
        Me.Label43.Text = "If you are not running ESU as an administrator, if you are still unable to access" &
    " the folder aftering clicking unlock then try running the program with administr" &
    "ator rights."
        Me.Label43.Visible = False
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(12, 9)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(76, 15)
        Me.Label44.TabIndex = 24
        Me.Label44.Text = "Unlock a file"
        'TabPage14
        Me.TabPage14.BackColor = System.Drawing.Color.White
        Me.TabPage14.Controls.Add(Me.Label87)
        Me.TabPage14.Controls.Add(Me.Unlocker_Tab_ImageSize_Clear_list_Button)
        Me.TabPage14.Controls.Add(Me.Unlocker_Tab_Image_Reduce_Size_Finish_Label)
        Me.TabPage14.Controls.Add(Me.Unlocker_Tab_Image_Bulk_Remove_File_Button)
        Me.TabPage14.Controls.Add(Me.Unlocker_Tab_Bulk_Image_Resample_ComboBox)
        Me.TabPage14.Controls.Add(Me.Label65)
        Me.TabPage14.Controls.Add(Me.Label66)
        Me.TabPage14.Controls.Add(Me.Unlocker_Tab_Bulk_Image_Dimensions_Height_TextBox)
        Me.TabPage14.Controls.Add(Me.Unlocker_Tab_Bulk_Image_Dimensions_Width_TextBox)
        Me.TabPage14.Controls.Add(Me.Unlocker_Tab_Bulk_Image_Dimensions_CheckBox)
        Me.TabPage14.Controls.Add(Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar_Label)
        Me.TabPage14.Controls.Add(Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar)
        Me.TabPage14.Controls.Add(Me.Panel16)
        Me.TabPage14.Controls.Add(Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Finish_Label)
        Me.TabPage14.Controls.Add(Me.Label54)
        Me.TabPage14.Controls.Add(Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Button)
        Me.TabPage14.Controls.Add(Me.Unlocker_Tab_Image_Add_File_Button)
        Me.TabPage14.Controls.Add(Me.Unlocker_Tab_Image_Bulk_ListBox)
        Me.TabPage14.Controls.Add(Me.Label55)
        Me.TabPage14.Controls.Add(Me.Label56)
        Me.TabPage14.Controls.Add(Me.Label48)
        Me.TabPage14.Controls.Add(Me.Unlocker_Tab_Image_Reduce_Size_Button)
        Me.TabPage14.Controls.Add(Me.Label47)
        Me.TabPage14.Controls.Add(Me.Unlocker_Tab_Image_Browse_Button)
        Me.TabPage14.Controls.Add(Me.Unlocker_Tab_Image_Browse_TextBox)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(840, 429)
        Me.TabPage14.TabIndex = 2
        Me.TabPage14.Text = "TabPage14"
        'Label87
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(12, 9)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(68, 15)
        Me.Label87.TabIndex = 73
        Me.Label87.Text = "Image Size"
        'Unlocker_Tab_ImageSize_Clear_list_Button
        Me.Unlocker_Tab_ImageSize_Clear_list_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_ImageSize_Clear_list_Button.Enabled = False
        Me.Unlocker_Tab_ImageSize_Clear_list_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_ImageSize_Clear_list_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_ImageSize_Clear_list_Button.Location = New System.Drawing.Point(15, 306)
        Me.Unlocker_Tab_ImageSize_Clear_list_Button.Name = "Unlocker_Tab_ImageSize_Clear_list_Button"
        Me.Unlocker_Tab_ImageSize_Clear_list_Button.Size = New System.Drawing.Size(72, 32)
        Me.Unlocker_Tab_ImageSize_Clear_list_Button.TabIndex = 72
        Me.Unlocker_Tab_ImageSize_Clear_list_Button.Text = "Clear List"
        Me.Unlocker_Tab_ImageSize_Clear_list_Button.UseVisualStyleBackColor = False
        'Unlocker_Tab_Image_Reduce_Size_Finish_Label
        Me.Unlocker_Tab_Image_Reduce_Size_Finish_Label.AutoSize = True
        Me.Unlocker_Tab_Image_Reduce_Size_Finish_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Unlocker_Tab_Image_Reduce_Size_Finish_Label.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Image_Reduce_Size_Finish_Label.Location = New System.Drawing.Point(774, 93)
        Me.Unlocker_Tab_Image_Reduce_Size_Finish_Label.Name = "Unlocker_Tab_Image_Reduce_Size_Finish_Label"
        Me.Unlocker_Tab_Image_Reduce_Size_Finish_Label.Size = New System.Drawing.Size(51, 13)
        Me.Unlocker_Tab_Image_Reduce_Size_Finish_Label.TabIndex = 55
        Me.Unlocker_Tab_Image_Reduce_Size_Finish_Label.Text = "Finished"
        Me.Unlocker_Tab_Image_Reduce_Size_Finish_Label.Visible = False
        'Unlocker_Tab_Image_Bulk_Remove_File_Button
        Me.Unlocker_Tab_Image_Bulk_Remove_File_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Image_Bulk_Remove_File_Button.Enabled = False
        Me.Unlocker_Tab_Image_Bulk_Remove_File_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Image_Bulk_Remove_File_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Image_Bulk_Remove_File_Button.Location = New System.Drawing.Point(601, 306)
        Me.Unlocker_Tab_Image_Bulk_Remove_File_Button.Name = "Unlocker_Tab_Image_Bulk_Remove_File_Button"
        Me.Unlocker_Tab_Image_Bulk_Remove_File_Button.Size = New System.Drawing.Size(109, 32)
        Me.Unlocker_Tab_Image_Bulk_Remove_File_Button.TabIndex = 54
        Me.Unlocker_Tab_Image_Bulk_Remove_File_Button.Text = "Remove Image(s)"
        Me.Unlocker_Tab_Image_Bulk_Remove_File_Button.UseVisualStyleBackColor = False
        'Unlocker_Tab_Bulk_Image_Resample_ComboBox
        Me.Unlocker_Tab_Bulk_Image_Resample_ComboBox.Enabled = False
        Me.Unlocker_Tab_Bulk_Image_Resample_ComboBox.FormattingEnabled = True
        Me.Unlocker_Tab_Bulk_Image_Resample_ComboBox.Items.AddRange(New Object() {"Bicubic", "Default", "High", "Low"})
        Me.Unlocker_Tab_Bulk_Image_Resample_ComboBox.Location = New System.Drawing.Point(572, 387)
        Me.Unlocker_Tab_Bulk_Image_Resample_ComboBox.Name = "Unlocker_Tab_Bulk_Image_Resample_ComboBox"
        Me.Unlocker_Tab_Bulk_Image_Resample_ComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Unlocker_Tab_Bulk_Image_Resample_ComboBox.TabIndex = 53
        Me.Unlocker_Tab_Bulk_Image_Resample_ComboBox.Text = "Default"
        'Label65
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(569, 365)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(59, 13)
        Me.Label65.TabIndex = 52
        Me.Label65.Text = "Resample:"
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.Enabled = False
        Me.Label66.Location = New System.Drawing.Point(162, 392)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(13, 13)
        Me.Label66.TabIndex = 51
        Me.Label66.Text = "X"
        'Unlocker_Tab_Bulk_Image_Dimensions_Height_TextBox
        Me.Unlocker_Tab_Bulk_Image_Dimensions_Height_TextBox.Enabled = False
        Me.Unlocker_Tab_Bulk_Image_Dimensions_Height_TextBox.Location = New System.Drawing.Point(178, 387)
        Me.Unlocker_Tab_Bulk_Image_Dimensions_Height_TextBox.Name = "Unlocker_Tab_Bulk_Image_Dimensions_Height_TextBox"
        Me.Unlocker_Tab_Bulk_Image_Dimensions_Height_TextBox.Size = New System.Drawing.Size(100, 22)
        Me.Unlocker_Tab_Bulk_Image_Dimensions_Height_TextBox.TabIndex = 50
        'Unlocker_Tab_Bulk_Image_Dimensions_Width_TextBox
        Me.Unlocker_Tab_Bulk_Image_Dimensions_Width_TextBox.Enabled = False
        Me.Unlocker_Tab_Bulk_Image_Dimensions_Width_TextBox.Location = New System.Drawing.Point(58, 387)
        Me.Unlocker_Tab_Bulk_Image_Dimensions_Width_TextBox.Name = "Unlocker_Tab_Bulk_Image_Dimensions_Width_TextBox"
        Me.Unlocker_Tab_Bulk_Image_Dimensions_Width_TextBox.Size = New System.Drawing.Size(100, 22)
        Me.Unlocker_Tab_Bulk_Image_Dimensions_Width_TextBox.TabIndex = 49
        'Unlocker_Tab_Bulk_Image_Dimensions_CheckBox
        Me.Unlocker_Tab_Bulk_Image_Dimensions_CheckBox.AutoSize = True
        Me.Unlocker_Tab_Bulk_Image_Dimensions_CheckBox.Enabled = False
        Me.Unlocker_Tab_Bulk_Image_Dimensions_CheckBox.Location = New System.Drawing.Point(58, 364)
        Me.Unlocker_Tab_Bulk_Image_Dimensions_CheckBox.Name = "Unlocker_Tab_Bulk_Image_Dimensions_CheckBox"
        Me.Unlocker_Tab_Bulk_Image_Dimensions_CheckBox.Size = New System.Drawing.Size(122, 17)
        Me.Unlocker_Tab_Bulk_Image_Dimensions_CheckBox.TabIndex = 48
        Me.Unlocker_Tab_Bulk_Image_Dimensions_CheckBox.Text = "Custom Image Size"
        Me.Unlocker_Tab_Bulk_Image_Dimensions_CheckBox.UseVisualStyleBackColor = True
        'Unlocker_Tab_Bulk_Image_Quality_TrackBar_Label
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar_Label.AutoSize = True
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar_Label.Location = New System.Drawing.Point(316, 365)
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar_Label.Name = "Unlocker_Tab_Bulk_Image_Quality_TrackBar_Label"
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar_Label.Size = New System.Drawing.Size(95, 13)
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar_Label.TabIndex = 47
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar_Label.Text = "Image Quality: 70"
        'Unlocker_Tab_Bulk_Image_Quality_TrackBar
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar.Enabled = False
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar.Location = New System.Drawing.Point(319, 387)
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar.Maximum = 100
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar.Minimum = 25
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar.Name = "Unlocker_Tab_Bulk_Image_Quality_TrackBar"
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar.Size = New System.Drawing.Size(220, 45)
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar.TabIndex = 46
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar.Value = 70
        'Panel16
        Me.Panel16.Location = New System.Drawing.Point(-18, 110)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(948, 30)
        Me.Panel16.TabIndex = 45
        'Unlocker_Tab_Image_Bulk_Reduce_Size_Finish_Label
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Finish_Label.AutoSize = True
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Finish_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Finish_Label.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Finish_Label.Location = New System.Drawing.Point(774, 341)
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Finish_Label.Name = "Unlocker_Tab_Image_Bulk_Reduce_Size_Finish_Label"
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Finish_Label.Size = New System.Drawing.Size(51, 13)
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Finish_Label.TabIndex = 43
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Finish_Label.Text = "Finished"
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Finish_Label.Visible = False
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(25, 347)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(81, 13)
        Me.Label54.TabIndex = 42
        Me.Label54.Text = "More settings:"
        'Unlocker_Tab_Image_Bulk_Reduce_Size_Button
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Button.Enabled = False
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Button.Location = New System.Drawing.Point(716, 306)
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Button.Name = "Unlocker_Tab_Image_Bulk_Reduce_Size_Button"
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Button.Size = New System.Drawing.Size(109, 32)
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Button.TabIndex = 41
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Button.Text = "Reduce Image(s)"
        Me.Unlocker_Tab_Image_Bulk_Reduce_Size_Button.UseVisualStyleBackColor = False
        'Unlocker_Tab_Image_Add_File_Button
        Me.Unlocker_Tab_Image_Add_File_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Image_Add_File_Button.Enabled = False
        Me.Unlocker_Tab_Image_Add_File_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Image_Add_File_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Image_Add_File_Button.Location = New System.Drawing.Point(486, 306)
        Me.Unlocker_Tab_Image_Add_File_Button.Name = "Unlocker_Tab_Image_Add_File_Button"
        Me.Unlocker_Tab_Image_Add_File_Button.Size = New System.Drawing.Size(109, 32)
        Me.Unlocker_Tab_Image_Add_File_Button.TabIndex = 40
        Me.Unlocker_Tab_Image_Add_File_Button.Text = "Add Image(s)"
        Me.Unlocker_Tab_Image_Add_File_Button.UseVisualStyleBackColor = False
        'Unlocker_Tab_Image_Bulk_ListBox
        Me.Unlocker_Tab_Image_Bulk_ListBox.Enabled = False
        Me.Unlocker_Tab_Image_Bulk_ListBox.FormattingEnabled = True
        Me.Unlocker_Tab_Image_Bulk_ListBox.Location = New System.Drawing.Point(15, 166)
        Me.Unlocker_Tab_Image_Bulk_ListBox.Name = "Unlocker_Tab_Image_Bulk_ListBox"
        Me.Unlocker_Tab_Image_Bulk_ListBox.ScrollAlwaysVisible = True
        Me.Unlocker_Tab_Image_Bulk_ListBox.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.Unlocker_Tab_Image_Bulk_ListBox.Size = New System.Drawing.Size(810, 134)
        Me.Unlocker_Tab_Image_Bulk_ListBox.TabIndex = 37
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(12, 148)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(145, 15)
        Me.Label55.TabIndex = 35
        Me.Label55.Text = "Reduce Image Sizes PRO"
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label56.ForeColor = System.Drawing.Color.Orange
        Me.Label56.Location = New System.Drawing.Point(162, 149)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(67, 13)
        Me.Label56.TabIndex = 36
        Me.Label56.Text = "Pro Feature"
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(13, 26)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(415, 13)
        Me.Label48.TabIndex = 23
        Me.Label48.Text = "This is a quick solution if you are looking for a way to reduce an image file siz" &
    "e."
        'Unlocker_Tab_Image_Reduce_Size_Button
        Me.Unlocker_Tab_Image_Reduce_Size_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Image_Reduce_Size_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Image_Reduce_Size_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Image_Reduce_Size_Button.Location = New System.Drawing.Point(716, 50)
        Me.Unlocker_Tab_Image_Reduce_Size_Button.Name = "Unlocker_Tab_Image_Reduce_Size_Button"
        Me.Unlocker_Tab_Image_Reduce_Size_Button.Size = New System.Drawing.Size(109, 40)
        Me.Unlocker_Tab_Image_Reduce_Size_Button.TabIndex = 22
        Me.Unlocker_Tab_Image_Reduce_Size_Button.Text = "Reduce Size"
    End Sub
End Class
