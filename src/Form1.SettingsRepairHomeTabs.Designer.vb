Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeSettingsRepairHomeTabs()
        '
        'Settings_Minimise_System_Tray_CheckBox
        '
        Me.Settings_Minimise_System_Tray_CheckBox.Name = "Settings_Minimise_System_Tray_CheckBox"
        Me.Settings_Minimise_System_Tray_CheckBox.Size = New System.Drawing.Size(148, 17)
        Me.Settings_Minimise_System_Tray_CheckBox.TabIndex = 17
        Me.Settings_Minimise_System_Tray_CheckBox.Text = "Minimise To System Tray"
        Me.Settings_Minimise_System_Tray_CheckBox.UseVisualStyleBackColor = True
        '
        'Settings_Save_Button_Saved_Label
        '
        Me.Settings_Save_Button_Saved_Label.AutoSize = True
        Me.Settings_Save_Button_Saved_Label.Location = New System.Drawing.Point(749, 345)
        Me.Settings_Save_Button_Saved_Label.Name = "Settings_Save_Button_Saved_Label"
        Me.Settings_Save_Button_Saved_Label.Size = New System.Drawing.Size(37, 13)
        Me.Settings_Save_Button_Saved_Label.TabIndex = 19
        Me.Settings_Save_Button_Saved_Label.Text = "Saved"
        Me.Settings_Save_Button_Saved_Label.Visible = False
        '
        'Settings_Tab_Report_Bug_Label
        '
        Me.Settings_Tab_Report_Bug_Label.AutoSize = True
        Me.Settings_Tab_Report_Bug_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Settings_Tab_Report_Bug_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Underline)
        Me.Settings_Tab_Report_Bug_Label.Location = New System.Drawing.Point(470, 13)
        Me.Settings_Tab_Report_Bug_Label.Name = "Settings_Tab_Report_Bug_Label"
        Me.Settings_Tab_Report_Bug_Label.Size = New System.Drawing.Size(316, 13)
        Me.Settings_Tab_Report_Bug_Label.TabIndex = 18
        Me.Settings_Tab_Report_Bug_Label.Text = "Encounterd a bug or want a new feature added let us know"
        '
        'TabPage24
        '
        Me.TabPage24.BackColor = System.Drawing.Color.White
        Me.TabPage24.Controls.Add(Me.Label108)
        Me.TabPage24.Controls.Add(Me.Label102)
        Me.TabPage24.Controls.Add(Me.Label103)
        Me.TabPage24.Controls.Add(Me.Settings_Tab_Activate_ESU_Panel)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(810, 387)
        Me.TabPage24.TabIndex = 1
        Me.TabPage24.Text = "Activate"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label108.Location = New System.Drawing.Point(294, 192)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(252, 20)
        Me.Label108.TabIndex = 30
        Me.Label108.Text = "You now have access to all features."
        Me.Label108.Visible = False
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Segoe UI", 48.0!)
        Me.Label102.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label102.Location = New System.Drawing.Point(340, 46)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(116, 86)
        Me.Label102.TabIndex = 32
        Me.Label102.Text = "🗝"
        Me.Label102.Visible = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label103.Location = New System.Drawing.Point(203, 141)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(398, 32)
        Me.Label103.TabIndex = 31
        Me.Label103.Text = "Easy System Utility PRO Activated"
        Me.Label103.Visible = False
        '
        'Settings_Tab_Activate_ESU_Panel
        '
        Me.Settings_Tab_Activate_ESU_Panel.Controls.Add(Me.Settings_Tab_Key_Icon_Label)
        Me.Settings_Tab_Activate_ESU_Panel.Controls.Add(Me.Label6)
        Me.Settings_Tab_Activate_ESU_Panel.Controls.Add(Me.Label4)
        Me.Settings_Tab_Activate_ESU_Panel.Controls.Add(Me.Label2)
        Me.Settings_Tab_Activate_ESU_Panel.Controls.Add(Me.Settings_Tab_Activate_PRO_TextBox)
        Me.Settings_Tab_Activate_ESU_Panel.Controls.Add(Me.Settings_Tab_Activate_PRO_Button)
        Me.Settings_Tab_Activate_ESU_Panel.Controls.Add(Me.Settings_Tab_Purchase_PRO_Button)
        Me.Settings_Tab_Activate_ESU_Panel.Controls.Add(Me.Label1)
        Me.Settings_Tab_Activate_ESU_Panel.Location = New System.Drawing.Point(14, 20)
        Me.Settings_Tab_Activate_ESU_Panel.Name = "Settings_Tab_Activate_ESU_Panel"
        Me.Settings_Tab_Activate_ESU_Panel.Size = New System.Drawing.Size(773, 343)
        Me.Settings_Tab_Activate_ESU_Panel.TabIndex = 30
        '
        'Settings_Tab_Key_Icon_Label
        '
        Me.Settings_Tab_Key_Icon_Label.AutoSize = True
        Me.Settings_Tab_Key_Icon_Label.Font = New System.Drawing.Font("Segoe UI", 48.0!)
        Me.Settings_Tab_Key_Icon_Label.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Settings_Tab_Key_Icon_Label.Location = New System.Drawing.Point(313, 13)
        Me.Settings_Tab_Key_Icon_Label.Name = "Settings_Tab_Key_Icon_Label"
        Me.Settings_Tab_Key_Icon_Label.Size = New System.Drawing.Size(116, 86)
        Me.Settings_Tab_Key_Icon_Label.TabIndex = 29
        Me.Settings_Tab_Key_Icon_Label.Text = "🗝"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(59, 155)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(650, 20)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Join the adventure and unlock all features to make your life easier while using y" &
    "our computer."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(190, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(383, 32)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Activate Easy System Utility PRO"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(65, 227)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(640, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Paste your product key into the above box that you received in your purchase emai" &
    "l. Including letters, numbers and dashes."
        '
        'Settings_Tab_Activate_PRO_TextBox
        '
        Me.Settings_Tab_Activate_PRO_TextBox.Location = New System.Drawing.Point(227, 198)
        Me.Settings_Tab_Activate_PRO_TextBox.Name = "Settings_Tab_Activate_PRO_TextBox"
        Me.Settings_Tab_Activate_PRO_TextBox.Size = New System.Drawing.Size(438, 22)
        Me.Settings_Tab_Activate_PRO_TextBox.TabIndex = 20
        '
        'Settings_Tab_Activate_PRO_Button
        '
        Me.Settings_Tab_Activate_PRO_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Tab_Activate_PRO_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Settings_Tab_Activate_PRO_Button.Location = New System.Drawing.Point(391, 265)
        Me.Settings_Tab_Activate_PRO_Button.Name = "Settings_Tab_Activate_PRO_Button"
        Me.Settings_Tab_Activate_PRO_Button.Size = New System.Drawing.Size(215, 48)
        Me.Settings_Tab_Activate_PRO_Button.TabIndex = 26
        Me.Settings_Tab_Activate_PRO_Button.Text = "Activate PRO"
        Me.Settings_Tab_Activate_PRO_Button.UseVisualStyleBackColor = True
        '
        'Settings_Tab_Purchase_PRO_Button
        '
        Me.Settings_Tab_Purchase_PRO_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Tab_Purchase_PRO_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Settings_Tab_Purchase_PRO_Button.Location = New System.Drawing.Point(170, 264)
        Me.Settings_Tab_Purchase_PRO_Button.Name = "Settings_Tab_Purchase_PRO_Button"
        Me.Settings_Tab_Purchase_PRO_Button.Size = New System.Drawing.Size(215, 48)
        Me.Settings_Tab_Purchase_PRO_Button.TabIndex = 28
        Me.Settings_Tab_Purchase_PRO_Button.Text = "PURCHASE PRO"
        Me.Settings_Tab_Purchase_PRO_Button.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(125, 195)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 21)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Product Key:"
        '
        'TabPage25
        '
        Me.TabPage25.BackColor = System.Drawing.Color.White
        Me.TabPage25.Controls.Add(Me.Settings_Tab_Custom_Settings_Save_Button)
        Me.TabPage25.Controls.Add(Me.Settings_Tab_Custom_Settings_Save_Button_Label)
        Me.TabPage25.Controls.Add(Me.Label94)
        Me.TabPage25.Controls.Add(Me.Settings_Tab_Custom_Include_Browse_TextBox_Remove_Button)
        Me.TabPage25.Controls.Add(Me.Settings_Tab_Custom_Include_Custom_Paths_ListBox)
        Me.TabPage25.Controls.Add(Me.Settings_Tab_Custom_Include_Browse_TextBox)
        Me.TabPage25.Controls.Add(Me.Settings_Tab_Custom_Include_Browse_TextBox_Browse_Button)
        Me.TabPage25.Controls.Add(Me.Settings_Tab_Custom_Include_Browse_TextBox_Add_Button)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Size = New System.Drawing.Size(810, 387)
        Me.TabPage25.TabIndex = 2
        Me.TabPage25.Text = "Custom Locations"
        '
        'Settings_Tab_Custom_Settings_Save_Button
        '
        Me.Settings_Tab_Custom_Settings_Save_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Tab_Custom_Settings_Save_Button.ForeColor = System.Drawing.Color.Black
        Me.Settings_Tab_Custom_Settings_Save_Button.Location = New System.Drawing.Point(655, 329)
        Me.Settings_Tab_Custom_Settings_Save_Button.Name = "Settings_Tab_Custom_Settings_Save_Button"
        Me.Settings_Tab_Custom_Settings_Save_Button.Size = New System.Drawing.Size(135, 40)
        Me.Settings_Tab_Custom_Settings_Save_Button.TabIndex = 20
        Me.Settings_Tab_Custom_Settings_Save_Button.Text = "Save"
        Me.Settings_Tab_Custom_Settings_Save_Button.UseVisualStyleBackColor = True
        '
        'Settings_Tab_Custom_Settings_Save_Button_Label
        '
        Me.Settings_Tab_Custom_Settings_Save_Button_Label.AutoSize = True
        Me.Settings_Tab_Custom_Settings_Save_Button_Label.Location = New System.Drawing.Point(753, 369)
        Me.Settings_Tab_Custom_Settings_Save_Button_Label.Name = "Settings_Tab_Custom_Settings_Save_Button_Label"
        Me.Settings_Tab_Custom_Settings_Save_Button_Label.Size = New System.Drawing.Size(37, 13)
        Me.Settings_Tab_Custom_Settings_Save_Button_Label.TabIndex = 21
        Me.Settings_Tab_Custom_Settings_Save_Button_Label.Text = "Saved"
        Me.Settings_Tab_Custom_Settings_Save_Button_Label.Visible = False
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(25, 12)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(630, 13)
        Me.Label94.TabIndex = 9
        Me.Label94.Text = "Custom folder contents you would like to delete on the Clean Tab. Ensure the path" &
    " is correct, as this action is irreversible."
        '
        'Settings_Tab_Custom_Include_Browse_TextBox_Remove_Button
        '
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Remove_Button.BackColor = System.Drawing.Color.Transparent
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Remove_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Remove_Button.ForeColor = System.Drawing.Color.Black
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Remove_Button.Location = New System.Drawing.Point(709, 35)
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Remove_Button.Name = "Settings_Tab_Custom_Include_Browse_TextBox_Remove_Button"
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Remove_Button.Size = New System.Drawing.Size(81, 32)
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Remove_Button.TabIndex = 7
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Remove_Button.Text = "Remove"
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Remove_Button.UseVisualStyleBackColor = False
        '
        'Settings_Tab_Custom_Include_Custom_Paths_ListBox
        '
        Me.Settings_Tab_Custom_Include_Custom_Paths_ListBox.FormattingEnabled = True
        Me.Settings_Tab_Custom_Include_Custom_Paths_ListBox.Location = New System.Drawing.Point(13, 72)
        Me.Settings_Tab_Custom_Include_Custom_Paths_ListBox.Name = "Settings_Tab_Custom_Include_Custom_Paths_ListBox"
        Me.Settings_Tab_Custom_Include_Custom_Paths_ListBox.Size = New System.Drawing.Size(777, 251)
        Me.Settings_Tab_Custom_Include_Custom_Paths_ListBox.TabIndex = 6
        '
        'Settings_Tab_Custom_Include_Browse_TextBox
        '
        Me.Settings_Tab_Custom_Include_Browse_TextBox.Location = New System.Drawing.Point(13, 42)
        Me.Settings_Tab_Custom_Include_Browse_TextBox.Name = "Settings_Tab_Custom_Include_Browse_TextBox"
        Me.Settings_Tab_Custom_Include_Browse_TextBox.Size = New System.Drawing.Size(516, 22)
        Me.Settings_Tab_Custom_Include_Browse_TextBox.TabIndex = 3
        '
        'Settings_Tab_Custom_Include_Browse_TextBox_Browse_Button
        '
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Browse_Button.BackColor = System.Drawing.Color.Transparent
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Browse_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Browse_Button.ForeColor = System.Drawing.Color.Black
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Browse_Button.Location = New System.Drawing.Point(535, 35)
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Browse_Button.Name = "Settings_Tab_Custom_Include_Browse_TextBox_Browse_Button"
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Browse_Button.Size = New System.Drawing.Size(81, 32)
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Browse_Button.TabIndex = 4
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Browse_Button.Text = "Browse"
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Browse_Button.UseVisualStyleBackColor = False
        '
        'Settings_Tab_Custom_Include_Browse_TextBox_Add_Button
        '
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Add_Button.BackColor = System.Drawing.Color.Transparent
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Add_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Add_Button.ForeColor = System.Drawing.Color.Black
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Add_Button.Location = New System.Drawing.Point(622, 35)
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Add_Button.Name = "Settings_Tab_Custom_Include_Browse_TextBox_Add_Button"
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Add_Button.Size = New System.Drawing.Size(81, 32)
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Add_Button.TabIndex = 5
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Add_Button.Text = "Add"
        Me.Settings_Tab_Custom_Include_Browse_TextBox_Add_Button.UseVisualStyleBackColor = False
        '
        'TabPage26
        '
        Me.TabPage26.BackColor = System.Drawing.Color.White
        Me.TabPage26.Controls.Add(Me.Settings_Tab_Custom_Exclude_Settings_Save_Button)
        Me.TabPage26.Controls.Add(Me.Settings_Tab_Custom_Exclude_Settings_Save_Button_Label)
        Me.TabPage26.Controls.Add(Me.Label96)
        Me.TabPage26.Controls.Add(Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Remove_Button)
        Me.TabPage26.Controls.Add(Me.Settings_Tab_Custom_Exclude_Custom_Paths_ListBox)
        Me.TabPage26.Controls.Add(Me.Settings_Tab_Custom_Exclude_Browse_TextBox)
        Me.TabPage26.Controls.Add(Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Browse_Button)
        Me.TabPage26.Controls.Add(Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Add_Button)
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Size = New System.Drawing.Size(810, 387)
        Me.TabPage26.TabIndex = 3
        Me.TabPage26.Text = "Exclude Locations"
        '
        'Settings_Tab_Custom_Exclude_Settings_Save_Button
        '
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button.ForeColor = System.Drawing.Color.Black
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button.Location = New System.Drawing.Point(655, 329)
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button.Name = "Settings_Tab_Custom_Exclude_Settings_Save_Button"
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button.Size = New System.Drawing.Size(135, 40)
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button.TabIndex = 28
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button.Text = "Save"
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button.UseVisualStyleBackColor = True
        '
        'Settings_Tab_Custom_Exclude_Settings_Save_Button_Label
        '
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button_Label.AutoSize = True
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button_Label.Location = New System.Drawing.Point(753, 370)
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button_Label.Name = "Settings_Tab_Custom_Exclude_Settings_Save_Button_Label"
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button_Label.Size = New System.Drawing.Size(37, 13)
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button_Label.TabIndex = 29
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button_Label.Text = "Saved"
        Me.Settings_Tab_Custom_Exclude_Settings_Save_Button_Label.Visible = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(25, 22)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(418, 13)
        Me.Label96.TabIndex = 27
        Me.Label96.Text = "Folder contents you would like to exclude from being deleted on the Clean Tab."
        '
        'Settings_Tab_Custom_Exclude_Browse_TextBox_Remove_Button
        '
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Remove_Button.BackColor = System.Drawing.Color.Transparent
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Remove_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Remove_Button.ForeColor = System.Drawing.Color.Black
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Remove_Button.Location = New System.Drawing.Point(709, 35)
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Remove_Button.Name = "Settings_Tab_Custom_Exclude_Browse_TextBox_Remove_Button"
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Remove_Button.Size = New System.Drawing.Size(81, 32)
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Remove_Button.TabIndex = 26
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Remove_Button.Text = "Remove"
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Remove_Button.UseVisualStyleBackColor = False
        '
        'Settings_Tab_Custom_Exclude_Custom_Paths_ListBox
        '
        Me.Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.FormattingEnabled = True
        Me.Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.Location = New System.Drawing.Point(13, 72)
        Me.Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.Name = "Settings_Tab_Custom_Exclude_Custom_Paths_ListBox"
        Me.Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.Size = New System.Drawing.Size(777, 251)
        Me.Settings_Tab_Custom_Exclude_Custom_Paths_ListBox.TabIndex = 25
        '
        'Settings_Tab_Custom_Exclude_Browse_TextBox
        '
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox.Location = New System.Drawing.Point(13, 42)
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox.Name = "Settings_Tab_Custom_Exclude_Browse_TextBox"
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox.Size = New System.Drawing.Size(516, 22)
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox.TabIndex = 22
        '
        'Settings_Tab_Custom_Exclude_Browse_TextBox_Browse_Button
        '
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Browse_Button.BackColor = System.Drawing.Color.Transparent
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Browse_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Browse_Button.ForeColor = System.Drawing.Color.Black
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Browse_Button.Location = New System.Drawing.Point(535, 35)
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Browse_Button.Name = "Settings_Tab_Custom_Exclude_Browse_TextBox_Browse_Button"
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Browse_Button.Size = New System.Drawing.Size(81, 32)
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Browse_Button.TabIndex = 23
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Browse_Button.Text = "Browse"
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Browse_Button.UseVisualStyleBackColor = False
        '
        'Settings_Tab_Custom_Exclude_Browse_TextBox_Add_Button
        '
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Add_Button.BackColor = System.Drawing.Color.Transparent
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Add_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Add_Button.ForeColor = System.Drawing.Color.Black
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Add_Button.Location = New System.Drawing.Point(622, 35)
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Add_Button.Name = "Settings_Tab_Custom_Exclude_Browse_TextBox_Add_Button"
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Add_Button.Size = New System.Drawing.Size(81, 32)
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Add_Button.TabIndex = 24
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Add_Button.Text = "Add"
        Me.Settings_Tab_Custom_Exclude_Browse_TextBox_Add_Button.UseVisualStyleBackColor = False
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage11.Controls.Add(Me.Label101)
        Me.TabPage11.Controls.Add(Me.Repair_Tab_Attempt_Repair_Firefox_Button)
        Me.TabPage11.Controls.Add(Me.Label100)
        Me.TabPage11.Controls.Add(Me.Repair_Tab_Attempt_Repair_Chrome_Button)
        Me.TabPage11.Controls.Add(Me.Label99)
        Me.TabPage11.Controls.Add(Me.Repair_Tab_Attempt_Repair_Edge_Button)
        Me.TabPage11.Controls.Add(Me.Label90)
        Me.TabPage11.Controls.Add(Me.Repair_Tab_Attempt_Repair_Internet_Button)
        Me.TabPage11.Controls.Add(Me.Label89)
        Me.TabPage11.Controls.Add(Me.Repair_Tab_Attempt_Repair_System_Files_Button)
        Me.TabPage11.Controls.Add(Me.Label85)
        Me.TabPage11.Controls.Add(Me.Label84)
        Me.TabPage11.Controls.Add(Me.Label83)
        Me.TabPage11.Controls.Add(Me.Label82)
        Me.TabPage11.Controls.Add(Me.Repair_Tab_Attempt_Repair_Dead_Pixels_Button)
        Me.TabPage11.Controls.Add(Me.Repair_Tab_Attempt_Repair_Graphical_Glitches_Button)
        Me.TabPage11.Controls.Add(Me.Label53)
        Me.TabPage11.Controls.Add(Me.Repair_Tab_Attempt_Repair_ProgressBar)
        Me.TabPage11.Controls.Add(Me.Repair_Tab_Attempt_Repair_Windows_Updates_Button)
        Me.TabPage11.Controls.Add(Me.Repair_Tab_Attempt_Repair_Printer_Button)
        Me.TabPage11.Controls.Add(Me.Label57)
        Me.TabPage11.Controls.Add(Me.Label35)
        Me.TabPage11.Controls.Add(Me.Panel10)
        Me.TabPage11.Controls.Add(Me.Repair_Tab_Deep_Attempt_Repair_Button)
        Me.TabPage11.Controls.Add(Me.Repair_Tab_Attempt_Repair_Button_Label)
        Me.TabPage11.Controls.Add(Me.Label32)
        Me.TabPage11.Controls.Add(Me.Repair_Tab_Attempt_Repair_Button)
        Me.TabPage11.Controls.Add(Me.Repair_Tab_Browse_Button)
        Me.TabPage11.Controls.Add(Me.Repair_Tab_Browse_Repair_TextBox)
        Me.TabPage11.Controls.Add(Me.Label31)
        Me.TabPage11.Controls.Add(Me.Label30)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(826, 489)
        Me.TabPage11.TabIndex = 8
        Me.TabPage11.Text = "Repair"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label101.ForeColor = System.Drawing.Color.Orange
        Me.Label101.Location = New System.Drawing.Point(747, 380)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(25, 13)
        Me.Label101.TabIndex = 57
        Me.Label101.Text = "Pro"
        '
        'Repair_Tab_Attempt_Repair_Firefox_Button
        '
        Me.Repair_Tab_Attempt_Repair_Firefox_Button.Enabled = False
        Me.Repair_Tab_Attempt_Repair_Firefox_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Repair_Tab_Attempt_Repair_Firefox_Button.ForeColor = System.Drawing.Color.White
        Me.Repair_Tab_Attempt_Repair_Firefox_Button.Location = New System.Drawing.Point(604, 379)
        Me.Repair_Tab_Attempt_Repair_Firefox_Button.Name = "Repair_Tab_Attempt_Repair_Firefox_Button"
        Me.Repair_Tab_Attempt_Repair_Firefox_Button.Size = New System.Drawing.Size(180, 70)
        Me.Repair_Tab_Attempt_Repair_Firefox_Button.TabIndex = 56
        Me.Repair_Tab_Attempt_Repair_Firefox_Button.Text = "Attempt Repair Firefox"
        Me.Repair_Tab_Attempt_Repair_Firefox_Button.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label100.ForeColor = System.Drawing.Color.Orange
        Me.Label100.Location = New System.Drawing.Point(560, 380)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(25, 13)
        Me.Label100.TabIndex = 55
        Me.Label100.Text = "Pro"
        '
        'Repair_Tab_Attempt_Repair_Chrome_Button
        '
        Me.Repair_Tab_Attempt_Repair_Chrome_Button.Enabled = False
        Me.Repair_Tab_Attempt_Repair_Chrome_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Repair_Tab_Attempt_Repair_Chrome_Button.ForeColor = System.Drawing.Color.White
        Me.Repair_Tab_Attempt_Repair_Chrome_Button.Location = New System.Drawing.Point(417, 379)
        Me.Repair_Tab_Attempt_Repair_Chrome_Button.Name = "Repair_Tab_Attempt_Repair_Chrome_Button"
        Me.Repair_Tab_Attempt_Repair_Chrome_Button.Size = New System.Drawing.Size(180, 70)
        Me.Repair_Tab_Attempt_Repair_Chrome_Button.TabIndex = 54
        Me.Repair_Tab_Attempt_Repair_Chrome_Button.Text = "Attempt Repair Chrome"
        Me.Repair_Tab_Attempt_Repair_Chrome_Button.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label99.ForeColor = System.Drawing.Color.Orange
        Me.Label99.Location = New System.Drawing.Point(374, 380)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(25, 13)
        Me.Label99.TabIndex = 53
        Me.Label99.Text = "Pro"
        '
        'Repair_Tab_Attempt_Repair_Edge_Button
        '
        Me.Repair_Tab_Attempt_Repair_Edge_Button.Enabled = False
        Me.Repair_Tab_Attempt_Repair_Edge_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Repair_Tab_Attempt_Repair_Edge_Button.ForeColor = System.Drawing.Color.White
        Me.Repair_Tab_Attempt_Repair_Edge_Button.Location = New System.Drawing.Point(231, 379)
        Me.Repair_Tab_Attempt_Repair_Edge_Button.Name = "Repair_Tab_Attempt_Repair_Edge_Button"
        Me.Repair_Tab_Attempt_Repair_Edge_Button.Size = New System.Drawing.Size(180, 70)
        Me.Repair_Tab_Attempt_Repair_Edge_Button.TabIndex = 52
        Me.Repair_Tab_Attempt_Repair_Edge_Button.Text = "Attempt Repair Edge"
        Me.Repair_Tab_Attempt_Repair_Edge_Button.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label90.ForeColor = System.Drawing.Color.Orange
        Me.Label90.Location = New System.Drawing.Point(187, 380)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(25, 13)
        Me.Label90.TabIndex = 51
        Me.Label90.Text = "Pro"
        '
        'Repair_Tab_Attempt_Repair_Internet_Button
        '
        Me.Repair_Tab_Attempt_Repair_Internet_Button.Enabled = False
        Me.Repair_Tab_Attempt_Repair_Internet_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Repair_Tab_Attempt_Repair_Internet_Button.ForeColor = System.Drawing.Color.White
        Me.Repair_Tab_Attempt_Repair_Internet_Button.Location = New System.Drawing.Point(44, 379)
        Me.Repair_Tab_Attempt_Repair_Internet_Button.Name = "Repair_Tab_Attempt_Repair_Internet_Button"
        Me.Repair_Tab_Attempt_Repair_Internet_Button.Size = New System.Drawing.Size(180, 70)
        Me.Repair_Tab_Attempt_Repair_Internet_Button.TabIndex = 50
        Me.Repair_Tab_Attempt_Repair_Internet_Button.Text = "Attempt Repair Internet"
        Me.Repair_Tab_Attempt_Repair_Internet_Button.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label89.ForeColor = System.Drawing.Color.Green
        Me.Label89.Location = New System.Drawing.Point(502, 185)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(29, 13)
        Me.Label89.TabIndex = 49
        Me.Label89.Text = "Free"
        Me.Label89.Visible = False
        '
        'Repair_Tab_Attempt_Repair_System_Files_Button
        '
        Me.Repair_Tab_Attempt_Repair_System_Files_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Repair_Tab_Attempt_Repair_System_Files_Button.ForeColor = System.Drawing.Color.White
        Me.Repair_Tab_Attempt_Repair_System_Files_Button.Location = New System.Drawing.Point(377, 184)
        Me.Repair_Tab_Attempt_Repair_System_Files_Button.Name = "Repair_Tab_Attempt_Repair_System_Files_Button"
        Me.Repair_Tab_Attempt_Repair_System_Files_Button.Size = New System.Drawing.Size(155, 50)
        Me.Repair_Tab_Attempt_Repair_System_Files_Button.TabIndex = 48
        Me.Repair_Tab_Attempt_Repair_System_Files_Button.Text = "Attempt Repair Windows System Files"
        Me.Repair_Tab_Attempt_Repair_System_Files_Button.UseVisualStyleBackColor = True
        Me.Repair_Tab_Attempt_Repair_System_Files_Button.Visible = False
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label85.ForeColor = System.Drawing.Color.Green
        Me.Label85.Location = New System.Drawing.Point(751, 304)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(29, 13)
        Me.Label85.TabIndex = 47
        Me.Label85.Text = "Free"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label84.ForeColor = System.Drawing.Color.Orange
        Me.Label84.Location = New System.Drawing.Point(560, 304)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(25, 13)
        Me.Label84.TabIndex = 46
        Me.Label84.Text = "Pro"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label83.ForeColor = System.Drawing.Color.Orange
        Me.Label83.Location = New System.Drawing.Point(374, 304)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(25, 13)
        Me.Label83.TabIndex = 45
        Me.Label83.Text = "Pro"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label82.ForeColor = System.Drawing.Color.Orange
        Me.Label82.Location = New System.Drawing.Point(188, 304)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(25, 13)
        Me.Label82.TabIndex = 44
        Me.Label82.Text = "Pro"
        '
        'Repair_Tab_Attempt_Repair_Dead_Pixels_Button
        '
        Me.Repair_Tab_Attempt_Repair_Dead_Pixels_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Repair_Tab_Attempt_Repair_Dead_Pixels_Button.ForeColor = System.Drawing.Color.White
        Me.Repair_Tab_Attempt_Repair_Dead_Pixels_Button.Location = New System.Drawing.Point(604, 303)
        Me.Repair_Tab_Attempt_Repair_Dead_Pixels_Button.Name = "Repair_Tab_Attempt_Repair_Dead_Pixels_Button"
        Me.Repair_Tab_Attempt_Repair_Dead_Pixels_Button.Size = New System.Drawing.Size(180, 70)
        Me.Repair_Tab_Attempt_Repair_Dead_Pixels_Button.TabIndex = 43
        Me.Repair_Tab_Attempt_Repair_Dead_Pixels_Button.Text = "Attempt Repair Dead Pixels"
        Me.Repair_Tab_Attempt_Repair_Dead_Pixels_Button.UseVisualStyleBackColor = True
        '
        'Repair_Tab_Attempt_Repair_Graphical_Glitches_Button
        '
        Me.Repair_Tab_Attempt_Repair_Graphical_Glitches_Button.Enabled = False
        Me.Repair_Tab_Attempt_Repair_Graphical_Glitches_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Repair_Tab_Attempt_Repair_Graphical_Glitches_Button.ForeColor = System.Drawing.Color.White
        Me.Repair_Tab_Attempt_Repair_Graphical_Glitches_Button.Location = New System.Drawing.Point(417, 303)
        Me.Repair_Tab_Attempt_Repair_Graphical_Glitches_Button.Name = "Repair_Tab_Attempt_Repair_Graphical_Glitches_Button"
        Me.Repair_Tab_Attempt_Repair_Graphical_Glitches_Button.Size = New System.Drawing.Size(180, 70)
        Me.Repair_Tab_Attempt_Repair_Graphical_Glitches_Button.TabIndex = 42
        Me.Repair_Tab_Attempt_Repair_Graphical_Glitches_Button.Text = "Attempt Repair Windows Graphical Glitches"
        Me.Repair_Tab_Attempt_Repair_Graphical_Glitches_Button.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label53.ForeColor = System.Drawing.Color.Orange
        Me.Label53.Location = New System.Drawing.Point(132, 283)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(67, 13)
        Me.Label53.TabIndex = 41
        Me.Label53.Text = "Pro Feature"
        Me.Label53.Visible = False
        '
        'Repair_Tab_Attempt_Repair_ProgressBar
        '
        Me.Repair_Tab_Attempt_Repair_ProgressBar.Location = New System.Drawing.Point(22, 453)
        Me.Repair_Tab_Attempt_Repair_ProgressBar.Name = "Repair_Tab_Attempt_Repair_ProgressBar"
        Me.Repair_Tab_Attempt_Repair_ProgressBar.Size = New System.Drawing.Size(767, 23)
        Me.Repair_Tab_Attempt_Repair_ProgressBar.Step = 1
        Me.Repair_Tab_Attempt_Repair_ProgressBar.TabIndex = 40
        Me.Repair_Tab_Attempt_Repair_ProgressBar.Visible = False
        '
        'Repair_Tab_Attempt_Repair_Windows_Updates_Button
        '
        Me.Repair_Tab_Attempt_Repair_Windows_Updates_Button.Enabled = False
        Me.Repair_Tab_Attempt_Repair_Windows_Updates_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Repair_Tab_Attempt_Repair_Windows_Updates_Button.ForeColor = System.Drawing.Color.White
        Me.Repair_Tab_Attempt_Repair_Windows_Updates_Button.Location = New System.Drawing.Point(231, 303)
        Me.Repair_Tab_Attempt_Repair_Windows_Updates_Button.Name = "Repair_Tab_Attempt_Repair_Windows_Updates_Button"
        Me.Repair_Tab_Attempt_Repair_Windows_Updates_Button.Size = New System.Drawing.Size(180, 70)
        Me.Repair_Tab_Attempt_Repair_Windows_Updates_Button.TabIndex = 39
        Me.Repair_Tab_Attempt_Repair_Windows_Updates_Button.Text = "Attempt Repair Windows Updates"
        Me.Repair_Tab_Attempt_Repair_Windows_Updates_Button.UseVisualStyleBackColor = True
        '
        'Repair_Tab_Attempt_Repair_Printer_Button
        '
        Me.Repair_Tab_Attempt_Repair_Printer_Button.Enabled = False
        Me.Repair_Tab_Attempt_Repair_Printer_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Repair_Tab_Attempt_Repair_Printer_Button.ForeColor = System.Drawing.Color.White
        Me.Repair_Tab_Attempt_Repair_Printer_Button.Location = New System.Drawing.Point(45, 303)
        Me.Repair_Tab_Attempt_Repair_Printer_Button.Name = "Repair_Tab_Attempt_Repair_Printer_Button"
        Me.Repair_Tab_Attempt_Repair_Printer_Button.Size = New System.Drawing.Size(180, 70)
        Me.Repair_Tab_Attempt_Repair_Printer_Button.TabIndex = 38
        Me.Repair_Tab_Attempt_Repair_Printer_Button.Text = "Attempt Repair Printing"
        Me.Repair_Tab_Attempt_Repair_Printer_Button.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label57.ForeColor = System.Drawing.Color.Orange
        Me.Label57.Location = New System.Drawing.Point(203, 37)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(67, 13)
        Me.Label57.TabIndex = 37
        Me.Label57.Text = "Pro Feature"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(20, 277)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(106, 21)
        Me.Label35.TabIndex = 10
        Me.Label35.Text = "Other Repairs"
        '
        'Panel10
        '
        Me.Panel10.Location = New System.Drawing.Point(-17, 253)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(930, 18)
        Me.Panel10.TabIndex = 9
        '
        'Repair_Tab_Deep_Attempt_Repair_Button
        '
        Me.Repair_Tab_Deep_Attempt_Repair_Button.Enabled = False
        Me.Repair_Tab_Deep_Attempt_Repair_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Repair_Tab_Deep_Attempt_Repair_Button.ForeColor = System.Drawing.Color.White
        Me.Repair_Tab_Deep_Attempt_Repair_Button.Location = New System.Drawing.Point(649, 188)
        Me.Repair_Tab_Deep_Attempt_Repair_Button.Name = "Repair_Tab_Deep_Attempt_Repair_Button"
        Me.Repair_Tab_Deep_Attempt_Repair_Button.Size = New System.Drawing.Size(140, 50)
        Me.Repair_Tab_Deep_Attempt_Repair_Button.TabIndex = 8
        Me.Repair_Tab_Deep_Attempt_Repair_Button.Text = "Deep Analyze/Attempt Repair"
        Me.Repair_Tab_Deep_Attempt_Repair_Button.UseVisualStyleBackColor = True
        '
        'Repair_Tab_Attempt_Repair_Button_Label
        '
        Me.Repair_Tab_Attempt_Repair_Button_Label.AutoSize = True
        Me.Repair_Tab_Attempt_Repair_Button_Label.ForeColor = System.Drawing.Color.Black
        Me.Repair_Tab_Attempt_Repair_Button_Label.Location = New System.Drawing.Point(21, 141)
        Me.Repair_Tab_Attempt_Repair_Button_Label.Name = "Repair_Tab_Attempt_Repair_Button_Label"
        Me.Repair_Tab_Attempt_Repair_Button_Label.Size = New System.Drawing.Size(46, 13)
        Me.Repair_Tab_Attempt_Repair_Button_Label.TabIndex = 7
        Me.Repair_Tab_Attempt_Repair_Button_Label.Text = "Label34"
        Me.Repair_Tab_Attempt_Repair_Button_Label.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(21, 93)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(366, 13)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = "Locate the program/software that you would like to attempt to repair."
        '
        'Repair_Tab_Attempt_Repair_Button
        '
        Me.Repair_Tab_Attempt_Repair_Button.Enabled = False
        Me.Repair_Tab_Attempt_Repair_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Repair_Tab_Attempt_Repair_Button.ForeColor = System.Drawing.Color.White
        Me.Repair_Tab_Attempt_Repair_Button.Location = New System.Drawing.Point(690, 150)
        Me.Repair_Tab_Attempt_Repair_Button.Name = "Repair_Tab_Attempt_Repair_Button"
        Me.Repair_Tab_Attempt_Repair_Button.Size = New System.Drawing.Size(99, 32)
        Me.Repair_Tab_Attempt_Repair_Button.TabIndex = 4
        Me.Repair_Tab_Attempt_Repair_Button.Text = "Attempt Repair"
        Me.Repair_Tab_Attempt_Repair_Button.UseVisualStyleBackColor = True
        '
        'Repair_Tab_Browse_Button
        '
        Me.Repair_Tab_Browse_Button.Enabled = False
        Me.Repair_Tab_Browse_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Repair_Tab_Browse_Button.ForeColor = System.Drawing.Color.Black
        Me.Repair_Tab_Browse_Button.Location = New System.Drawing.Point(690, 112)
        Me.Repair_Tab_Browse_Button.Name = "Repair_Tab_Browse_Button"
        Me.Repair_Tab_Browse_Button.Size = New System.Drawing.Size(99, 32)
        Me.Repair_Tab_Browse_Button.TabIndex = 3
        Me.Repair_Tab_Browse_Button.Text = "Browse"
        Me.Repair_Tab_Browse_Button.UseVisualStyleBackColor = True
        '
        'Repair_Tab_Browse_Repair_TextBox
        '
        Me.Repair_Tab_Browse_Repair_TextBox.Location = New System.Drawing.Point(24, 113)
        Me.Repair_Tab_Browse_Repair_TextBox.Name = "Repair_Tab_Browse_Repair_TextBox"
        Me.Repair_Tab_Browse_Repair_TextBox.Size = New System.Drawing.Size(660, 22)
        Me.Repair_Tab_Browse_Repair_TextBox.TabIndex = 2
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(21, 69)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(549, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "You can use the below tools to attempt to repair software that is not working corr" &
    "ectly on your computer."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(18, 31)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(179, 21)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Custom Software Repair"
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label79.ForeColor = System.Drawing.Color.DimGray
        Me.Label79.Location = New System.Drawing.Point(21, 99)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(250, 57)
        Me.Label79.TabIndex = 15
        Me.Label79.Text = "Improve the performance of your system by turning on the automatic cleaning optio" &
    "n."
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label81.ForeColor = System.Drawing.Color.DimGray
        Me.Label81.Location = New System.Drawing.Point(21, 315)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(250, 60)
        Me.Label81.TabIndex = 19
        Me.Label81.Text = "Attempt to fix and repair software or programs that are not launching on your comp" &
    "uter."
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(44, 14)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(193, 25)
        Me.Label34.TabIndex = 15
        Me.Label34.Text = "Upgrade To ESU Pro"
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label80.ForeColor = System.Drawing.Color.DimGray
        Me.Label80.Location = New System.Drawing.Point(21, 215)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(250, 42)
        Me.Label80.TabIndex = 18
        Me.Label80.Text = "Save time by using the bulk options available."
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(82, 69)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(127, 17)
        Me.Label63.TabIndex = 15
        Me.Label63.Text = "Automatic Cleaning"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(99, 185)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(86, 17)
        Me.Label74.TabIndex = 16
        Me.Label74.Text = "Bulk Options"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(63, 285)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(167, 17)
        Me.Label75.TabIndex = 17
        Me.Label75.Text = "Repair Software/Programs"
        '
        'Unlocker_Tab_Info_Label2
        '
        Me.Unlocker_Tab_Info_Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Unlocker_Tab_Info_Label2.ForeColor = System.Drawing.Color.Crimson
        Me.Unlocker_Tab_Info_Label2.Location = New System.Drawing.Point(1423, 147)
        Me.Unlocker_Tab_Info_Label2.Name = "Unlocker_Tab_Info_Label2"
        Me.Unlocker_Tab_Info_Label2.Size = New System.Drawing.Size(468, 35)
        Me.Unlocker_Tab_Info_Label2.TabIndex = 16
        Me.Unlocker_Tab_Info_Label2.Text = "If you are not running ESU as an administrator, if you are still unable to access" &
    " the folder aftering clicking unlock then try running the program with administra" &
    "tor rights."
        Me.Unlocker_Tab_Info_Label2.Visible = False
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Label36.ForeColor = System.Drawing.Color.Crimson
        Me.Label36.Location = New System.Drawing.Point(1423, 197)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(468, 31)
        Me.Label36.TabIndex = 34
        Me.Label36.Text = "If you are not running ESU as an administrator, if you are still unable to access" &
    " the folder aftering clicking unlock then try running the program with administra" &
    "tor rights."
        Me.Label36.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.Home_Tab_Quick_Link_Generator_Label)
        Me.Panel5.Controls.Add(Me.Home_Tab_Quick_Link_Wifi_Password_Label)
        Me.Panel5.Controls.Add(Me.Home_Tab_Quick_Link_Key_Find_Label)
        Me.Panel5.Controls.Add(Me.Home_Tab_Quick_Link_Watermark_Label)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.Home_Tab_Quick_Link_Image_Size_Label)
        Me.Panel5.Location = New System.Drawing.Point(1120, 77)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(270, 443)
        Me.Panel5.TabIndex = 5
        Me.Panel5.Visible = False
        '
        'Home_Tab_Quick_Link_Generator_Label
        '
        Me.Home_Tab_Quick_Link_Generator_Label.AutoSize = True
        Me.Home_Tab_Quick_Link_Generator_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Home_Tab_Quick_Link_Generator_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Underline)
        Me.Home_Tab_Quick_Link_Generator_Label.ForeColor = System.Drawing.Color.Black
        Me.Home_Tab_Quick_Link_Generator_Label.Location = New System.Drawing.Point(56, 120)
        Me.Home_Tab_Quick_Link_Generator_Label.Name = "Home_Tab_Quick_Link_Generator_Label"
        Me.Home_Tab_Quick_Link_Generator_Label.Size = New System.Drawing.Size(137, 13)
        Me.Home_Tab_Quick_Link_Generator_Label.TabIndex = 5
        Me.Home_Tab_Quick_Link_Generator_Label.Text = "Generate New Passwords"
        '
        'Home_Tab_Quick_Link_Wifi_Password_Label
        '
        Me.Home_Tab_Quick_Link_Wifi_Password_Label.AutoSize = True
        Me.Home_Tab_Quick_Link_Wifi_Password_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Home_Tab_Quick_Link_Wifi_Password_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Underline)
        Me.Home_Tab_Quick_Link_Wifi_Password_Label.ForeColor = System.Drawing.Color.Black
        Me.Home_Tab_Quick_Link_Wifi_Password_Label.Location = New System.Drawing.Point(79, 362)
        Me.Home_Tab_Quick_Link_Wifi_Password_Label.Name = "Home_Tab_Quick_Link_Wifi_Password_Label"
        Me.Home_Tab_Quick_Link_Wifi_Password_Label.Size = New System.Drawing.Size(116, 13)
        Me.Home_Tab_Quick_Link_Wifi_Password_Label.TabIndex = 2
        Me.Home_Tab_Quick_Link_Wifi_Password_Label.Text = "Wifi Password Finder"
        Me.Home_Tab_Quick_Link_Wifi_Password_Label.Visible = False
        '
        'Home_Tab_Quick_Link_Key_Find_Label
        '
        Me.Home_Tab_Quick_Link_Key_Find_Label.AutoSize = True
        Me.Home_Tab_Quick_Link_Key_Find_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Home_Tab_Quick_Link_Key_Find_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Underline)
        Me.Home_Tab_Quick_Link_Key_Find_Label.ForeColor = System.Drawing.Color.Black
        Me.Home_Tab_Quick_Link_Key_Find_Label.Location = New System.Drawing.Point(97, 398)
        Me.Home_Tab_Quick_Link_Key_Find_Label.Name = "Home_Tab_Quick_Link_Key_Find_Label"
        Me.Home_Tab_Quick_Link_Key_Find_Label.Size = New System.Drawing.Size(50, 13)
        Me.Home_Tab_Quick_Link_Key_Find_Label.TabIndex = 1
        Me.Home_Tab_Quick_Link_Key_Find_Label.Text = "Key Find"
        Me.Home_Tab_Quick_Link_Key_Find_Label.Visible = False
        '
        'Home_Tab_Quick_Link_Watermark_Label
        '
        Me.Home_Tab_Quick_Link_Watermark_Label.AutoSize = True
        Me.Home_Tab_Quick_Link_Watermark_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Home_Tab_Quick_Link_Watermark_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Underline)
        Me.Home_Tab_Quick_Link_Watermark_Label.ForeColor = System.Drawing.Color.Black
        Me.Home_Tab_Quick_Link_Watermark_Label.Location = New System.Drawing.Point(56, 90)
        Me.Home_Tab_Quick_Link_Watermark_Label.Name = "Home_Tab_Quick_Link_Watermark_Label"
        Me.Home_Tab_Quick_Link_Watermark_Label.Size = New System.Drawing.Size(146, 13)
        Me.Home_Tab_Quick_Link_Watermark_Label.TabIndex = 4
        Me.Home_Tab_Quick_Link_Watermark_Label.Text = "Add Watermarks To Images"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(41, 30)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 17)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Quick Access:"
        '
        'Home_Tab_Quick_Link_Image_Size_Label
        '
        Me.Home_Tab_Quick_Link_Image_Size_Label.AutoSize = True
        Me.Home_Tab_Quick_Link_Image_Size_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Home_Tab_Quick_Link_Image_Size_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Underline)
        Me.Home_Tab_Quick_Link_Image_Size_Label.ForeColor = System.Drawing.Color.Black
        Me.Home_Tab_Quick_Link_Image_Size_Label.Location = New System.Drawing.Point(56, 60)
        Me.Home_Tab_Quick_Link_Image_Size_Label.Name = "Home_Tab_Quick_Link_Image_Size_Label"
        Me.Home_Tab_Quick_Link_Image_Size_Label.Size = New System.Drawing.Size(128, 13)
        Me.Home_Tab_Quick_Link_Image_Size_Label.TabIndex = 3
        Me.Home_Tab_Quick_Link_Image_Size_Label.Text = "Reduce Image File Sizes"
        '
        'Main_TabControl_Home_Label
        '
        Me.Main_TabControl_Home_Label.BackColor = System.Drawing.Color.Transparent
        Me.Main_TabControl_Home_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Main_TabControl_Home_Label.ForeColor = System.Drawing.Color.White
        Me.Main_TabControl_Home_Label.Location = New System.Drawing.Point(9, 87)
        Me.Main_TabControl_Home_Label.Name = "Main_TabControl_Home_Label"
        Me.Main_TabControl_Home_Label.Size = New System.Drawing.Size(170, 30)
        Me.Main_TabControl_Home_Label.TabIndex = 1
        Me.Main_TabControl_Home_Label.Text = "Home"
        Me.Main_TabControl_Home_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Main_TabControl_Clean_Label
        '
        Me.Main_TabControl_Clean_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Main_TabControl_Clean_Label.ForeColor = System.Drawing.Color.White
        Me.Main_TabControl_Clean_Label.Location = New System.Drawing.Point(9, 117)
        Me.Main_TabControl_Clean_Label.Name = "Main_TabControl_Clean_Label"
        Me.Main_TabControl_Clean_Label.Size = New System.Drawing.Size(170, 30)
        Me.Main_TabControl_Clean_Label.TabIndex = 2
        Me.Main_TabControl_Clean_Label.Text = "Clean"
        Me.Main_TabControl_Clean_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Main_TabControl_Unlocker_Label
        '
        Me.Main_TabControl_Unlocker_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Main_TabControl_Unlocker_Label.ForeColor = System.Drawing.Color.White
        Me.Main_TabControl_Unlocker_Label.Location = New System.Drawing.Point(9, 147)
        Me.Main_TabControl_Unlocker_Label.Name = "Main_TabControl_Unlocker_Label"
        Me.Main_TabControl_Unlocker_Label.Size = New System.Drawing.Size(170, 30)
        Me.Main_TabControl_Unlocker_Label.TabIndex = 3
        Me.Main_TabControl_Unlocker_Label.Text = "Folders and Files"
        Me.Main_TabControl_Unlocker_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Main_TabControl_Finder_Label
        '
        Me.Main_TabControl_Finder_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Main_TabControl_Finder_Label.ForeColor = System.Drawing.Color.White
        Me.Main_TabControl_Finder_Label.Location = New System.Drawing.Point(9, 177)
        Me.Main_TabControl_Finder_Label.Name = "Main_TabControl_Finder_Label"
        Me.Main_TabControl_Finder_Label.Size = New System.Drawing.Size(170, 30)
        Me.Main_TabControl_Finder_Label.TabIndex = 5
        Me.Main_TabControl_Finder_Label.Text = "Finder"
        Me.Main_TabControl_Finder_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Main_TabControl_Generator_Label
        '
        Me.Main_TabControl_Generator_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Main_TabControl_Generator_Label.ForeColor = System.Drawing.Color.White
        Me.Main_TabControl_Generator_Label.Location = New System.Drawing.Point(9, 207)
        Me.Main_TabControl_Generator_Label.Name = "Main_TabControl_Generator_Label"
        Me.Main_TabControl_Generator_Label.Size = New System.Drawing.Size(170, 30)
        Me.Main_TabControl_Generator_Label.TabIndex = 6
        Me.Main_TabControl_Generator_Label.Text = "Generator"
        Me.Main_TabControl_Generator_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Main_TabControl_Launch_Label
        '
        Me.Main_TabControl_Launch_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Main_TabControl_Launch_Label.ForeColor = System.Drawing.Color.White
        Me.Main_TabControl_Launch_Label.Location = New System.Drawing.Point(9, 237)
        Me.Main_TabControl_Launch_Label.Name = "Main_TabControl_Launch_Label"
        Me.Main_TabControl_Launch_Label.Size = New System.Drawing.Size(170, 30)
        Me.Main_TabControl_Launch_Label.TabIndex = 7
        Me.Main_TabControl_Launch_Label.Text = "Launch"
        Me.Main_TabControl_Launch_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Main_TabControl_Settings_Label
        '
        Me.Main_TabControl_Settings_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Main_TabControl_Settings_Label.ForeColor = System.Drawing.Color.White
        Me.Main_TabControl_Settings_Label.Location = New System.Drawing.Point(9, 327)
        Me.Main_TabControl_Settings_Label.Name = "Main_TabControl_Settings_Label"
        Me.Main_TabControl_Settings_Label.Size = New System.Drawing.Size(170, 30)
        Me.Main_TabControl_Settings_Label.TabIndex = 8
        Me.Main_TabControl_Settings_Label.Text = "Settings"
        Me.Main_TabControl_Settings_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Main_TabControl_Repair_Label
        '
        Me.Main_TabControl_Repair_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Main_TabControl_Repair_Label.ForeColor = System.Drawing.Color.White
        Me.Main_TabControl_Repair_Label.Location = New System.Drawing.Point(9, 267)
        Me.Main_TabControl_Repair_Label.Name = "Main_TabControl_Repair_Label"
        Me.Main_TabControl_Repair_Label.Size = New System.Drawing.Size(170, 30)
        Me.Main_TabControl_Repair_Label.TabIndex = 9
        Me.Main_TabControl_Repair_Label.Text = "Repair"
        Me.Main_TabControl_Repair_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Info_RichTextBox
        '
        Me.Info_RichTextBox.Location = New System.Drawing.Point(235, 779)
        Me.Info_RichTextBox.Name = "Info_RichTextBox"
        Me.Info_RichTextBox.Size = New System.Drawing.Size(748, 185)
        Me.Info_RichTextBox.TabIndex = 10
        Me.Info_RichTextBox.Text = ""
        Me.Info_RichTextBox.Visible = False
        Me.Info_RichTextBox.WordWrap = False
        '
        'Easy_System_Utility_Title_Label
        '
        Me.Easy_System_Utility_Title_Label.BackColor = System.Drawing.Color.Transparent
        Me.Easy_System_Utility_Title_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Easy_System_Utility_Title_Label.ForeColor = System.Drawing.Color.White
        Me.Easy_System_Utility_Title_Label.Location = New System.Drawing.Point(9, 11)
    End Sub

End Class
