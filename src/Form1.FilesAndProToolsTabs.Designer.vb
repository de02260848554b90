Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeFilesAndProToolsTabs()
        Me.Unlocker_Tab_Image_Reduce_Size_Button.UseVisualStyleBackColor = False
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(13, 43)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(356, 13)
        Me.Label47.TabIndex = 21
        Me.Label47.Text = "Browse for the image that you would like to change the file size for."
        Me.Unlocker_Tab_Image_Browse_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Image_Browse_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Image_Browse_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Image_Browse_Button.Location = New System.Drawing.Point(601, 50)
        Me.Unlocker_Tab_Image_Browse_Button.Name = "Unlocker_Tab_Image_Browse_Button"
        Me.Unlocker_Tab_Image_Browse_Button.Size = New System.Drawing.Size(109, 40)
        Me.Unlocker_Tab_Image_Browse_Button.TabIndex = 20
        Me.Unlocker_Tab_Image_Browse_Button.Text = "Browse"
        Me.Unlocker_Tab_Image_Browse_Button.UseVisualStyleBackColor = False
        Me.Unlocker_Tab_Image_Browse_TextBox.Location = New System.Drawing.Point(19, 60)
        Me.Unlocker_Tab_Image_Browse_TextBox.Name = "Unlocker_Tab_Image_Browse_TextBox"
        Me.Unlocker_Tab_Image_Browse_TextBox.Size = New System.Drawing.Size(576, 22)
        Me.Unlocker_Tab_Image_Browse_TextBox.TabIndex = 0
        Me.TabPage15.BackColor = System.Drawing.Color.White
        Me.TabPage15.Controls.Add(Me.Unlocker_Tab_Watermark_Bulk_Clear_list_Button)
        Me.TabPage15.Controls.Add(Me.Unlocker_Tab_Watermark_Bulk_Font_Size_ComboBox)
        Me.TabPage15.Controls.Add(Me.Unlocker_Tab_Watermark_Bulk_Font_ComboBox)
        Me.TabPage15.Controls.Add(Me.Label68)
        Me.TabPage15.Controls.Add(Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar_label)
        Me.TabPage15.Controls.Add(Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar)
        Me.TabPage15.Controls.Add(Me.Unlocker_Tab_Watermark_Bulk_Add_Watermark_Button)
        Me.TabPage15.Controls.Add(Me.Label61)
        Me.TabPage15.Controls.Add(Me.Unlocker_Tab_Watermark_Bulk_WatermarkText_TextBox)
        Me.TabPage15.Controls.Add(Me.Panel17)
        Me.TabPage15.Controls.Add(Me.Unlocker_Tab_Watermark_Finished_Label)
        Me.TabPage15.Controls.Add(Me.Label58)
        Me.TabPage15.Controls.Add(Me.Unlocker_Tab_Watermark_Bulk_Add_Images_Button)
        Me.TabPage15.Controls.Add(Me.Unlocker_Tab_Watermark_Bulk_Colour_PictureBox)
        Me.TabPage15.Controls.Add(Me.Unlocker_Tab_Watermark_Bulk_Image_ListBox)
        Me.TabPage15.Controls.Add(Me.Unlocker_Tab_Watermark_Bulk_Remove_Image_Button)
        Me.TabPage15.Controls.Add(Me.Label59)
        Me.TabPage15.Controls.Add(Me.Label60)
        Me.TabPage15.Controls.Add(Me.Label51)
        Me.TabPage15.Controls.Add(Me.Unlocker_Tab_Watermark_WatermarkText_TextBox)
        Me.TabPage15.Controls.Add(Me.Unlocker_Tab_Watermark_Apply_Button)
        Me.TabPage15.Controls.Add(Me.Label50)
        Me.TabPage15.Controls.Add(Me.Unlocker_Tab_Watermark_Browse_Button)
        Me.TabPage15.Controls.Add(Me.Unlocker_Tab_Watermark_Browse_TextBox)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(840, 429)
        Me.TabPage15.TabIndex = 3
        Me.TabPage15.Text = "TabPage15"
        Me.Unlocker_Tab_Watermark_Bulk_Clear_list_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Watermark_Bulk_Clear_list_Button.Enabled = False
        Me.Unlocker_Tab_Watermark_Bulk_Clear_list_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Watermark_Bulk_Clear_list_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Watermark_Bulk_Clear_list_Button.Location = New System.Drawing.Point(15, 293)
        Me.Unlocker_Tab_Watermark_Bulk_Clear_list_Button.Name = "Unlocker_Tab_Watermark_Bulk_Clear_list_Button"
        Me.Unlocker_Tab_Watermark_Bulk_Clear_list_Button.Size = New System.Drawing.Size(72, 32)
        Me.Unlocker_Tab_Watermark_Bulk_Clear_list_Button.TabIndex = 73
        Me.Unlocker_Tab_Watermark_Bulk_Clear_list_Button.Text = "Clear List"
        Me.Unlocker_Tab_Watermark_Bulk_Clear_list_Button.UseVisualStyleBackColor = False
        Me.Unlocker_Tab_Watermark_Bulk_Font_Size_ComboBox.Enabled = False
        Me.Unlocker_Tab_Watermark_Bulk_Font_Size_ComboBox.FormattingEnabled = True
        Me.Unlocker_Tab_Watermark_Bulk_Font_Size_ComboBox.Items.AddRange(New Object() {"5 pt", "6 pt", "7 pt", "8 pt", "9 pt", "10 pt", "11 pt", "12 pt", "13 pt", "14 pt", "15 pt", "16 pt", "18 pt", "20 pt", "24 pt", "30 pt", "36 pt", "48 pt", "64 pt", "72 pt", "96 pt", "144 pt", "288 pt"})
        Me.Unlocker_Tab_Watermark_Bulk_Font_Size_ComboBox.Location = New System.Drawing.Point(359, 372)
        Me.Unlocker_Tab_Watermark_Bulk_Font_Size_ComboBox.Name = "Unlocker_Tab_Watermark_Bulk_Font_Size_ComboBox"
        Me.Unlocker_Tab_Watermark_Bulk_Font_Size_ComboBox.Size = New System.Drawing.Size(60, 21)
        Me.Unlocker_Tab_Watermark_Bulk_Font_Size_ComboBox.TabIndex = 65
        Me.Unlocker_Tab_Watermark_Bulk_Font_Size_ComboBox.Text = "64 pt"
        Me.Unlocker_Tab_Watermark_Bulk_Font_ComboBox.Enabled = False
        Me.Unlocker_Tab_Watermark_Bulk_Font_ComboBox.FormattingEnabled = True
        Me.Unlocker_Tab_Watermark_Bulk_Font_ComboBox.Location = New System.Drawing.Point(232, 372)
        Me.Unlocker_Tab_Watermark_Bulk_Font_ComboBox.Name = "Unlocker_Tab_Watermark_Bulk_Font_ComboBox"
        Me.Unlocker_Tab_Watermark_Bulk_Font_ComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Unlocker_Tab_Watermark_Bulk_Font_ComboBox.TabIndex = 64
        Me.Unlocker_Tab_Watermark_Bulk_Font_ComboBox.Text = "Arial"
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(202, 356)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(34, 13)
        Me.Label68.TabIndex = 63
        Me.Label68.Text = "Font:"
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar_label.AutoSize = True
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar_label.Location = New System.Drawing.Point(47, 356)
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar_label.Name = "Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar_label"
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar_label.Size = New System.Drawing.Size(64, 13)
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar_label.TabIndex = 60
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar_label.Text = "Opacity: 12"
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar.Enabled = False
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar.Location = New System.Drawing.Point(38, 372)
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar.Maximum = 100
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar.Minimum = 10
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar.Name = "Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar"
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar.Size = New System.Drawing.Size(145, 45)
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar.TabIndex = 59
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar.Value = 12
        Me.Unlocker_Tab_Watermark_Bulk_Add_Watermark_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Watermark_Bulk_Add_Watermark_Button.Enabled = False
        Me.Unlocker_Tab_Watermark_Bulk_Add_Watermark_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Watermark_Bulk_Add_Watermark_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Watermark_Bulk_Add_Watermark_Button.Location = New System.Drawing.Point(688, 293)
        Me.Unlocker_Tab_Watermark_Bulk_Add_Watermark_Button.Name = "Unlocker_Tab_Watermark_Bulk_Add_Watermark_Button"
        Me.Unlocker_Tab_Watermark_Bulk_Add_Watermark_Button.Size = New System.Drawing.Size(137, 32)
        Me.Unlocker_Tab_Watermark_Bulk_Add_Watermark_Button.TabIndex = 58
        Me.Unlocker_Tab_Watermark_Bulk_Add_Watermark_Button.Text = "Add Watermark(s)"
        Me.Unlocker_Tab_Watermark_Bulk_Add_Watermark_Button.UseVisualStyleBackColor = False
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(191, 304)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(88, 13)
        Me.Label61.TabIndex = 57
        Me.Label61.Text = "Watermark text:"
        Me.Unlocker_Tab_Watermark_Bulk_WatermarkText_TextBox.Enabled = False
        Me.Unlocker_Tab_Watermark_Bulk_WatermarkText_TextBox.Location = New System.Drawing.Point(286, 295)
        Me.Unlocker_Tab_Watermark_Bulk_WatermarkText_TextBox.Name = "Unlocker_Tab_Watermark_Bulk_WatermarkText_TextBox"
        Me.Unlocker_Tab_Watermark_Bulk_WatermarkText_TextBox.Size = New System.Drawing.Size(166, 22)
        Me.Unlocker_Tab_Watermark_Bulk_WatermarkText_TextBox.TabIndex = 56
        Me.Panel17.Location = New System.Drawing.Point(-18, 111)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(951, 30)
        Me.Panel17.TabIndex = 55
        Me.Unlocker_Tab_Watermark_Finished_Label.AutoSize = True
        Me.Unlocker_Tab_Watermark_Finished_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Unlocker_Tab_Watermark_Finished_Label.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Watermark_Finished_Label.Location = New System.Drawing.Point(773, 331)
        Me.Unlocker_Tab_Watermark_Finished_Label.Name = "Unlocker_Tab_Watermark_Finished_Label"
        Me.Unlocker_Tab_Watermark_Finished_Label.Size = New System.Drawing.Size(51, 13)
        Me.Unlocker_Tab_Watermark_Finished_Label.TabIndex = 54
        Me.Unlocker_Tab_Watermark_Finished_Label.Text = "Finished"
        Me.Unlocker_Tab_Watermark_Finished_Label.Visible = False
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(12, 329)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(81, 13)
        Me.Label58.TabIndex = 53
        Me.Label58.Text = "More settings:"
        Me.Unlocker_Tab_Watermark_Bulk_Add_Images_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Watermark_Bulk_Add_Images_Button.Enabled = False
        Me.Unlocker_Tab_Watermark_Bulk_Add_Images_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Watermark_Bulk_Add_Images_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Watermark_Bulk_Add_Images_Button.Location = New System.Drawing.Point(458, 293)
        Me.Unlocker_Tab_Watermark_Bulk_Add_Images_Button.Name = "Unlocker_Tab_Watermark_Bulk_Add_Images_Button"
        Me.Unlocker_Tab_Watermark_Bulk_Add_Images_Button.Size = New System.Drawing.Size(109, 32)
        Me.Unlocker_Tab_Watermark_Bulk_Add_Images_Button.TabIndex = 51
        Me.Unlocker_Tab_Watermark_Bulk_Add_Images_Button.Text = "Add Image(s)"
        Me.Unlocker_Tab_Watermark_Bulk_Add_Images_Button.UseVisualStyleBackColor = False
        Me.Unlocker_Tab_Watermark_Bulk_Colour_PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Unlocker_Tab_Watermark_Bulk_Colour_PictureBox.Enabled = False
        Me.Unlocker_Tab_Watermark_Bulk_Colour_PictureBox.Location = New System.Drawing.Point(205, 372)
        Me.Unlocker_Tab_Watermark_Bulk_Colour_PictureBox.Name = "Unlocker_Tab_Watermark_Bulk_Colour_PictureBox"
        Me.Unlocker_Tab_Watermark_Bulk_Colour_PictureBox.Size = New System.Drawing.Size(21, 21)
        Me.Unlocker_Tab_Watermark_Bulk_Colour_PictureBox.TabIndex = 62
        Me.Unlocker_Tab_Watermark_Bulk_Colour_PictureBox.TabStop = False
        Me.Unlocker_Tab_Watermark_Bulk_Image_ListBox.Enabled = False
        Me.Unlocker_Tab_Watermark_Bulk_Image_ListBox.FormattingEnabled = True
        Me.Unlocker_Tab_Watermark_Bulk_Image_ListBox.Location = New System.Drawing.Point(15, 166)
        Me.Unlocker_Tab_Watermark_Bulk_Image_ListBox.Name = "Unlocker_Tab_Watermark_Bulk_Image_ListBox"
        Me.Unlocker_Tab_Watermark_Bulk_Image_ListBox.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.Unlocker_Tab_Watermark_Bulk_Image_ListBox.Size = New System.Drawing.Size(810, 121)
        Me.Unlocker_Tab_Watermark_Bulk_Image_ListBox.TabIndex = 48
        Me.Unlocker_Tab_Watermark_Bulk_Remove_Image_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Watermark_Bulk_Remove_Image_Button.Enabled = False
        Me.Unlocker_Tab_Watermark_Bulk_Remove_Image_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Watermark_Bulk_Remove_Image_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Watermark_Bulk_Remove_Image_Button.Location = New System.Drawing.Point(573, 293)
        Me.Unlocker_Tab_Watermark_Bulk_Remove_Image_Button.Name = "Unlocker_Tab_Watermark_Bulk_Remove_Image_Button"
        Me.Unlocker_Tab_Watermark_Bulk_Remove_Image_Button.Size = New System.Drawing.Size(109, 32)
        Me.Unlocker_Tab_Watermark_Bulk_Remove_Image_Button.TabIndex = 50
        Me.Unlocker_Tab_Watermark_Bulk_Remove_Image_Button.Text = "Remove Image(s)"
        Me.Unlocker_Tab_Watermark_Bulk_Remove_Image_Button.UseVisualStyleBackColor = False
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(12, 148)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(141, 15)
        Me.Label59.TabIndex = 46
        Me.Label59.Text = "Image Watermarks PRO"
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label60.ForeColor = System.Drawing.Color.Orange
        Me.Label60.Location = New System.Drawing.Point(159, 149)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(67, 13)
        Me.Label60.TabIndex = 47
        Me.Label60.Text = "Pro Feature"
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(446, 81)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(88, 13)
        Me.Label51.TabIndex = 30
        Me.Label51.Text = "Watermark text:"
        Me.Unlocker_Tab_Watermark_WatermarkText_TextBox.Location = New System.Drawing.Point(540, 76)
        Me.Unlocker_Tab_Watermark_WatermarkText_TextBox.Name = "Unlocker_Tab_Watermark_WatermarkText_TextBox"
        Me.Unlocker_Tab_Watermark_WatermarkText_TextBox.Size = New System.Drawing.Size(166, 22)
        Me.Unlocker_Tab_Watermark_WatermarkText_TextBox.TabIndex = 29
        Me.Unlocker_Tab_Watermark_Apply_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Watermark_Apply_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Watermark_Apply_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Watermark_Apply_Button.Location = New System.Drawing.Point(712, 67)
        Me.Unlocker_Tab_Watermark_Apply_Button.Name = "Unlocker_Tab_Watermark_Apply_Button"
        Me.Unlocker_Tab_Watermark_Apply_Button.Size = New System.Drawing.Size(109, 40)
        Me.Unlocker_Tab_Watermark_Apply_Button.TabIndex = 27
        Me.Unlocker_Tab_Watermark_Apply_Button.Text = "Apply"
        Me.Unlocker_Tab_Watermark_Apply_Button.UseVisualStyleBackColor = False
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(21, 11)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(339, 13)
        Me.Label50.TabIndex = 26
        Me.Label50.Text = "Browse for the image that you would like to add a watermark to."
        Me.Unlocker_Tab_Watermark_Browse_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_Watermark_Browse_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_Watermark_Browse_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_Watermark_Browse_Button.Location = New System.Drawing.Point(712, 21)
        Me.Unlocker_Tab_Watermark_Browse_Button.Name = "Unlocker_Tab_Watermark_Browse_Button"
        Me.Unlocker_Tab_Watermark_Browse_Button.Size = New System.Drawing.Size(109, 40)
        Me.Unlocker_Tab_Watermark_Browse_Button.TabIndex = 25
        Me.Unlocker_Tab_Watermark_Browse_Button.Text = "Browse"
        Me.Unlocker_Tab_Watermark_Browse_Button.UseVisualStyleBackColor = False
        Me.Unlocker_Tab_Watermark_Browse_TextBox.Location = New System.Drawing.Point(15, 32)
        Me.Unlocker_Tab_Watermark_Browse_TextBox.Name = "Unlocker_Tab_Watermark_Browse_TextBox"
        Me.Unlocker_Tab_Watermark_Browse_TextBox.Size = New System.Drawing.Size(691, 22)
        Me.Unlocker_Tab_Watermark_Browse_TextBox.TabIndex = 24
        Me.TabPage16.BackColor = System.Drawing.Color.White
        Me.TabPage16.Controls.Add(Me.Unlocker_Tab_RenameFolders_Bulk_Clear_List_Button)
        Me.TabPage16.Controls.Add(Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button_Label)
        Me.TabPage16.Controls.Add(Me.Unlocker_Tab_RenameFolders_Bulk_Current_Folder_Name_CheckBox)
        Me.TabPage16.Controls.Add(Me.Unlocker_Tab_RenameFolders_Bulk_Add_Numbers_CheckBox)
        Me.TabPage16.Controls.Add(Me.Label62)
        Me.TabPage16.Controls.Add(Me.Unlocker_Tab_RenameFolders_Bulk_TextBox)
        Me.TabPage16.Controls.Add(Me.Unlocker_Tab_RenameFolders_Bulk_Remove_Folder_Button)
        Me.TabPage16.Controls.Add(Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button)
        Me.TabPage16.Controls.Add(Me.Unlocker_Tab_RenameFolders_Bulk_Add_Folder_Button)
        Me.TabPage16.Controls.Add(Me.Unlocker_Tab_RenameFolders_Bulk_Folder_ListBox)
        Me.TabPage16.Controls.Add(Me.Label69)
        Me.TabPage16.Controls.Add(Me.Label70)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(840, 429)
        Me.TabPage16.TabIndex = 4
        Me.TabPage16.Text = "TabPage16"
        Me.Unlocker_Tab_RenameFolders_Bulk_Clear_List_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_RenameFolders_Bulk_Clear_List_Button.Enabled = False
        Me.Unlocker_Tab_RenameFolders_Bulk_Clear_List_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_RenameFolders_Bulk_Clear_List_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_RenameFolders_Bulk_Clear_List_Button.Location = New System.Drawing.Point(15, 352)
        Me.Unlocker_Tab_RenameFolders_Bulk_Clear_List_Button.Name = "Unlocker_Tab_RenameFolders_Bulk_Clear_List_Button"
        Me.Unlocker_Tab_RenameFolders_Bulk_Clear_List_Button.Size = New System.Drawing.Size(72, 32)
        Me.Unlocker_Tab_RenameFolders_Bulk_Clear_List_Button.TabIndex = 74
        Me.Unlocker_Tab_RenameFolders_Bulk_Clear_List_Button.Text = "Clear List"
        Me.Unlocker_Tab_RenameFolders_Bulk_Clear_List_Button.UseVisualStyleBackColor = False
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button_Label.AutoSize = True
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button_Label.Location = New System.Drawing.Point(779, 384)
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button_Label.Name = "Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button_Label"
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button_Label.Size = New System.Drawing.Size(46, 13)
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button_Label.TabIndex = 65
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button_Label.Text = "Success"
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button_Label.Visible = False
        Me.Unlocker_Tab_RenameFolders_Bulk_Current_Folder_Name_CheckBox.AutoSize = True
        Me.Unlocker_Tab_RenameFolders_Bulk_Current_Folder_Name_CheckBox.Checked = True
        Me.Unlocker_Tab_RenameFolders_Bulk_Current_Folder_Name_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Unlocker_Tab_RenameFolders_Bulk_Current_Folder_Name_CheckBox.Enabled = False
        Me.Unlocker_Tab_RenameFolders_Bulk_Current_Folder_Name_CheckBox.Location = New System.Drawing.Point(33, 390)
        Me.Unlocker_Tab_RenameFolders_Bulk_Current_Folder_Name_CheckBox.Name = "Unlocker_Tab_RenameFolders_Bulk_Current_Folder_Name_CheckBox"
        Me.Unlocker_Tab_RenameFolders_Bulk_Current_Folder_Name_CheckBox.Size = New System.Drawing.Size(157, 17)
        Me.Unlocker_Tab_RenameFolders_Bulk_Current_Folder_Name_CheckBox.TabIndex = 64
        Me.Unlocker_Tab_RenameFolders_Bulk_Current_Folder_Name_CheckBox.Text = "Add Original folder name"
        Me.Unlocker_Tab_RenameFolders_Bulk_Current_Folder_Name_CheckBox.UseVisualStyleBackColor = True
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Numbers_CheckBox.AutoSize = True
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Numbers_CheckBox.Enabled = False
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Numbers_CheckBox.Location = New System.Drawing.Point(333, 391)
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Numbers_CheckBox.Name = "Unlocker_Tab_RenameFolders_Bulk_Add_Numbers_CheckBox"
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Numbers_CheckBox.Size = New System.Drawing.Size(95, 17)
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Numbers_CheckBox.TabIndex = 63
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Numbers_CheckBox.Text = "Add numbers"
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Numbers_CheckBox.UseVisualStyleBackColor = True
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(193, 372)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(48, 13)
        Me.Label62.TabIndex = 62
        Me.Label62.Text = "Add on:"
        Me.Unlocker_Tab_RenameFolders_Bulk_TextBox.Enabled = False
        Me.Unlocker_Tab_RenameFolders_Bulk_TextBox.Location = New System.Drawing.Point(196, 388)
        Me.Unlocker_Tab_RenameFolders_Bulk_TextBox.Name = "Unlocker_Tab_RenameFolders_Bulk_TextBox"
        Me.Unlocker_Tab_RenameFolders_Bulk_TextBox.Size = New System.Drawing.Size(131, 22)
        Me.Unlocker_Tab_RenameFolders_Bulk_TextBox.TabIndex = 61
        Me.Unlocker_Tab_RenameFolders_Bulk_Remove_Folder_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_RenameFolders_Bulk_Remove_Folder_Button.Enabled = False
        Me.Unlocker_Tab_RenameFolders_Bulk_Remove_Folder_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_RenameFolders_Bulk_Remove_Folder_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_RenameFolders_Bulk_Remove_Folder_Button.Location = New System.Drawing.Point(601, 352)
        Me.Unlocker_Tab_RenameFolders_Bulk_Remove_Folder_Button.Name = "Unlocker_Tab_RenameFolders_Bulk_Remove_Folder_Button"
        Me.Unlocker_Tab_RenameFolders_Bulk_Remove_Folder_Button.Size = New System.Drawing.Size(109, 32)
        Me.Unlocker_Tab_RenameFolders_Bulk_Remove_Folder_Button.TabIndex = 60
        Me.Unlocker_Tab_RenameFolders_Bulk_Remove_Folder_Button.Text = "Remove Folder(s)"
        Me.Unlocker_Tab_RenameFolders_Bulk_Remove_Folder_Button.UseVisualStyleBackColor = False
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button.Enabled = False
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button.Location = New System.Drawing.Point(716, 352)
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button.Name = "Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button"
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button.Size = New System.Drawing.Size(109, 32)
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button.TabIndex = 59
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button.Text = "Rename Folder(s)"
        Me.Unlocker_Tab_RenameFolders_Bulk_Rename_Folders_Button.UseVisualStyleBackColor = False
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Folder_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Folder_Button.Enabled = False
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Folder_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Folder_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Folder_Button.Location = New System.Drawing.Point(486, 352)
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Folder_Button.Name = "Unlocker_Tab_RenameFolders_Bulk_Add_Folder_Button"
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Folder_Button.Size = New System.Drawing.Size(109, 32)
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Folder_Button.TabIndex = 58
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Folder_Button.Text = "Add Folder"
        Me.Unlocker_Tab_RenameFolders_Bulk_Add_Folder_Button.UseVisualStyleBackColor = False
        Me.Unlocker_Tab_RenameFolders_Bulk_Folder_ListBox.Enabled = False
        Me.Unlocker_Tab_RenameFolders_Bulk_Folder_ListBox.FormattingEnabled = True
        Me.Unlocker_Tab_RenameFolders_Bulk_Folder_ListBox.Location = New System.Drawing.Point(15, 30)
        Me.Unlocker_Tab_RenameFolders_Bulk_Folder_ListBox.Name = "Unlocker_Tab_RenameFolders_Bulk_Folder_ListBox"
        Me.Unlocker_Tab_RenameFolders_Bulk_Folder_ListBox.ScrollAlwaysVisible = True
        Me.Unlocker_Tab_RenameFolders_Bulk_Folder_ListBox.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.Unlocker_Tab_RenameFolders_Bulk_Folder_ListBox.Size = New System.Drawing.Size(810, 316)
        Me.Unlocker_Tab_RenameFolders_Bulk_Folder_ListBox.TabIndex = 57
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(12, 9)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(123, 15)
        Me.Label69.TabIndex = 55
        Me.Label69.Text = "Rename Folders PRO"
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label70.ForeColor = System.Drawing.Color.Orange
        Me.Label70.Location = New System.Drawing.Point(139, 9)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(67, 13)
        Me.Label70.TabIndex = 56
        Me.Label70.Text = "Pro Feature"
        Me.TabPage17.BackColor = System.Drawing.Color.White
        Me.TabPage17.Controls.Add(Me.Unlocker_Tab_RenameFiles_Bulk_Clear_List_Button)
        Me.TabPage17.Controls.Add(Me.Unlocker_Tab_RenameFiles_Bulk_Rename_Files_Button_Label)
        Me.TabPage17.Controls.Add(Me.Unlocker_Tab_RenameFiles_Bulk_Current_File_Name_CheckBox)
        Me.TabPage17.Controls.Add(Me.Unlocker_Tab_RenameFiles_Bulk_Add_Numbers_CheckBox)
        Me.TabPage17.Controls.Add(Me.Label71)
        Me.TabPage17.Controls.Add(Me.Unlocker_Tab_RenameFiles_Bulk_TextBox)
        Me.TabPage17.Controls.Add(Me.Unlocker_Tab_RenameFiles_Bulk_Remove_File_Button)
        Me.TabPage17.Controls.Add(Me.Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button)
        Me.TabPage17.Controls.Add(Me.Unlocker_Tab_RenameFiles_Bulk_Add_File_Button)
        Me.TabPage17.Controls.Add(Me.Unlocker_Tab_RenameFiles_Bulk_File_ListBox)
        Me.TabPage17.Controls.Add(Me.Label72)
        Me.TabPage17.Controls.Add(Me.Label73)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(840, 429)
        Me.TabPage17.TabIndex = 5
        Me.TabPage17.Text = "TabPage17"
        Me.Unlocker_Tab_RenameFiles_Bulk_Clear_List_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_RenameFiles_Bulk_Clear_List_Button.Enabled = False
        Me.Unlocker_Tab_RenameFiles_Bulk_Clear_List_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_RenameFiles_Bulk_Clear_List_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_RenameFiles_Bulk_Clear_List_Button.Location = New System.Drawing.Point(15, 352)
        Me.Unlocker_Tab_RenameFiles_Bulk_Clear_List_Button.Name = "Unlocker_Tab_RenameFiles_Bulk_Clear_List_Button"
        Me.Unlocker_Tab_RenameFiles_Bulk_Clear_List_Button.Size = New System.Drawing.Size(72, 31)
        Me.Unlocker_Tab_RenameFiles_Bulk_Clear_List_Button.TabIndex = 77
        Me.Unlocker_Tab_RenameFiles_Bulk_Clear_List_Button.Text = "Clear List"
        Me.Unlocker_Tab_RenameFiles_Bulk_Clear_List_Button.UseVisualStyleBackColor = False
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_Files_Button_Label.AutoSize = True
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_Files_Button_Label.Location = New System.Drawing.Point(779, 388)
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_Files_Button_Label.Name = "Unlocker_Tab_RenameFiles_Bulk_Rename_Files_Button_Label"
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_Files_Button_Label.Size = New System.Drawing.Size(46, 13)
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_Files_Button_Label.TabIndex = 76
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_Files_Button_Label.Text = "Success"
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_Files_Button_Label.Visible = False
        Me.Unlocker_Tab_RenameFiles_Bulk_Current_File_Name_CheckBox.AutoSize = True
        Me.Unlocker_Tab_RenameFiles_Bulk_Current_File_Name_CheckBox.Checked = True
        Me.Unlocker_Tab_RenameFiles_Bulk_Current_File_Name_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Unlocker_Tab_RenameFiles_Bulk_Current_File_Name_CheckBox.Enabled = False
        Me.Unlocker_Tab_RenameFiles_Bulk_Current_File_Name_CheckBox.Location = New System.Drawing.Point(33, 390)
        Me.Unlocker_Tab_RenameFiles_Bulk_Current_File_Name_CheckBox.Name = "Unlocker_Tab_RenameFiles_Bulk_Current_File_Name_CheckBox"
        Me.Unlocker_Tab_RenameFiles_Bulk_Current_File_Name_CheckBox.Size = New System.Drawing.Size(142, 17)
        Me.Unlocker_Tab_RenameFiles_Bulk_Current_File_Name_CheckBox.TabIndex = 75
        Me.Unlocker_Tab_RenameFiles_Bulk_Current_File_Name_CheckBox.Text = "Add Original file name"
        Me.Unlocker_Tab_RenameFiles_Bulk_Current_File_Name_CheckBox.UseVisualStyleBackColor = True
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_Numbers_CheckBox.AutoSize = True
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_Numbers_CheckBox.Enabled = False
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_Numbers_CheckBox.Location = New System.Drawing.Point(318, 390)
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_Numbers_CheckBox.Name = "Unlocker_Tab_RenameFiles_Bulk_Add_Numbers_CheckBox"
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_Numbers_CheckBox.Size = New System.Drawing.Size(95, 17)
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_Numbers_CheckBox.TabIndex = 74
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_Numbers_CheckBox.Text = "Add numbers"
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_Numbers_CheckBox.UseVisualStyleBackColor = True
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(178, 370)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(48, 13)
        Me.Label71.TabIndex = 73
        Me.Label71.Text = "Add on:"
        Me.Unlocker_Tab_RenameFiles_Bulk_TextBox.Enabled = False
        Me.Unlocker_Tab_RenameFiles_Bulk_TextBox.Location = New System.Drawing.Point(181, 388)
        Me.Unlocker_Tab_RenameFiles_Bulk_TextBox.Name = "Unlocker_Tab_RenameFiles_Bulk_TextBox"
        Me.Unlocker_Tab_RenameFiles_Bulk_TextBox.Size = New System.Drawing.Size(131, 22)
        Me.Unlocker_Tab_RenameFiles_Bulk_TextBox.TabIndex = 72
        Me.Unlocker_Tab_RenameFiles_Bulk_Remove_File_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_RenameFiles_Bulk_Remove_File_Button.Enabled = False
        Me.Unlocker_Tab_RenameFiles_Bulk_Remove_File_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_RenameFiles_Bulk_Remove_File_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_RenameFiles_Bulk_Remove_File_Button.Location = New System.Drawing.Point(601, 352)
        Me.Unlocker_Tab_RenameFiles_Bulk_Remove_File_Button.Name = "Unlocker_Tab_RenameFiles_Bulk_Remove_File_Button"
        Me.Unlocker_Tab_RenameFiles_Bulk_Remove_File_Button.Size = New System.Drawing.Size(109, 31)
        Me.Unlocker_Tab_RenameFiles_Bulk_Remove_File_Button.TabIndex = 71
        Me.Unlocker_Tab_RenameFiles_Bulk_Remove_File_Button.Text = "Remove File(s)"
        Me.Unlocker_Tab_RenameFiles_Bulk_Remove_File_Button.UseVisualStyleBackColor = False
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button.Enabled = False
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button.Location = New System.Drawing.Point(716, 352)
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button.Name = "Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button"
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button.Size = New System.Drawing.Size(109, 31)
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button.TabIndex = 70
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button.Text = "Rename File(s)"
        Me.Unlocker_Tab_RenameFiles_Bulk_Rename_File_Button.UseVisualStyleBackColor = False
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_File_Button.BackColor = System.Drawing.Color.Transparent
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_File_Button.Enabled = False
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_File_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_File_Button.ForeColor = System.Drawing.Color.Black
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_File_Button.Location = New System.Drawing.Point(486, 352)
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_File_Button.Name = "Unlocker_Tab_RenameFiles_Bulk_Add_File_Button"
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_File_Button.Size = New System.Drawing.Size(109, 31)
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_File_Button.TabIndex = 69
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_File_Button.Text = "Add File(s)"
        Me.Unlocker_Tab_RenameFiles_Bulk_Add_File_Button.UseVisualStyleBackColor = False
        Me.Unlocker_Tab_RenameFiles_Bulk_File_ListBox.Enabled = False
        Me.Unlocker_Tab_RenameFiles_Bulk_File_ListBox.FormattingEnabled = True
        Me.Unlocker_Tab_RenameFiles_Bulk_File_ListBox.Location = New System.Drawing.Point(15, 30)
        Me.Unlocker_Tab_RenameFiles_Bulk_File_ListBox.Name = "Unlocker_Tab_RenameFiles_Bulk_File_ListBox"
        Me.Unlocker_Tab_RenameFiles_Bulk_File_ListBox.ScrollAlwaysVisible = True
        Me.Unlocker_Tab_RenameFiles_Bulk_File_ListBox.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.Unlocker_Tab_RenameFiles_Bulk_File_ListBox.Size = New System.Drawing.Size(810, 316)
        Me.Unlocker_Tab_RenameFiles_Bulk_File_ListBox.TabIndex = 68
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(12, 9)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(107, 15)
        Me.Label72.TabIndex = 66
        Me.Label72.Text = "Rename Files PRO"
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label73.ForeColor = System.Drawing.Color.Orange
        Me.Label73.Location = New System.Drawing.Point(125, 9)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(67, 13)
        Me.Label73.TabIndex = 67
        Me.Label73.Text = "Pro Feature"
        Me.TabPage18.BackColor = System.Drawing.Color.White
        Me.TabPage18.Controls.Add(Me.Large_Folder_Tab_Bulk_Clear_List_Button)
        Me.TabPage18.Controls.Add(Me.Large_Folder_Tab_Bulk_Browse_Button)
        Me.TabPage18.Controls.Add(Me.Large_Folder_Tab_Bulk_Remove_List_Button)
        Me.TabPage18.Controls.Add(Me.Panel12)
        Me.TabPage18.Controls.Add(Me.Large_Folder_Tab_Bulk_Finish_Label)
        Me.TabPage18.Controls.Add(Me.Label67)
        Me.TabPage18.Controls.Add(Me.Large_Folder_Tab_Browse_TextBox)
        Me.TabPage18.Controls.Add(Me.Large_Folder_Tab_Browse_Button)
        Me.TabPage18.Controls.Add(Me.Large_Folder_Tab_Remove_Button)
        Me.TabPage18.Controls.Add(Me.Large_Folder_Tab_Bulk_Delete_Folder_Button)
        Me.TabPage18.Controls.Add(Me.Large_Folder_Tab_Finished_Label)
        Me.TabPage18.Controls.Add(Me.Large_Folder_Tab_Bulk_Add_Folder_Button)
        Me.TabPage18.Controls.Add(Me.Label76)
        Me.TabPage18.Controls.Add(Me.Large_Folder_Tab_Bulk_ListBox)
        Me.TabPage18.Controls.Add(Me.Label77)
        Me.TabPage18.Controls.Add(Me.Label78)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(840, 429)
        Me.TabPage18.TabIndex = 6
        Me.TabPage18.Text = "Remove Large Folders"
        Me.Large_Folder_Tab_Bulk_Clear_List_Button.BackColor = System.Drawing.Color.Transparent
        Me.Large_Folder_Tab_Bulk_Clear_List_Button.Enabled = False
        Me.Large_Folder_Tab_Bulk_Clear_List_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Large_Folder_Tab_Bulk_Clear_List_Button.ForeColor = System.Drawing.Color.Black
        Me.Large_Folder_Tab_Bulk_Clear_List_Button.Location = New System.Drawing.Point(184, 385)
        Me.Large_Folder_Tab_Bulk_Clear_List_Button.Name = "Large_Folder_Tab_Bulk_Clear_List_Button"
        Me.Large_Folder_Tab_Bulk_Clear_List_Button.Size = New System.Drawing.Size(72, 32)
        Me.Large_Folder_Tab_Bulk_Clear_List_Button.TabIndex = 88
        Me.Large_Folder_Tab_Bulk_Clear_List_Button.Text = "Clear List"
        Me.Large_Folder_Tab_Bulk_Clear_List_Button.UseVisualStyleBackColor = False
        Me.Large_Folder_Tab_Bulk_Browse_Button.BackColor = System.Drawing.Color.Transparent
        Me.Large_Folder_Tab_Bulk_Browse_Button.Enabled = False
        Me.Large_Folder_Tab_Bulk_Browse_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Large_Folder_Tab_Bulk_Browse_Button.ForeColor = System.Drawing.Color.Black
        Me.Large_Folder_Tab_Bulk_Browse_Button.Location = New System.Drawing.Point(16, 385)
        Me.Large_Folder_Tab_Bulk_Browse_Button.Name = "Large_Folder_Tab_Bulk_Browse_Button"
        Me.Large_Folder_Tab_Bulk_Browse_Button.Size = New System.Drawing.Size(162, 32)
        Me.Large_Folder_Tab_Bulk_Browse_Button.TabIndex = 87
        Me.Large_Folder_Tab_Bulk_Browse_Button.Text = "Manually Add Folder(s)"
        Me.Large_Folder_Tab_Bulk_Browse_Button.UseVisualStyleBackColor = False
        Me.Large_Folder_Tab_Bulk_Remove_List_Button.BackColor = System.Drawing.Color.Transparent
        Me.Large_Folder_Tab_Bulk_Remove_List_Button.Enabled = False
        Me.Large_Folder_Tab_Bulk_Remove_List_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Large_Folder_Tab_Bulk_Remove_List_Button.ForeColor = System.Drawing.Color.Black
        Me.Large_Folder_Tab_Bulk_Remove_List_Button.Location = New System.Drawing.Point(570, 385)
        Me.Large_Folder_Tab_Bulk_Remove_List_Button.Name = "Large_Folder_Tab_Bulk_Remove_List_Button"
        Me.Large_Folder_Tab_Bulk_Remove_List_Button.Size = New System.Drawing.Size(109, 32)
        Me.Large_Folder_Tab_Bulk_Remove_List_Button.TabIndex = 86
        Me.Large_Folder_Tab_Bulk_Remove_List_Button.Text = "Remove Folder(s)"
        Me.Large_Folder_Tab_Bulk_Remove_List_Button.UseVisualStyleBackColor = False
        Me.Panel12.Location = New System.Drawing.Point(-18, 121)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(950, 30)
        Me.Panel12.TabIndex = 85
        Me.Large_Folder_Tab_Bulk_Finish_Label.AutoSize = True
        Me.Large_Folder_Tab_Bulk_Finish_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Large_Folder_Tab_Bulk_Finish_Label.ForeColor = System.Drawing.Color.Red
        Me.Large_Folder_Tab_Bulk_Finish_Label.Location = New System.Drawing.Point(774, 420)
        Me.Large_Folder_Tab_Bulk_Finish_Label.Name = "Large_Folder_Tab_Bulk_Finish_Label"
        Me.Large_Folder_Tab_Bulk_Finish_Label.Size = New System.Drawing.Size(52, 15)
        Me.Large_Folder_Tab_Bulk_Finish_Label.TabIndex = 83
        Me.Large_Folder_Tab_Bulk_Finish_Label.Text = "Finished"
        Me.Large_Folder_Tab_Bulk_Finish_Label.Visible = False
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(17, 30)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(296, 13)
        Me.Label67.TabIndex = 74
        Me.Label67.Text = "Permanently delete a large folder from your PC instantly."
        Me.Large_Folder_Tab_Browse_TextBox.Location = New System.Drawing.Point(20, 60)
        Me.Large_Folder_Tab_Browse_TextBox.Name = "Large_Folder_Tab_Browse_TextBox"
        Me.Large_Folder_Tab_Browse_TextBox.Size = New System.Drawing.Size(576, 22)
        Me.Large_Folder_Tab_Browse_TextBox.TabIndex = 71
        Me.Large_Folder_Tab_Browse_Button.BackColor = System.Drawing.Color.Transparent
        Me.Large_Folder_Tab_Browse_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Large_Folder_Tab_Browse_Button.ForeColor = System.Drawing.Color.Black
        Me.Large_Folder_Tab_Browse_Button.Location = New System.Drawing.Point(602, 50)
        Me.Large_Folder_Tab_Browse_Button.Name = "Large_Folder_Tab_Browse_Button"
        Me.Large_Folder_Tab_Browse_Button.Size = New System.Drawing.Size(109, 40)
        Me.Large_Folder_Tab_Browse_Button.TabIndex = 72
        Me.Large_Folder_Tab_Browse_Button.Text = "Browse"
        Me.Large_Folder_Tab_Browse_Button.UseVisualStyleBackColor = False
        Me.Large_Folder_Tab_Remove_Button.BackColor = System.Drawing.Color.Transparent
        Me.Large_Folder_Tab_Remove_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Large_Folder_Tab_Remove_Button.ForeColor = System.Drawing.Color.Black
        Me.Large_Folder_Tab_Remove_Button.Location = New System.Drawing.Point(717, 50)
        Me.Large_Folder_Tab_Remove_Button.Name = "Large_Folder_Tab_Remove_Button"
        Me.Large_Folder_Tab_Remove_Button.Size = New System.Drawing.Size(109, 40)
        Me.Large_Folder_Tab_Remove_Button.TabIndex = 73
        Me.Large_Folder_Tab_Remove_Button.Text = "Delete Folder"
        Me.Large_Folder_Tab_Remove_Button.UseVisualStyleBackColor = False
        Me.Large_Folder_Tab_Bulk_Delete_Folder_Button.BackColor = System.Drawing.Color.Transparent
        Me.Large_Folder_Tab_Bulk_Delete_Folder_Button.Enabled = False
        Me.Large_Folder_Tab_Bulk_Delete_Folder_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Large_Folder_Tab_Bulk_Delete_Folder_Button.ForeColor = System.Drawing.Color.Black
        Me.Large_Folder_Tab_Bulk_Delete_Folder_Button.Location = New System.Drawing.Point(685, 385)
        Me.Large_Folder_Tab_Bulk_Delete_Folder_Button.Name = "Large_Folder_Tab_Bulk_Delete_Folder_Button"
        Me.Large_Folder_Tab_Bulk_Delete_Folder_Button.Size = New System.Drawing.Size(140, 32)
        Me.Large_Folder_Tab_Bulk_Delete_Folder_Button.TabIndex = 82
        Me.Large_Folder_Tab_Bulk_Delete_Folder_Button.Text = "Delete Folder(s)"
        Me.Large_Folder_Tab_Bulk_Delete_Folder_Button.UseVisualStyleBackColor = False
        Me.Large_Folder_Tab_Finished_Label.AutoSize = True
        Me.Large_Folder_Tab_Finished_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Large_Folder_Tab_Finished_Label.ForeColor = System.Drawing.Color.Red
        Me.Large_Folder_Tab_Finished_Label.Location = New System.Drawing.Point(773, 94)
        Me.Large_Folder_Tab_Finished_Label.Name = "Large_Folder_Tab_Finished_Label"
        Me.Large_Folder_Tab_Finished_Label.Size = New System.Drawing.Size(52, 15)
        Me.Large_Folder_Tab_Finished_Label.TabIndex = 75
        Me.Large_Folder_Tab_Finished_Label.Text = "Finished"
        Me.Large_Folder_Tab_Finished_Label.Visible = False
        Me.Large_Folder_Tab_Bulk_Add_Folder_Button.BackColor = System.Drawing.Color.Transparent
        Me.Large_Folder_Tab_Bulk_Add_Folder_Button.Enabled = False
        Me.Large_Folder_Tab_Bulk_Add_Folder_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Large_Folder_Tab_Bulk_Add_Folder_Button.ForeColor = System.Drawing.Color.Black
        Me.Large_Folder_Tab_Bulk_Add_Folder_Button.Location = New System.Drawing.Point(455, 385)
        Me.Large_Folder_Tab_Bulk_Add_Folder_Button.Name = "Large_Folder_Tab_Bulk_Add_Folder_Button"
        Me.Large_Folder_Tab_Bulk_Add_Folder_Button.Size = New System.Drawing.Size(109, 32)
        Me.Large_Folder_Tab_Bulk_Add_Folder_Button.TabIndex = 81
        Me.Large_Folder_Tab_Bulk_Add_Folder_Button.Text = "Add Folder"
        Me.Large_Folder_Tab_Bulk_Add_Folder_Button.UseVisualStyleBackColor = False
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(12, 9)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(126, 15)
        Me.Label76.TabIndex = 77
        Me.Label76.Text = "Delete a Large Folder"
        Me.Large_Folder_Tab_Bulk_ListBox.Enabled = False
        Me.Large_Folder_Tab_Bulk_ListBox.FormattingEnabled = True
        Me.Large_Folder_Tab_Bulk_ListBox.Location = New System.Drawing.Point(15, 180)
        Me.Large_Folder_Tab_Bulk_ListBox.Name = "Large_Folder_Tab_Bulk_ListBox"
        Me.Large_Folder_Tab_Bulk_ListBox.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.Large_Folder_Tab_Bulk_ListBox.Size = New System.Drawing.Size(810, 199)
        Me.Large_Folder_Tab_Bulk_ListBox.TabIndex = 80
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(13, 157)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(150, 15)
        Me.Label77.TabIndex = 78
        Me.Label77.Text = "Bulk Delete Large Folders"
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label78.ForeColor = System.Drawing.Color.Orange
        Me.Label78.Location = New System.Drawing.Point(169, 158)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(67, 13)
        Me.Label78.TabIndex = 79
        Me.Label78.Text = "Pro Feature"
        Me.TabPage4.BackColor = System.Drawing.Color.Silver
        Me.TabPage4.Controls.Add(Me.Pro_Tools_Tab_Top_Menu_Panel)
        Me.TabPage4.Controls.Add(Me.Pro_Tools_Tab_Main_TabControl_Panel)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(826, 489)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "PRO Tools"
        Me.Pro_Tools_Tab_Top_Menu_Panel.Controls.Add(Me.Pro_Tools_Tab_DNS_Changer_Menu_Label)
        Me.Pro_Tools_Tab_Top_Menu_Panel.Controls.Add(Me.Pro_Tools_Tab_Bulk_Uninstaller_Menu_Label)
        Me.Pro_Tools_Tab_Top_Menu_Panel.Location = New System.Drawing.Point(-4, -15)
        Me.Pro_Tools_Tab_Top_Menu_Panel.Name = "Pro_Tools_Tab_Top_Menu_Panel"
        Me.Pro_Tools_Tab_Top_Menu_Panel.Size = New System.Drawing.Size(849, 68)
        Me.Pro_Tools_Tab_Top_Menu_Panel.TabIndex = 23
        Me.Pro_Tools_Tab_DNS_Changer_Menu_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pro_Tools_Tab_DNS_Changer_Menu_Label.ForeColor = System.Drawing.Color.Black
        Me.Pro_Tools_Tab_DNS_Changer_Menu_Label.Location = New System.Drawing.Point(25, 32)
        Me.Pro_Tools_Tab_DNS_Changer_Menu_Label.Name = "Pro_Tools_Tab_DNS_Changer_Menu_Label"
        Me.Pro_Tools_Tab_DNS_Changer_Menu_Label.Size = New System.Drawing.Size(160, 20)
        Me.Pro_Tools_Tab_DNS_Changer_Menu_Label.TabIndex = 21
        Me.Pro_Tools_Tab_DNS_Changer_Menu_Label.Text = "DNS Changer"
        Me.Pro_Tools_Tab_DNS_Changer_Menu_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pro_Tools_Tab_Bulk_Uninstaller_Menu_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pro_Tools_Tab_Bulk_Uninstaller_Menu_Label.ForeColor = System.Drawing.Color.Black
        Me.Pro_Tools_Tab_Bulk_Uninstaller_Menu_Label.Location = New System.Drawing.Point(191, 32)
        Me.Pro_Tools_Tab_Bulk_Uninstaller_Menu_Label.Name = "Pro_Tools_Tab_Bulk_Uninstaller_Menu_Label"
        Me.Pro_Tools_Tab_Bulk_Uninstaller_Menu_Label.Size = New System.Drawing.Size(160, 20)
        Me.Pro_Tools_Tab_Bulk_Uninstaller_Menu_Label.TabIndex = 22
        Me.Pro_Tools_Tab_Bulk_Uninstaller_Menu_Label.Text = "Bulk Uninstaller"
        Me.Pro_Tools_Tab_Bulk_Uninstaller_Menu_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pro_Tools_Tab_Main_TabControl_Panel.Controls.Add(Me.Pro_Tools_Tab_Main_TabControl)
        Me.Pro_Tools_Tab_Main_TabControl_Panel.Location = New System.Drawing.Point(-7, 67)
        Me.Pro_Tools_Tab_Main_TabControl_Panel.Name = "Pro_Tools_Tab_Main_TabControl_Panel"
        Me.Pro_Tools_Tab_Main_TabControl_Panel.Size = New System.Drawing.Size(837, 385)
        Me.Pro_Tools_Tab_Main_TabControl_Panel.TabIndex = 0
        Me.Pro_Tools_Tab_Main_TabControl.Controls.Add(Me.TabPage6)
        Me.Pro_Tools_Tab_Main_TabControl.Controls.Add(Me.TabPage7)
        Me.Pro_Tools_Tab_Main_TabControl.Location = New System.Drawing.Point(0, -8)
        Me.Pro_Tools_Tab_Main_TabControl.Name = "Pro_Tools_Tab_Main_TabControl"
        Me.Pro_Tools_Tab_Main_TabControl.SelectedIndex = 0
        Me.Pro_Tools_Tab_Main_TabControl.Size = New System.Drawing.Size(837, 408)
        Me.Pro_Tools_Tab_Main_TabControl.TabIndex = 0
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.Pro_Tools_Tab_DNS_Changer_Reset_Button)
        Me.TabPage6.Controls.Add(Me.Pro_Tools_Tab_DNS_Changer_ComboBox)
        Me.TabPage6.Controls.Add(Me.Label42)
        Me.TabPage6.Controls.Add(Me.Label41)
        Me.TabPage6.Controls.Add(Me.Label39)
        Me.TabPage6.Controls.Add(Me.Pro_Tools_Tab_DNS_Changer_Button_Label)
        Me.TabPage6.Controls.Add(Me.Pro_Tools_Tab_DNS_Changer_AdapterName_Label)
        Me.TabPage6.Controls.Add(Me.Pro_Tools_Tab_DNS_Changer_InterfaceName_Label)
        Me.TabPage6.Controls.Add(Me.Pro_Tools_Tab_DNS_Changer_Button)
        Me.TabPage6.Controls.Add(Me.Label8)
        Me.TabPage6.Controls.Add(Me.Pro_Tools_Tab_DNS_Changer_ListBox)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(829, 382)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "DNS Changer"
        Me.Pro_Tools_Tab_DNS_Changer_Reset_Button.BackColor = System.Drawing.Color.Transparent
        Me.Pro_Tools_Tab_DNS_Changer_Reset_Button.Enabled = False
        Me.Pro_Tools_Tab_DNS_Changer_Reset_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pro_Tools_Tab_DNS_Changer_Reset_Button.Location = New System.Drawing.Point(336, 139)
        Me.Pro_Tools_Tab_DNS_Changer_Reset_Button.Name = "Pro_Tools_Tab_DNS_Changer_Reset_Button"
        Me.Pro_Tools_Tab_DNS_Changer_Reset_Button.Size = New System.Drawing.Size(102, 40)
        Me.Pro_Tools_Tab_DNS_Changer_Reset_Button.TabIndex = 10
        Me.Pro_Tools_Tab_DNS_Changer_Reset_Button.Text = "Reset"
        Me.Pro_Tools_Tab_DNS_Changer_Reset_Button.UseVisualStyleBackColor = False
        Me.Pro_Tools_Tab_DNS_Changer_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Pro_Tools_Tab_DNS_Changer_ComboBox.Enabled = False
        Me.Pro_Tools_Tab_DNS_Changer_ComboBox.FormattingEnabled = True
        Me.Pro_Tools_Tab_DNS_Changer_ComboBox.Location = New System.Drawing.Point(228, 99)
        Me.Pro_Tools_Tab_DNS_Changer_ComboBox.Name = "Pro_Tools_Tab_DNS_Changer_ComboBox"
        Me.Pro_Tools_Tab_DNS_Changer_ComboBox.Size = New System.Drawing.Size(207, 21)
        Me.Pro_Tools_Tab_DNS_Changer_ComboBox.TabIndex = 9
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(225, 38)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(361, 13)
        Me.Label42.TabIndex = 8
        Me.Label42.Text = "DNS settings will be applied to the below network adapter interface:"
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(225, 69)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(87, 13)
        Me.Label41.TabIndex = 7
        Me.Label41.Text = "Interface Name:"
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(529, 9)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(83, 13)
        Me.Label39.TabIndex = 6
        Me.Label39.Text = "Adapter Name:"
        Me.Label39.Visible = False
        Me.Pro_Tools_Tab_DNS_Changer_Button_Label.AutoSize = True
        Me.Pro_Tools_Tab_DNS_Changer_Button_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Pro_Tools_Tab_DNS_Changer_Button_Label.ForeColor = System.Drawing.Color.Red
        Me.Pro_Tools_Tab_DNS_Changer_Button_Label.Location = New System.Drawing.Point(387, 182)
        Me.Pro_Tools_Tab_DNS_Changer_Button_Label.Name = "Pro_Tools_Tab_DNS_Changer_Button_Label"
        Me.Pro_Tools_Tab_DNS_Changer_Button_Label.Size = New System.Drawing.Size(51, 15)
        Me.Pro_Tools_Tab_DNS_Changer_Button_Label.TabIndex = 5
        Me.Pro_Tools_Tab_DNS_Changer_Button_Label.Text = "Finished"
        Me.Pro_Tools_Tab_DNS_Changer_Button_Label.Visible = False
        Me.Pro_Tools_Tab_DNS_Changer_AdapterName_Label.AutoSize = True
        Me.Pro_Tools_Tab_DNS_Changer_AdapterName_Label.Location = New System.Drawing.Point(618, 9)
        Me.Pro_Tools_Tab_DNS_Changer_AdapterName_Label.Name = "Pro_Tools_Tab_DNS_Changer_AdapterName_Label"
        Me.Pro_Tools_Tab_DNS_Changer_AdapterName_Label.Size = New System.Drawing.Size(83, 13)
        Me.Pro_Tools_Tab_DNS_Changer_AdapterName_Label.TabIndex = 4
        Me.Pro_Tools_Tab_DNS_Changer_AdapterName_Label.Text = "Adapter Name:"
        Me.Pro_Tools_Tab_DNS_Changer_AdapterName_Label.Visible = False
    End Sub

End Class
