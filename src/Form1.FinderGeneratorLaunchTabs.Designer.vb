Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeFinderGeneratorLaunchTabs()
        '
        'Pro_Tools_Tab_DNS_Changer_InterfaceName_Label
        '
        Pro_Tools_Tab_DNS_Changer_InterfaceName_Label.AutoSize = True
        Pro_Tools_Tab_DNS_Changer_InterfaceName_Label.Location = New System.Drawing.Point(318, 69)
        Pro_Tools_Tab_DNS_Changer_InterfaceName_Label.Name = "Pro_Tools_Tab_DNS_Changer_InterfaceName_Label"
        Pro_Tools_Tab_DNS_Changer_InterfaceName_Label.Size = New System.Drawing.Size(87, 13)
        Pro_Tools_Tab_DNS_Changer_InterfaceName_Label.TabIndex = 3
        Pro_Tools_Tab_DNS_Changer_InterfaceName_Label.Text = "Interface Name:"
        '
        'Pro_Tools_Tab_DNS_Changer_Button
        '
        Pro_Tools_Tab_DNS_Changer_Button.BackColor = System.Drawing.Color.Transparent
        Pro_Tools_Tab_DNS_Changer_Button.Enabled = False
        Pro_Tools_Tab_DNS_Changer_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Pro_Tools_Tab_DNS_Changer_Button.Location = New System.Drawing.Point(228, 139)
        Pro_Tools_Tab_DNS_Changer_Button.Name = "Pro_Tools_Tab_DNS_Changer_Button"
        Pro_Tools_Tab_DNS_Changer_Button.Size = New System.Drawing.Size(102, 40)
        Pro_Tools_Tab_DNS_Changer_Button.TabIndex = 2
        Pro_Tools_Tab_DNS_Changer_Button.Text = "Apply"
        Pro_Tools_Tab_DNS_Changer_Button.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Label8.Location = New System.Drawing.Point(27, 22)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(107, 13)
        Label8.TabIndex = 1
        Label8.Text = "Select a DNS Server"
        '
        'Pro_Tools_Tab_DNS_Changer_ListBox
        '
        Pro_Tools_Tab_DNS_Changer_ListBox.Enabled = False
        Pro_Tools_Tab_DNS_Changer_ListBox.FormattingEnabled = True
        Pro_Tools_Tab_DNS_Changer_ListBox.Items.AddRange(New Object() {"Google", "Cloudflare", "Quad9", "OpenDNS", "CleanBrowsing"})
        Pro_Tools_Tab_DNS_Changer_ListBox.Location = New System.Drawing.Point(9, 38)
        Pro_Tools_Tab_DNS_Changer_ListBox.Name = "Pro_Tools_Tab_DNS_Changer_ListBox"
        Pro_Tools_Tab_DNS_Changer_ListBox.Size = New System.Drawing.Size(210, 329)
        Pro_Tools_Tab_DNS_Changer_ListBox.TabIndex = 0
        '
        'TabPage7
        '
        TabPage7.BackColor = System.Drawing.Color.White
        TabPage7.Controls.Add(Pro_Tools_Tab_Bulk_Uninstaller_Uninstall_Button)
        TabPage7.Controls.Add(Pro_Tools_Tab_Bulk_Uninstaller_Refresh_Button)
        TabPage7.Controls.Add(Pro_Tools_Tab_Bulk_Uninstaller_CheckedListBox)
        TabPage7.Location = New System.Drawing.Point(4, 22)
        TabPage7.Name = "TabPage7"
        TabPage7.Padding = New System.Windows.Forms.Padding(3)
        TabPage7.Size = New System.Drawing.Size(829, 382)
        TabPage7.TabIndex = 1
        TabPage7.Text = "Bulk Uninstaller"
        '
        'Pro_Tools_Tab_Bulk_Uninstaller_Uninstall_Button
        '
        Pro_Tools_Tab_Bulk_Uninstaller_Uninstall_Button.BackColor = System.Drawing.Color.Transparent
        Pro_Tools_Tab_Bulk_Uninstaller_Uninstall_Button.Enabled = False
        Pro_Tools_Tab_Bulk_Uninstaller_Uninstall_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Pro_Tools_Tab_Bulk_Uninstaller_Uninstall_Button.Location = New System.Drawing.Point(715, 343)
        Pro_Tools_Tab_Bulk_Uninstaller_Uninstall_Button.Name = "Pro_Tools_Tab_Bulk_Uninstaller_Uninstall_Button"
        Pro_Tools_Tab_Bulk_Uninstaller_Uninstall_Button.Size = New System.Drawing.Size(106, 40)
        Pro_Tools_Tab_Bulk_Uninstaller_Uninstall_Button.TabIndex = 2
        Pro_Tools_Tab_Bulk_Uninstaller_Uninstall_Button.Text = "Uninstall Program(s)"
        Pro_Tools_Tab_Bulk_Uninstaller_Uninstall_Button.UseVisualStyleBackColor = False
        '
        'Pro_Tools_Tab_Bulk_Uninstaller_Refresh_Button
        '
        Pro_Tools_Tab_Bulk_Uninstaller_Refresh_Button.BackColor = System.Drawing.Color.Transparent
        Pro_Tools_Tab_Bulk_Uninstaller_Refresh_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Pro_Tools_Tab_Bulk_Uninstaller_Refresh_Button.Location = New System.Drawing.Point(603, 343)
        Pro_Tools_Tab_Bulk_Uninstaller_Refresh_Button.Name = "Pro_Tools_Tab_Bulk_Uninstaller_Refresh_Button"
        Pro_Tools_Tab_Bulk_Uninstaller_Refresh_Button.Size = New System.Drawing.Size(106, 40)
        Pro_Tools_Tab_Bulk_Uninstaller_Refresh_Button.TabIndex = 1
        Pro_Tools_Tab_Bulk_Uninstaller_Refresh_Button.Text = "Refresh"
        Pro_Tools_Tab_Bulk_Uninstaller_Refresh_Button.UseVisualStyleBackColor = False
        '
        'Pro_Tools_Tab_Bulk_Uninstaller_CheckedListBox
        '
        Pro_Tools_Tab_Bulk_Uninstaller_CheckedListBox.CheckOnClick = True
        Pro_Tools_Tab_Bulk_Uninstaller_CheckedListBox.Enabled = False
        Pro_Tools_Tab_Bulk_Uninstaller_CheckedListBox.FormattingEnabled = True
        Pro_Tools_Tab_Bulk_Uninstaller_CheckedListBox.Location = New System.Drawing.Point(11, 10)
        Pro_Tools_Tab_Bulk_Uninstaller_CheckedListBox.Name = "Pro_Tools_Tab_Bulk_Uninstaller_CheckedListBox"
        Pro_Tools_Tab_Bulk_Uninstaller_CheckedListBox.Size = New System.Drawing.Size(810, 327)
        Pro_Tools_Tab_Bulk_Uninstaller_CheckedListBox.Sorted = True
        Pro_Tools_Tab_Bulk_Uninstaller_CheckedListBox.TabIndex = 0
        '
        'TabPage5
        '
        TabPage5.BackColor = System.Drawing.Color.Silver
        TabPage5.Controls.Add(Finder_Tab_Large_User_Profile_Menu_Label)
        TabPage5.Controls.Add(Finder_Tab_Large_Folders_Menu_Label)
        TabPage5.Controls.Add(Finder_Tab_Large_Files_Menu_Label)
        TabPage5.Controls.Add(Finder_Tab_Wifi_Password_Menu_Label)
        TabPage5.Controls.Add(Panel14)
        TabPage5.Controls.Add(Finder_TabControl)
        TabPage5.Controls.Add(TextBox1)
        TabPage5.Controls.Add(Finder_Tab_OS_Info_Label)
        TabPage5.Controls.Add(Key_Find_Info_Label)
        TabPage5.Location = New System.Drawing.Point(4, 22)
        TabPage5.Name = "TabPage5"
        TabPage5.Size = New System.Drawing.Size(826, 489)
        TabPage5.TabIndex = 4
        TabPage5.Text = "Finder"
        '
        'Finder_Tab_Large_User_Profile_Menu_Label
        '
        Finder_Tab_Large_User_Profile_Menu_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Finder_Tab_Large_User_Profile_Menu_Label.ForeColor = System.Drawing.Color.Black
        Finder_Tab_Large_User_Profile_Menu_Label.Location = New System.Drawing.Point(623, 37)
        Finder_Tab_Large_User_Profile_Menu_Label.Name = "Finder_Tab_Large_User_Profile_Menu_Label"
        Finder_Tab_Large_User_Profile_Menu_Label.Size = New System.Drawing.Size(200, 20)
        Finder_Tab_Large_User_Profile_Menu_Label.TabIndex = 25
        Finder_Tab_Large_User_Profile_Menu_Label.Text = "Largest User Profile"
        Finder_Tab_Large_User_Profile_Menu_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Finder_Tab_Large_Folders_Menu_Label
        '
        Finder_Tab_Large_Folders_Menu_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Finder_Tab_Large_Folders_Menu_Label.ForeColor = System.Drawing.Color.Black
        Finder_Tab_Large_Folders_Menu_Label.Location = New System.Drawing.Point(211, 37)
        Finder_Tab_Large_Folders_Menu_Label.Name = "Finder_Tab_Large_Folders_Menu_Label"
        Finder_Tab_Large_Folders_Menu_Label.Size = New System.Drawing.Size(200, 20)
        Finder_Tab_Large_Folders_Menu_Label.TabIndex = 24
        Finder_Tab_Large_Folders_Menu_Label.Text = "Largest Folders"
        Finder_Tab_Large_Folders_Menu_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Finder_Tab_Large_Files_Menu_Label
        '
        Finder_Tab_Large_Files_Menu_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Finder_Tab_Large_Files_Menu_Label.ForeColor = System.Drawing.Color.Black
        Finder_Tab_Large_Files_Menu_Label.Location = New System.Drawing.Point(5, 37)
        Finder_Tab_Large_Files_Menu_Label.Name = "Finder_Tab_Large_Files_Menu_Label"
        Finder_Tab_Large_Files_Menu_Label.Size = New System.Drawing.Size(200, 20)
        Finder_Tab_Large_Files_Menu_Label.TabIndex = 22
        Finder_Tab_Large_Files_Menu_Label.Text = "Largest Files"
        Finder_Tab_Large_Files_Menu_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Finder_Tab_Wifi_Password_Menu_Label
        '
        Finder_Tab_Wifi_Password_Menu_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Finder_Tab_Wifi_Password_Menu_Label.ForeColor = System.Drawing.Color.Black
        Finder_Tab_Wifi_Password_Menu_Label.Location = New System.Drawing.Point(417, 37)
        Finder_Tab_Wifi_Password_Menu_Label.Name = "Finder_Tab_Wifi_Password_Menu_Label"
        Finder_Tab_Wifi_Password_Menu_Label.Size = New System.Drawing.Size(200, 20)
        Finder_Tab_Wifi_Password_Menu_Label.TabIndex = 23
        Finder_Tab_Wifi_Password_Menu_Label.Text = "Wifi Password"
        Finder_Tab_Wifi_Password_Menu_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel14
        '
        Panel14.Location = New System.Drawing.Point(-28, 63)
        Panel14.Name = "Panel14"
        Panel14.Size = New System.Drawing.Size(882, 32)
        Panel14.TabIndex = 11
        '
        'Finder_TabControl
        '
        Finder_TabControl.Controls.Add(TabPage20)
        Finder_TabControl.Controls.Add(TabPage21)
        Finder_TabControl.Controls.Add(TabPage22)
        Finder_TabControl.Controls.Add(TabPage27)
        Finder_TabControl.Location = New System.Drawing.Point(-4, 85)
        Finder_TabControl.Name = "Finder_TabControl"
        Finder_TabControl.SelectedIndex = 0
        Finder_TabControl.Size = New System.Drawing.Size(834, 431)
        Finder_TabControl.TabIndex = 10
        '
        'TabPage20
        '
        TabPage20.BackColor = System.Drawing.Color.White
        TabPage20.Controls.Add(Finder_Tab_Large_Files_Scan_Button_Label)
        TabPage20.Controls.Add(Label88)
        TabPage20.Controls.Add(Label38)
        TabPage20.Controls.Add(Finder_Tab_Large_Files_Scan_Button)
        TabPage20.Controls.Add(Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox)
        TabPage20.Controls.Add(Finder_Tab_Large_Files_ListBox)
        TabPage20.Location = New System.Drawing.Point(4, 22)
        TabPage20.Name = "TabPage20"
        TabPage20.Padding = New System.Windows.Forms.Padding(3)
        TabPage20.Size = New System.Drawing.Size(826, 405)
        TabPage20.TabIndex = 0
        TabPage20.Text = "Large Files"
        '
        'Finder_Tab_Large_Files_Scan_Button_Label
        '
        Finder_Tab_Large_Files_Scan_Button_Label.AutoSize = True
        Finder_Tab_Large_Files_Scan_Button_Label.ForeColor = System.Drawing.Color.SeaGreen
        Finder_Tab_Large_Files_Scan_Button_Label.Location = New System.Drawing.Point(606, 85)
        Finder_Tab_Large_Files_Scan_Button_Label.Name = "Finder_Tab_Large_Files_Scan_Button_Label"
        Finder_Tab_Large_Files_Scan_Button_Label.Size = New System.Drawing.Size(77, 13)
        Finder_Tab_Large_Files_Scan_Button_Label.TabIndex = 15
        Finder_Tab_Large_Files_Scan_Button_Label.Text = "In progress...."
        Finder_Tab_Large_Files_Scan_Button_Label.Visible = False
        '
        'Label88
        '
        Label88.ForeColor = System.Drawing.Color.Black
        Label88.Location = New System.Drawing.Point(26, 32)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(630, 38)
        Label88.TabIndex = 14
        Label88.Text = "Below you can scan your drives to find the largest files that are taking up stora" &
    "ge space. The scan can take a while depending on the size of the drive you scan." &
    ""
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Label38.ForeColor = System.Drawing.Color.Black
        Label38.Location = New System.Drawing.Point(26, 14)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(75, 15)
        Label38.TabIndex = 13
        Label38.Text = "Largest Files"
        '
        'Finder_Tab_Large_Files_Scan_Button
        '
        Finder_Tab_Large_Files_Scan_Button.BackColor = System.Drawing.Color.Transparent
        Finder_Tab_Large_Files_Scan_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Finder_Tab_Large_Files_Scan_Button.ForeColor = System.Drawing.Color.Black
        Finder_Tab_Large_Files_Scan_Button.Location = New System.Drawing.Point(689, 58)
        Finder_Tab_Large_Files_Scan_Button.Name = "Finder_Tab_Large_Files_Scan_Button"
        Finder_Tab_Large_Files_Scan_Button.Size = New System.Drawing.Size(109, 40)
        Finder_Tab_Large_Files_Scan_Button.TabIndex = 12
        Finder_Tab_Large_Files_Scan_Button.Text = "Scan"
        Finder_Tab_Large_Files_Scan_Button.UseVisualStyleBackColor = False
        '
        'Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox
        '
        Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox.FormattingEnabled = True
        Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox.Items.AddRange(New Object() {"Scan: C:\", "Scan: D:\", "Scan: E:\", "Scan: F:\", "Scan: G:\", "Scan: H:\"})
        Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox.Location = New System.Drawing.Point(29, 77)
        Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox.Name = "Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox"
        Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox.Size = New System.Drawing.Size(277, 21)
        Finder_Tab_Large_Files_DriveLetter_Scan_ComboBox.TabIndex = 11
        '
        'Finder_Tab_Large_Files_ListBox
        '
        Finder_Tab_Large_Files_ListBox.FormattingEnabled = True
        Finder_Tab_Large_Files_ListBox.Location = New System.Drawing.Point(29, 104)
        Finder_Tab_Large_Files_ListBox.Name = "Finder_Tab_Large_Files_ListBox"
        Finder_Tab_Large_Files_ListBox.SelectionMode = System.Windows.Forms.SelectionMode.None
        Finder_Tab_Large_Files_ListBox.Size = New System.Drawing.Size(769, 290)
        Finder_Tab_Large_Files_ListBox.TabIndex = 10
        '
        'TabPage21
        '
        TabPage21.BackColor = System.Drawing.Color.White
        TabPage21.Controls.Add(Label7)
        TabPage21.Controls.Add(Wifi_Password_ListBox)
        TabPage21.Controls.Add(Key_Find_ListBox_Title_label)
        TabPage21.Controls.Add(Label3)
        TabPage21.Location = New System.Drawing.Point(4, 22)
        TabPage21.Name = "TabPage21"
        TabPage21.Padding = New System.Windows.Forms.Padding(3)
        TabPage21.Size = New System.Drawing.Size(826, 405)
        TabPage21.TabIndex = 1
        TabPage21.Text = "Wifi"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
        Label7.ForeColor = System.Drawing.Color.Black
        Label7.Location = New System.Drawing.Point(56, 15)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(135, 17)
        Label7.TabIndex = 1
        Label7.Text = "Wifi Password Finder"
        '
        'Wifi_Password_ListBox
        '
        Wifi_Password_ListBox.FormattingEnabled = True
        Wifi_Password_ListBox.Location = New System.Drawing.Point(30, 35)
        Wifi_Password_ListBox.Name = "Wifi_Password_ListBox"
        Wifi_Password_ListBox.Size = New System.Drawing.Size(259, 355)
        Wifi_Password_ListBox.TabIndex = 2
        '
        'Key_Find_ListBox_Title_label
        '
        Key_Find_ListBox_Title_label.AutoSize = True
        Key_Find_ListBox_Title_label.Location = New System.Drawing.Point(295, 103)
        Key_Find_ListBox_Title_label.Name = "Key_Find_ListBox_Title_label"
        Key_Find_ListBox_Title_label.Size = New System.Drawing.Size(83, 13)
        Key_Find_ListBox_Title_label.TabIndex = 5
        Key_Find_ListBox_Title_label.Text = "Wifi Password:"
        '
        'Label3
        '
        Label3.ForeColor = System.Drawing.Color.Black
        Label3.Location = New System.Drawing.Point(295, 35)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(476, 58)
        Label3.TabIndex = 4
        Label3.Text = "Below you can view all of the passwords for the Wifi networks that you have ever " &
    "connected to on this computer."
        '
        'TabPage22
        '
        TabPage22.BackColor = System.Drawing.Color.White
        TabPage22.Controls.Add(Finder_Tab_Large_Folders_Scan_Button_Label)
        TabPage22.Controls.Add(Label91)
        TabPage22.Controls.Add(Label92)
        TabPage22.Controls.Add(Finder_Tab_Large_Folders_Scan_Button)
        TabPage22.Controls.Add(Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox)
        TabPage22.Controls.Add(Finder_Tab_Large_Folders_ListBox)
        TabPage22.Location = New System.Drawing.Point(4, 22)
        TabPage22.Name = "TabPage22"
        TabPage22.Size = New System.Drawing.Size(826, 405)
        TabPage22.TabIndex = 2
        TabPage22.Text = "Large Folders"
        '
        'Finder_Tab_Large_Folders_Scan_Button_Label
        '
        Finder_Tab_Large_Folders_Scan_Button_Label.AutoSize = True
        Finder_Tab_Large_Folders_Scan_Button_Label.ForeColor = System.Drawing.Color.SeaGreen
        Finder_Tab_Large_Folders_Scan_Button_Label.Location = New System.Drawing.Point(606, 85)
        Finder_Tab_Large_Folders_Scan_Button_Label.Name = "Finder_Tab_Large_Folders_Scan_Button_Label"
        Finder_Tab_Large_Folders_Scan_Button_Label.Size = New System.Drawing.Size(77, 13)
        Finder_Tab_Large_Folders_Scan_Button_Label.TabIndex = 21
        Finder_Tab_Large_Folders_Scan_Button_Label.Text = "In progress...."
        Finder_Tab_Large_Folders_Scan_Button_Label.Visible = False
        '
        'Label91
        '
        Label91.ForeColor = System.Drawing.Color.Black
        Label91.Location = New System.Drawing.Point(26, 32)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(657, 38)
        Label91.TabIndex = 20
        Label91.Text = "Below you can scan your drives to find the largest folders that are taking up sto" &
    "rage space. The scan can take a while depending on the size of the drive you sca" &
    "n."
        '
        'Label92
        '
        Label92.AutoSize = True
        Label92.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Label92.ForeColor = System.Drawing.Color.Black
        Label92.Location = New System.Drawing.Point(26, 14)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(91, 15)
        Label92.TabIndex = 19
        Label92.Text = "Largest Folders"
        '
        'Finder_Tab_Large_Folders_Scan_Button
        '
        Finder_Tab_Large_Folders_Scan_Button.BackColor = System.Drawing.Color.Transparent
        Finder_Tab_Large_Folders_Scan_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Finder_Tab_Large_Folders_Scan_Button.ForeColor = System.Drawing.Color.Black
        Finder_Tab_Large_Folders_Scan_Button.Location = New System.Drawing.Point(689, 58)
        Finder_Tab_Large_Folders_Scan_Button.Name = "Finder_Tab_Large_Folders_Scan_Button"
        Finder_Tab_Large_Folders_Scan_Button.Size = New System.Drawing.Size(109, 40)
        Finder_Tab_Large_Folders_Scan_Button.TabIndex = 18
        Finder_Tab_Large_Folders_Scan_Button.Text = "Scan"
        Finder_Tab_Large_Folders_Scan_Button.UseVisualStyleBackColor = False
        '
        'Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox
        '
        Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox.FormattingEnabled = True
        Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox.Items.AddRange(New Object() {"Scan: C:\", "Scan: D:\", "Scan: E:\", "Scan: F:\", "Scan: G:\", "Scan: H:\"})
        Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox.Location = New System.Drawing.Point(29, 77)
        Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox.Name = "Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox"
        Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox.Size = New System.Drawing.Size(277, 21)
        Finder_Tab_Large_Folders_DriveLetter_Scan_ComboBox.TabIndex = 17
        '
        'Finder_Tab_Large_Folders_ListBox
        '
        Finder_Tab_Large_Folders_ListBox.FormattingEnabled = True
        Finder_Tab_Large_Folders_ListBox.Location = New System.Drawing.Point(29, 104)
        Finder_Tab_Large_Folders_ListBox.Name = "Finder_Tab_Large_Folders_ListBox"
        Finder_Tab_Large_Folders_ListBox.SelectionMode = System.Windows.Forms.SelectionMode.None
        Finder_Tab_Large_Folders_ListBox.Size = New System.Drawing.Size(769, 290)
        Finder_Tab_Large_Folders_ListBox.TabIndex = 16
        '
        'TabPage27
        '
        TabPage27.BackColor = System.Drawing.Color.White
        TabPage27.Controls.Add(Finder_Tab_Large_User_Profile_Button_Label)
        TabPage27.Controls.Add(User_Profile_Storage_Space_ListBox)
        TabPage27.Controls.Add(Label95)
        TabPage27.Controls.Add(Label97)
        TabPage27.Location = New System.Drawing.Point(4, 22)
        TabPage27.Name = "TabPage27"
        TabPage27.Size = New System.Drawing.Size(826, 405)
        TabPage27.TabIndex = 3
        TabPage27.Text = "Largest User Profile"
        '
        'Finder_Tab_Large_User_Profile_Button_Label
        '
        Finder_Tab_Large_User_Profile_Button_Label.AutoSize = True
        Finder_Tab_Large_User_Profile_Button_Label.ForeColor = System.Drawing.Color.SeaGreen
        Finder_Tab_Large_User_Profile_Button_Label.Location = New System.Drawing.Point(721, 57)
        Finder_Tab_Large_User_Profile_Button_Label.Name = "Finder_Tab_Large_User_Profile_Button_Label"
        Finder_Tab_Large_User_Profile_Button_Label.Size = New System.Drawing.Size(77, 13)
        Finder_Tab_Large_User_Profile_Button_Label.TabIndex = 24
        Finder_Tab_Large_User_Profile_Button_Label.Text = "In progress...."
        Finder_Tab_Large_User_Profile_Button_Label.Visible = False
        '
        'User_Profile_Storage_Space_ListBox
        '
        User_Profile_Storage_Space_ListBox.FormattingEnabled = True
        User_Profile_Storage_Space_ListBox.Location = New System.Drawing.Point(29, 75)
        User_Profile_Storage_Space_ListBox.Name = "User_Profile_Storage_Space_ListBox"
        User_Profile_Storage_Space_ListBox.SelectionMode = System.Windows.Forms.SelectionMode.None
        User_Profile_Storage_Space_ListBox.Size = New System.Drawing.Size(769, 290)
        User_Profile_Storage_Space_ListBox.TabIndex = 23
        '
        'Label95
        '
        Label95.ForeColor = System.Drawing.Color.Black
        Label95.Location = New System.Drawing.Point(57, 39)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(666, 38)
        Label95.TabIndex = 22
        Label95.Text = "The following list shows which local Windows user profiles are consuming the most" &
    " disk space."
        '
        'Label97
        '
        Label97.AutoSize = True
        Label97.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Label97.ForeColor = System.Drawing.Color.Black
        Label97.Location = New System.Drawing.Point(57, 21)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(117, 15)
        Label97.TabIndex = 21
        Label97.Text = "Largest User Profile"
        '
        'TextBox1
        '
        TextBox1.Location = New System.Drawing.Point(697, 3)
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New System.Drawing.Size(123, 22)
        TextBox1.TabIndex = 6
        TextBox1.Visible = False
        '
        'Finder_Tab_OS_Info_Label
        '
        Finder_Tab_OS_Info_Label.AutoSize = True
        Finder_Tab_OS_Info_Label.ForeColor = System.Drawing.Color.Black
        Finder_Tab_OS_Info_Label.Location = New System.Drawing.Point(123, 12)
        Finder_Tab_OS_Info_Label.Name = "Finder_Tab_OS_Info_Label"
        Finder_Tab_OS_Info_Label.Size = New System.Drawing.Size(49, 13)
        Finder_Tab_OS_Info_Label.TabIndex = 3
        Finder_Tab_OS_Info_Label.Text = "OS Info:"
        '
        'Key_Find_Info_Label
        '
        Key_Find_Info_Label.AutoSize = True
        Key_Find_Info_Label.ForeColor = System.Drawing.Color.Black
        Key_Find_Info_Label.Location = New System.Drawing.Point(404, 12)
        Key_Find_Info_Label.Name = "Key_Find_Info_Label"
        Key_Find_Info_Label.Size = New System.Drawing.Size(122, 13)
        Key_Find_Info_Label.TabIndex = 2
        Key_Find_Info_Label.Text = "Windows Product key:"
        '
        'TabPage8
        '
        TabPage8.BackColor = System.Drawing.Color.DarkGray
        TabPage8.Controls.Add(Label14)
        TabPage8.Controls.Add(Panel9)
        TabPage8.Controls.Add(Panel8)
        TabPage8.Controls.Add(Generator_Tab_Bulk_NumericUpDown)
        TabPage8.Controls.Add(Generator_Tab_Bulk_Button)
        TabPage8.Controls.Add(Label29)
        TabPage8.Controls.Add(Generator_Tab_Bulk_Textbox)
        TabPage8.Controls.Add(Generator_Tab_Bulk_Copy_Password_Button)
        TabPage8.Controls.Add(Generator_Tab_Single_Copy_Password_Button)
        TabPage8.Controls.Add(Label28)
        TabPage8.Controls.Add(Generator_Tab_CheckedListBox)
        TabPage8.Controls.Add(Generator_Tab_TrackBar)
        TabPage8.Controls.Add(Label27)
        TabPage8.Controls.Add(Label26)
        TabPage8.Controls.Add(Generator_Tab_NumericUpDown)
        TabPage8.Controls.Add(Generator_Tab_Single_TextBox)
        TabPage8.Controls.Add(Label24)
        TabPage8.Controls.Add(Label23)
        TabPage8.Location = New System.Drawing.Point(4, 22)
        TabPage8.Name = "TabPage8"
        TabPage8.Size = New System.Drawing.Size(826, 489)
        TabPage8.TabIndex = 5
        TabPage8.Text = "Generator"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Label14.ForeColor = System.Drawing.Color.Orange
        Label14.Location = New System.Drawing.Point(726, 396)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(67, 13)
        Label14.TabIndex = 42
        Label14.Text = "Pro Feature"
        '
        'Panel9
        '
        Panel9.Location = New System.Drawing.Point(-14, 86)
        Panel9.Name = "Panel9"
        Panel9.Size = New System.Drawing.Size(913, 29)
        Panel9.TabIndex = 17
        '
        'Panel8
        '
        Panel8.Location = New System.Drawing.Point(-12, 241)
        Panel8.Name = "Panel8"
        Panel8.Size = New System.Drawing.Size(872, 29)
        Panel8.TabIndex = 16
        '
        'Generator_Tab_Bulk_NumericUpDown
        '
        Generator_Tab_Bulk_NumericUpDown.Enabled = False
        Generator_Tab_Bulk_NumericUpDown.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Generator_Tab_Bulk_NumericUpDown.Location = New System.Drawing.Point(726, 276)
        Generator_Tab_Bulk_NumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Generator_Tab_Bulk_NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Generator_Tab_Bulk_NumericUpDown.Name = "Generator_Tab_Bulk_NumericUpDown"
        Generator_Tab_Bulk_NumericUpDown.Size = New System.Drawing.Size(91, 25)
        Generator_Tab_Bulk_NumericUpDown.TabIndex = 15
        Generator_Tab_Bulk_NumericUpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Generator_Tab_Bulk_Button
        '
        Generator_Tab_Bulk_Button.Enabled = False
        Generator_Tab_Bulk_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Generator_Tab_Bulk_Button.ForeColor = System.Drawing.Color.Black
        Generator_Tab_Bulk_Button.Location = New System.Drawing.Point(726, 307)
        Generator_Tab_Bulk_Button.Name = "Generator_Tab_Bulk_Button"
        Generator_Tab_Bulk_Button.Size = New System.Drawing.Size(91, 40)
        Generator_Tab_Bulk_Button.TabIndex = 14
        Generator_Tab_Bulk_Button.Text = "Bulk Create"
        Generator_Tab_Bulk_Button.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.ForeColor = System.Drawing.Color.Black
        Label29.Location = New System.Drawing.Point(32, 31)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(494, 13)
        Label29.TabIndex = 13
        Label29.Text = "Below you can generate a single password or bulk passwords with the click of a sin" &
    "gle button."
        '
        'Generator_Tab_Bulk_Textbox
        '
        Generator_Tab_Bulk_Textbox.Enabled = False
        Generator_Tab_Bulk_Textbox.Location = New System.Drawing.Point(9, 276)
        Generator_Tab_Bulk_Textbox.Multiline = True
        Generator_Tab_Bulk_Textbox.Name = "Generator_Tab_Bulk_Textbox"
        Generator_Tab_Bulk_Textbox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Generator_Tab_Bulk_Textbox.Size = New System.Drawing.Size(711, 186)
        Generator_Tab_Bulk_Textbox.TabIndex = 12
        '
        'Generator_Tab_Bulk_Copy_Password_Button
        '
        Generator_Tab_Bulk_Copy_Password_Button.Enabled = False
        Generator_Tab_Bulk_Copy_Password_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Generator_Tab_Bulk_Copy_Password_Button.ForeColor = System.Drawing.Color.Black
        Generator_Tab_Bulk_Copy_Password_Button.Location = New System.Drawing.Point(726, 353)
        Generator_Tab_Bulk_Copy_Password_Button.Name = "Generator_Tab_Bulk_Copy_Password_Button"
        Generator_Tab_Bulk_Copy_Password_Button.Size = New System.Drawing.Size(91, 40)
        Generator_Tab_Bulk_Copy_Password_Button.TabIndex = 11
        Generator_Tab_Bulk_Copy_Password_Button.Text = "Copy Passwords"
        Generator_Tab_Bulk_Copy_Password_Button.UseVisualStyleBackColor = True
        '
        'Generator_Tab_Single_Copy_Password_Button
        '
        Generator_Tab_Single_Copy_Password_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Generator_Tab_Single_Copy_Password_Button.ForeColor = System.Drawing.Color.Black
        Generator_Tab_Single_Copy_Password_Button.Location = New System.Drawing.Point(656, 42)
        Generator_Tab_Single_Copy_Password_Button.Name = "Generator_Tab_Single_Copy_Password_Button"
        Generator_Tab_Single_Copy_Password_Button.Size = New System.Drawing.Size(137, 40)
        Generator_Tab_Single_Copy_Password_Button.TabIndex = 10
        Generator_Tab_Single_Copy_Password_Button.Text = "Copy Password"
        Generator_Tab_Single_Copy_Password_Button.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Label28.ForeColor = System.Drawing.Color.Black
        Label28.Location = New System.Drawing.Point(32, 119)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(204, 21)
        Label28.TabIndex = 9
        Label28.Text = "Customise your password"
        '
        'Generator_Tab_CheckedListBox
        '
        Generator_Tab_CheckedListBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Generator_Tab_CheckedListBox.CheckOnClick = True
        Generator_Tab_CheckedListBox.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Generator_Tab_CheckedListBox.FormattingEnabled = True
        Generator_Tab_CheckedListBox.Items.AddRange(New Object() {"Lowercase", "Uppercase", "Numbers", "Symbols"})
        Generator_Tab_CheckedListBox.Location = New System.Drawing.Point(308, 153)
        Generator_Tab_CheckedListBox.Name = "Generator_Tab_CheckedListBox"
        Generator_Tab_CheckedListBox.Size = New System.Drawing.Size(117, 80)
        Generator_Tab_CheckedListBox.TabIndex = 8
        '
        'Generator_Tab_TrackBar
        '
        Generator_Tab_TrackBar.BackColor = System.Drawing.Color.White
        Generator_Tab_TrackBar.Location = New System.Drawing.Point(88, 188)
        Generator_Tab_TrackBar.Maximum = 50
        Generator_Tab_TrackBar.Minimum = 1
        Generator_Tab_TrackBar.Name = "Generator_Tab_TrackBar"
        Generator_Tab_TrackBar.Size = New System.Drawing.Size(214, 45)
        Generator_Tab_TrackBar.TabIndex = 7
        Generator_Tab_TrackBar.TickStyle = System.Windows.Forms.TickStyle.None
        Generator_Tab_TrackBar.Value = 10
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Label27.ForeColor = System.Drawing.Color.Black
        Label27.Location = New System.Drawing.Point(32, 152)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(94, 15)
        Label27.TabIndex = 6
        Label27.Text = "Password length"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Font = New System.Drawing.Font("Arial Narrow", 8.25!)
        Label26.ForeColor = System.Drawing.Color.Black
        Label26.Location = New System.Drawing.Point(29, 133)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(602, 15)
        Label26.TabIndex = 5
        Label26.Text = "_______________________________________________________________________________________________________________________"
        '
        'Generator_Tab_NumericUpDown
        '
        Generator_Tab_NumericUpDown.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Generator_Tab_NumericUpDown.Location = New System.Drawing.Point(35, 188)
        Generator_Tab_NumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Generator_Tab_NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Generator_Tab_NumericUpDown.Name = "Generator_Tab_NumericUpDown"
        Generator_Tab_NumericUpDown.Size = New System.Drawing.Size(47, 25)
        Generator_Tab_NumericUpDown.TabIndex = 4
        Generator_Tab_NumericUpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Generator_Tab_Single_TextBox
        '
        Generator_Tab_Single_TextBox.Location = New System.Drawing.Point(9, 53)
        Generator_Tab_Single_TextBox.Name = "Generator_Tab_Single_TextBox"
        Generator_Tab_Single_TextBox.Size = New System.Drawing.Size(641, 22)
        Generator_Tab_Single_TextBox.TabIndex = 2
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.ForeColor = System.Drawing.Color.Black
        Label24.Location = New System.Drawing.Point(640, 6)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(79, 13)
        Label24.TabIndex = 1
        Label24.Text = "Key Generator"
        Label24.Visible = False
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Label23.ForeColor = System.Drawing.Color.Black
        Label23.Location = New System.Drawing.Point(28, 6)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(150, 21)
        Label23.TabIndex = 0
        Label23.Text = "Password Generator"
        '
        'TabPage9
        '
        TabPage9.BackColor = System.Drawing.Color.DarkGray
        TabPage9.Controls.Add(Launch_Tab_Clear_List_Button)
        TabPage9.Controls.Add(Launch_Tab_Browse_ComboBox)
        TabPage9.Controls.Add(Launch_Tab_Remove_Button)
        TabPage9.Controls.Add(Launch_Tab_Add_Button)
        TabPage9.Controls.Add(Launch_Tab_Browse_Button)
        TabPage9.Controls.Add(Launch_Tab_Browse_TextBox)
        TabPage9.Controls.Add(Label37)
        TabPage9.Controls.Add(Panel13)
        TabPage9.Controls.Add(Label33)
        TabPage9.Controls.Add(Launch_Tab_ListBox)
        TabPage9.Controls.Add(Label25)
        TabPage9.Location = New System.Drawing.Point(4, 22)
        TabPage9.Name = "TabPage9"
        TabPage9.Size = New System.Drawing.Size(826, 489)
        TabPage9.TabIndex = 6
        TabPage9.Text = "Launch"
        '
        'Launch_Tab_Clear_List_Button
        '
        Launch_Tab_Clear_List_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Launch_Tab_Clear_List_Button.ForeColor = System.Drawing.Color.Black
        Launch_Tab_Clear_List_Button.Location = New System.Drawing.Point(10, 425)
        Launch_Tab_Clear_List_Button.Name = "Launch_Tab_Clear_List_Button"
        Launch_Tab_Clear_List_Button.Size = New System.Drawing.Size(345, 25)
        Launch_Tab_Clear_List_Button.TabIndex = 11
        Launch_Tab_Clear_List_Button.Text = "Clear List"
        Launch_Tab_Clear_List_Button.UseVisualStyleBackColor = True
        '
        'Launch_Tab_Browse_ComboBox
        '
        Launch_Tab_Browse_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Launch_Tab_Browse_ComboBox.FormattingEnabled = True
        Launch_Tab_Browse_ComboBox.Items.AddRange(New Object() {"Program", "File", "Folder"})
        Launch_Tab_Browse_ComboBox.Location = New System.Drawing.Point(397, 159)
        Launch_Tab_Browse_ComboBox.Name = "Launch_Tab_Browse_ComboBox"
        Launch_Tab_Browse_ComboBox.Size = New System.Drawing.Size(204, 21)
        Launch_Tab_Browse_ComboBox.TabIndex = 9
        '
        'Launch_Tab_Remove_Button
        '
        Launch_Tab_Remove_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Launch_Tab_Remove_Button.ForeColor = System.Drawing.Color.Black
        Launch_Tab_Remove_Button.Location = New System.Drawing.Point(10, 453)
        Launch_Tab_Remove_Button.Name = "Launch_Tab_Remove_Button"
        Launch_Tab_Remove_Button.Size = New System.Drawing.Size(345, 25)
        Launch_Tab_Remove_Button.TabIndex = 8
        Launch_Tab_Remove_Button.Text = "Remove Selected Item"
        Launch_Tab_Remove_Button.UseVisualStyleBackColor = True
        '
        'Launch_Tab_Add_Button
        '
        Launch_Tab_Add_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Launch_Tab_Add_Button.ForeColor = System.Drawing.Color.Black
        Launch_Tab_Add_Button.Location = New System.Drawing.Point(713, 148)
        Launch_Tab_Add_Button.Name = "Launch_Tab_Add_Button"
        Launch_Tab_Add_Button.Size = New System.Drawing.Size(100, 40)
        Launch_Tab_Add_Button.TabIndex = 7
        Launch_Tab_Add_Button.Text = "Add"
        Launch_Tab_Add_Button.UseVisualStyleBackColor = True
        '
        'Launch_Tab_Browse_Button
        '
        Launch_Tab_Browse_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Launch_Tab_Browse_Button.ForeColor = System.Drawing.Color.Black
        Launch_Tab_Browse_Button.Location = New System.Drawing.Point(607, 148)
        Launch_Tab_Browse_Button.Name = "Launch_Tab_Browse_Button"
        Launch_Tab_Browse_Button.Size = New System.Drawing.Size(100, 40)
        Launch_Tab_Browse_Button.TabIndex = 6
        Launch_Tab_Browse_Button.Text = "Browse"
        Launch_Tab_Browse_Button.UseVisualStyleBackColor = True
        '
        'Launch_Tab_Browse_TextBox
        '
        Launch_Tab_Browse_TextBox.Location = New System.Drawing.Point(397, 120)
        Launch_Tab_Browse_TextBox.Name = "Launch_Tab_Browse_TextBox"
        Launch_Tab_Browse_TextBox.Size = New System.Drawing.Size(416, 22)
        Launch_Tab_Browse_TextBox.TabIndex = 5
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(397, 100)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(282, 13)
        Label37.TabIndex = 4
        Label37.Text = "Add files, folders and programs to add to system tray."
        '
        'Panel13
        '
        Panel13.Location = New System.Drawing.Point(364, -46)
        Panel13.Name = "Panel13"
        Panel13.Size = New System.Drawing.Size(22, 582)
        Panel13.TabIndex = 3
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.ForeColor = System.Drawing.Color.Black
        Label33.Location = New System.Drawing.Point(10, 10)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(223, 13)
        Label33.TabIndex = 2
        Label33.Text = "Files, Folders and Programs in system tray."
        '
        'Launch_Tab_ListBox
        '
        Launch_Tab_ListBox.FormattingEnabled = True
        Launch_Tab_ListBox.Location = New System.Drawing.Point(10, 30)
        Launch_Tab_ListBox.Name = "Launch_Tab_ListBox"
        Launch_Tab_ListBox.Size = New System.Drawing.Size(345, 420)
        Launch_Tab_ListBox.TabIndex = 1
        '
        'Label25
        '
        Label25.ForeColor = System.Drawing.Color.Black
        Label25.Location = New System.Drawing.Point(397, 20)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(383, 33)
        Label25.TabIndex = 0
        Label25.Text = "Quick launch programs, files and folders from the Easy System Utility Icon in your" &
    " Windows system tray."
        '
        'TabPage10
        '
        TabPage10.BackColor = System.Drawing.Color.DarkGray
        TabPage10.Controls.Add(Settings_Tab_Top_Menu_Panel)
        TabPage10.Controls.Add(Settings_Tab_Main_TabControl_Panel)
        TabPage10.Location = New System.Drawing.Point(4, 22)
        TabPage10.Name = "TabPage10"
        TabPage10.Size = New System.Drawing.Size(826, 489)
        TabPage10.TabIndex = 7
        TabPage10.Text = "Settings"
        '
        'Settings_Tab_Top_Menu_Panel
        '
        Settings_Tab_Top_Menu_Panel.Controls.Add(Settings_Tab_Custom_Exclude_Menu_Label)
        Settings_Tab_Top_Menu_Panel.Controls.Add(Settings_Tab_Activate_Menu_Label)
        Settings_Tab_Top_Menu_Panel.Controls.Add(Settings_Tab_Settings_Menu_Label)
        Settings_Tab_Top_Menu_Panel.Controls.Add(Settings_Tab_Custom_Include_Menu_Label)
        Settings_Tab_Top_Menu_Panel.Location = New System.Drawing.Point(-11, -4)
        Settings_Tab_Top_Menu_Panel.Name = "Settings_Tab_Top_Menu_Panel"
        Settings_Tab_Top_Menu_Panel.Size = New System.Drawing.Size(849, 68)
        Settings_Tab_Top_Menu_Panel.TabIndex = 33
        '
        'Settings_Tab_Custom_Exclude_Menu_Label
        '
        Settings_Tab_Custom_Exclude_Menu_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Settings_Tab_Custom_Exclude_Menu_Label.ForeColor = System.Drawing.Color.Black
        Settings_Tab_Custom_Exclude_Menu_Label.Location = New System.Drawing.Point(431, 25)
        Settings_Tab_Custom_Exclude_Menu_Label.Name = "Settings_Tab_Custom_Exclude_Menu_Label"
        Settings_Tab_Custom_Exclude_Menu_Label.Size = New System.Drawing.Size(130, 20)
        Settings_Tab_Custom_Exclude_Menu_Label.TabIndex = 33
        Settings_Tab_Custom_Exclude_Menu_Label.Text = "Exclude Locations"
        Settings_Tab_Custom_Exclude_Menu_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Settings_Tab_Activate_Menu_Label
        '
        Settings_Tab_Activate_Menu_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Settings_Tab_Activate_Menu_Label.ForeColor = System.Drawing.Color.Black
        Settings_Tab_Activate_Menu_Label.Location = New System.Drawing.Point(159, 25)
        Settings_Tab_Activate_Menu_Label.Name = "Settings_Tab_Activate_Menu_Label"
        Settings_Tab_Activate_Menu_Label.Size = New System.Drawing.Size(130, 20)
        Settings_Tab_Activate_Menu_Label.TabIndex = 32
        Settings_Tab_Activate_Menu_Label.Text = "Activate PRO"
        Settings_Tab_Activate_Menu_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Settings_Tab_Settings_Menu_Label
        '
        Settings_Tab_Settings_Menu_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Settings_Tab_Settings_Menu_Label.ForeColor = System.Drawing.Color.Black
        Settings_Tab_Settings_Menu_Label.Location = New System.Drawing.Point(23, 25)
        Settings_Tab_Settings_Menu_Label.Name = "Settings_Tab_Settings_Menu_Label"
        Settings_Tab_Settings_Menu_Label.Size = New System.Drawing.Size(130, 20)
        Settings_Tab_Settings_Menu_Label.TabIndex = 30
        Settings_Tab_Settings_Menu_Label.Text = "Settings"
        Settings_Tab_Settings_Menu_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Settings_Tab_Custom_Include_Menu_Label
        '
        Settings_Tab_Custom_Include_Menu_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Settings_Tab_Custom_Include_Menu_Label.ForeColor = System.Drawing.Color.Black
        Settings_Tab_Custom_Include_Menu_Label.Location = New System.Drawing.Point(295, 25)
        Settings_Tab_Custom_Include_Menu_Label.Name = "Settings_Tab_Custom_Include_Menu_Label"
        Settings_Tab_Custom_Include_Menu_Label.Size = New System.Drawing.Size(130, 20)
        Settings_Tab_Custom_Include_Menu_Label.TabIndex = 31
        Settings_Tab_Custom_Include_Menu_Label.Text = "Include Locations"
        Settings_Tab_Custom_Include_Menu_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Settings_Tab_Main_TabControl_Panel
        '
        Settings_Tab_Main_TabControl_Panel.Controls.Add(Settings_Tab_Main_TabControl)
        Settings_Tab_Main_TabControl_Panel.Location = New System.Drawing.Point(9, 70)
        Settings_Tab_Main_TabControl_Panel.Name = "Settings_Tab_Main_TabControl_Panel"
        Settings_Tab_Main_TabControl_Panel.Size = New System.Drawing.Size(799, 390)
        Settings_Tab_Main_TabControl_Panel.TabIndex = 29
        '
        'Settings_Tab_Main_TabControl
        '
        Settings_Tab_Main_TabControl.Controls.Add(TabPage23)
        Settings_Tab_Main_TabControl.Controls.Add(TabPage24)
        Settings_Tab_Main_TabControl.Controls.Add(TabPage25)
        Settings_Tab_Main_TabControl.Controls.Add(TabPage26)
        Settings_Tab_Main_TabControl.Location = New System.Drawing.Point(-7, -10)
        Settings_Tab_Main_TabControl.Name = "Settings_Tab_Main_TabControl"
        Settings_Tab_Main_TabControl.SelectedIndex = 0
        Settings_Tab_Main_TabControl.Size = New System.Drawing.Size(818, 413)
        Settings_Tab_Main_TabControl.TabIndex = 0
        '
        'TabPage23
        '
        TabPage23.BackColor = System.Drawing.Color.White
        TabPage23.Controls.Add(Settings_Share_Usage_Analytics_CheckBox)
        TabPage23.Controls.Add(Settings_Language_ComboBox)
        TabPage23.Controls.Add(Label98)
        TabPage23.Controls.Add(Label64)
        TabPage23.Controls.Add(Settings_Quick_Clean_System_Tray_CheckBox)
        TabPage23.Controls.Add(Settings_Context_Menu_CheckBox)
        TabPage23.Controls.Add(Settings_Save_Button)
        TabPage23.Controls.Add(Settings_Start_With_Windows_CheckBox)
        TabPage23.Controls.Add(ESU_Current_Version_Label)
        TabPage23.Controls.Add(Settings_AutoClean_CheckBox)
        TabPage23.Controls.Add(Settings_AutoClean_Task_ComboBox)
        TabPage23.Controls.Add(Settings_AutoClean_Days_ComboBox)
        TabPage23.Controls.Add(Settings_AutoClean_DateTimePicker)
        TabPage23.Controls.Add(Settings_Clean_On_Windows_Startup_CheckBox)
        TabPage23.Controls.Add(Settings_Minimise_System_Tray_CheckBox)
        TabPage23.Controls.Add(Settings_Save_Button_Saved_Label)
        TabPage23.Controls.Add(Settings_Tab_Report_Bug_Label)
        TabPage23.Location = New System.Drawing.Point(4, 22)
        TabPage23.Name = "TabPage23"
        TabPage23.Padding = New System.Windows.Forms.Padding(3)
        TabPage23.Size = New System.Drawing.Size(810, 387)
        TabPage23.TabIndex = 0
        TabPage23.Text = "Settings"
        '
        'Settings_Share_Usage_Analytics_CheckBox
        '
        Settings_Share_Usage_Analytics_CheckBox.AutoSize = True
        Settings_Share_Usage_Analytics_CheckBox.Checked = True
        Settings_Share_Usage_Analytics_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Settings_Share_Usage_Analytics_CheckBox.Location = New System.Drawing.Point(45, 267)
        Settings_Share_Usage_Analytics_CheckBox.Name = "Settings_Share_Usage_Analytics_CheckBox"
        Settings_Share_Usage_Analytics_CheckBox.Size = New System.Drawing.Size(391, 17)
        Settings_Share_Usage_Analytics_CheckBox.TabIndex = 31
        Settings_Share_Usage_Analytics_CheckBox.Text = "Help improve Easy System Utility by sharing anonymous usage statistics"
        ToolTip1.SetToolTip(Settings_Share_Usage_Analytics_CheckBox, "Anonymous feature usage information is used to help improve Easy System Utility. " &
        "This setting can be disabled at any time.")
        Settings_Share_Usage_Analytics_CheckBox.UseVisualStyleBackColor = True
        '
        'Settings_Language_ComboBox
        '
        Settings_Language_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Settings_Language_ComboBox.FormattingEnabled = True
        Settings_Language_ComboBox.Items.AddRange(New Object() {"English", "Arabic", "Italian", "Polish", "French", "German", "Spanish"})
        Settings_Language_ComboBox.Location = New System.Drawing.Point(109, 169)
        Settings_Language_ComboBox.Name = "Settings_Language_ComboBox"
        Settings_Language_ComboBox.Size = New System.Drawing.Size(121, 21)
        Settings_Language_ComboBox.TabIndex = 30
        '
        'Label98
        '
        Label98.AutoSize = True
        Label98.Location = New System.Drawing.Point(42, 172)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(61, 13)
        Label98.TabIndex = 29
        Label98.Text = "Language:"
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Location = New System.Drawing.Point(28, 43)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(265, 13)
        Label64.TabIndex = 16
        Label64.Text = "You can change Easy System Utility settings below."
        '
        'Settings_Quick_Clean_System_Tray_CheckBox
        '
        Settings_Quick_Clean_System_Tray_CheckBox.AutoSize = True
        Settings_Quick_Clean_System_Tray_CheckBox.Location = New System.Drawing.Point(45, 142)
        Settings_Quick_Clean_System_Tray_CheckBox.Name = "Settings_Quick_Clean_System_Tray_CheckBox"
        Settings_Quick_Clean_System_Tray_CheckBox.Size = New System.Drawing.Size(239, 17)
        Settings_Quick_Clean_System_Tray_CheckBox.TabIndex = 27
        Settings_Quick_Clean_System_Tray_CheckBox.Text = "Add quick clean option to the system tray"
        Settings_Quick_Clean_System_Tray_CheckBox.UseVisualStyleBackColor = True
        '
        'Settings_Context_Menu_CheckBox
        '
        Settings_Context_Menu_CheckBox.AutoSize = True
        Settings_Context_Menu_CheckBox.Location = New System.Drawing.Point(451, 131)
        Settings_Context_Menu_CheckBox.Name = "Settings_Context_Menu_CheckBox"
        Settings_Context_Menu_CheckBox.Size = New System.Drawing.Size(299, 17)
        Settings_Context_Menu_CheckBox.TabIndex = 0
        Settings_Context_Menu_CheckBox.Text = "Add reduce image file size to Windows context menu"
        Settings_Context_Menu_CheckBox.UseVisualStyleBackColor = True
        Settings_Context_Menu_CheckBox.Visible = False
        '
        'Settings_Save_Button
        '
        Settings_Save_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Settings_Save_Button.ForeColor = System.Drawing.Color.Black
        Settings_Save_Button.Location = New System.Drawing.Point(651, 300)
        Settings_Save_Button.Name = "Settings_Save_Button"
        Settings_Save_Button.Size = New System.Drawing.Size(135, 40)
        Settings_Save_Button.TabIndex = 8
        Settings_Save_Button.Text = "Save"
        Settings_Save_Button.UseVisualStyleBackColor = True
        '
        'Settings_Start_With_Windows_CheckBox
        '
        Settings_Start_With_Windows_CheckBox.AutoSize = True
        Settings_Start_With_Windows_CheckBox.Checked = True
        Settings_Start_With_Windows_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Settings_Start_With_Windows_CheckBox.Location = New System.Drawing.Point(45, 73)
        Settings_Start_With_Windows_CheckBox.Name = "Settings_Start_With_Windows_CheckBox"
        Settings_Start_With_Windows_CheckBox.Size = New System.Drawing.Size(128, 17)
        Settings_Start_With_Windows_CheckBox.TabIndex = 9
        Settings_Start_With_Windows_CheckBox.Text = "Start with Windows"
        Settings_Start_With_Windows_CheckBox.UseVisualStyleBackColor = True
        '
        'ESU_Current_Version_Label
        '
        ESU_Current_Version_Label.Location = New System.Drawing.Point(630, 36)
        ESU_Current_Version_Label.Name = "ESU_Current_Version_Label"
        ESU_Current_Version_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        ESU_Current_Version_Label.Size = New System.Drawing.Size(156, 13)
        ESU_Current_Version_Label.TabIndex = 28
        ESU_Current_Version_Label.Text = "Current Version: 1.0.0.0"
        ESU_Current_Version_Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Settings_AutoClean_CheckBox
        '
        Settings_AutoClean_CheckBox.AutoSize = True
        Settings_AutoClean_CheckBox.Enabled = False
        Settings_AutoClean_CheckBox.Location = New System.Drawing.Point(45, 206)
        Settings_AutoClean_CheckBox.Name = "Settings_AutoClean_CheckBox"
        Settings_AutoClean_CheckBox.Size = New System.Drawing.Size(488, 17)
        Settings_AutoClean_CheckBox.TabIndex = 10
        Settings_AutoClean_CheckBox.Text = "Automatic Clean (PRO) - The options you saved on the Clean Tab are what will be c" &
    "leaned."
        Settings_AutoClean_CheckBox.UseVisualStyleBackColor = True
        '
        'Settings_AutoClean_Task_ComboBox
        '
        Settings_AutoClean_Task_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Settings_AutoClean_Task_ComboBox.Enabled = False
        Settings_AutoClean_Task_ComboBox.FormattingEnabled = True
        Settings_AutoClean_Task_ComboBox.Items.AddRange(New Object() {"Daily", "Weekly", "Monthly"})
        Settings_AutoClean_Task_ComboBox.Location = New System.Drawing.Point(45, 229)
        Settings_AutoClean_Task_ComboBox.Name = "Settings_AutoClean_Task_ComboBox"
        Settings_AutoClean_Task_ComboBox.Size = New System.Drawing.Size(121, 21)
        Settings_AutoClean_Task_ComboBox.TabIndex = 11
        '
        'Settings_AutoClean_Days_ComboBox
        '
        Settings_AutoClean_Days_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Settings_AutoClean_Days_ComboBox.FormattingEnabled = True
        Settings_AutoClean_Days_ComboBox.Items.AddRange(New Object() {"Monday", "Tuesday", "Wedensday", "Thursday", "Friday", "Saturday", "Sunday"})
        Settings_AutoClean_Days_ComboBox.Location = New System.Drawing.Point(299, 228)
        Settings_AutoClean_Days_ComboBox.Name = "Settings_AutoClean_Days_ComboBox"
        Settings_AutoClean_Days_ComboBox.Size = New System.Drawing.Size(121, 21)
        Settings_AutoClean_Days_ComboBox.TabIndex = 13
        Settings_AutoClean_Days_ComboBox.Visible = False
        '
        'Settings_AutoClean_DateTimePicker
        '
        Settings_AutoClean_DateTimePicker.Enabled = False
        Settings_AutoClean_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Settings_AutoClean_DateTimePicker.Location = New System.Drawing.Point(172, 228)
        Settings_AutoClean_DateTimePicker.Name = "Settings_AutoClean_DateTimePicker"
        Settings_AutoClean_DateTimePicker.ShowUpDown = True
        Settings_AutoClean_DateTimePicker.Size = New System.Drawing.Size(121, 22)
        Settings_AutoClean_DateTimePicker.TabIndex = 14
        Settings_AutoClean_DateTimePicker.Value = New Date(2023, 11, 4, 0, 0, 0, 0)
        '
        'Settings_Clean_On_Windows_Startup_CheckBox
        '
        Settings_Clean_On_Windows_Startup_CheckBox.AutoSize = True
        Settings_Clean_On_Windows_Startup_CheckBox.Enabled = False
        Settings_Clean_On_Windows_Startup_CheckBox.Location = New System.Drawing.Point(45, 96)
        Settings_Clean_On_Windows_Startup_CheckBox.Name = "Settings_Clean_On_Windows_Startup_CheckBox"
        Settings_Clean_On_Windows_Startup_CheckBox.Size = New System.Drawing.Size(542, 17)
        Settings_Clean_On_Windows_Startup_CheckBox.TabIndex = 15
        Settings_Clean_On_Windows_Startup_CheckBox.Text = "Clean on Windows startup (PRO) - The options you saved on the Clean Tab are what w" &
    "ill be cleaned."
        Settings_Clean_On_Windows_Startup_CheckBox.UseVisualStyleBackColor = True
        '
        'Settings_Minimise_System_Tray_CheckBox
        '
        Settings_Minimise_System_Tray_CheckBox.AutoSize = True
        Settings_Minimise_System_Tray_CheckBox.Checked = True
        Settings_Minimise_System_Tray_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Settings_Minimise_System_Tray_CheckBox.Location = New System.Drawing.Point(45, 119)
    End Sub

End Class
