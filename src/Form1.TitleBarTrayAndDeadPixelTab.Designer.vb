Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeTitleBarTrayAndDeadPixelTab()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Easy_System_Utility_Title_Label
        '
        Me.Easy_System_Utility_Title_Label.Name = "Easy_System_Utility_Title_Label"
        Me.Easy_System_Utility_Title_Label.Size = New System.Drawing.Size(175, 32)
        Me.Easy_System_Utility_Title_Label.TabIndex = 11
        Me.Easy_System_Utility_Title_Label.Text = "Easy System Utility"
        Me.Easy_System_Utility_Title_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Start_ESU_As_Admin_Button)
        Me.Panel3.Controls.Add(Me.Main_TabControl_Community_Label)
        Me.Panel3.Controls.Add(Me.Main_TabControl_ProTools_Label)
        Me.Panel3.Controls.Add(Me.Check_For_Updates_Label)
        Me.Panel3.Controls.Add(Me.Unlock_Pro_Version_Label)
        Me.Panel3.Controls.Add(Me.Main_TabControl_Home_Label)
        Me.Panel3.Controls.Add(Me.Main_TabControl_Clean_Label)
        Me.Panel3.Controls.Add(Me.Easy_System_Utility_Title_Label)
        Me.Panel3.Controls.Add(Me.Main_TabControl_Unlocker_Label)
        Me.Panel3.Controls.Add(Me.Main_TabControl_Repair_Label)
        Me.Panel3.Controls.Add(Me.Main_TabControl_Settings_Label)
        Me.Panel3.Controls.Add(Me.Main_TabControl_Finder_Label)
        Me.Panel3.Controls.Add(Me.Main_TabControl_Launch_Label)
        Me.Panel3.Controls.Add(Me.Main_TabControl_Generator_Label)
        Me.Panel3.Location = New System.Drawing.Point(-6, -10)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(184, 534)
        Me.Panel3.TabIndex = 12
        '
        'Start_ESU_As_Admin_Button
        '
        Me.Start_ESU_As_Admin_Button.BackColor = System.Drawing.SystemColors.Window
        Me.Start_ESU_As_Admin_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Start_ESU_As_Admin_Button.ForeColor = System.Drawing.Color.Black
        Me.Start_ESU_As_Admin_Button.Location = New System.Drawing.Point(21, 428)
        Me.Start_ESU_As_Admin_Button.Name = "Start_ESU_As_Admin_Button"
        Me.Start_ESU_As_Admin_Button.Size = New System.Drawing.Size(145, 40)
        Me.Start_ESU_As_Admin_Button.TabIndex = 18
        Me.Start_ESU_As_Admin_Button.Text = "Start ESU as administrator"
        Me.Start_ESU_As_Admin_Button.UseVisualStyleBackColor = False
        Me.Start_ESU_As_Admin_Button.Visible = False
        '
        'Main_TabControl_Community_Label
        '
        Me.Main_TabControl_Community_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Main_TabControl_Community_Label.ForeColor = System.Drawing.Color.White
        Me.Main_TabControl_Community_Label.Location = New System.Drawing.Point(9, 357)
        Me.Main_TabControl_Community_Label.Name = "Main_TabControl_Community_Label"
        Me.Main_TabControl_Community_Label.Size = New System.Drawing.Size(170, 44)
        Me.Main_TabControl_Community_Label.TabIndex = 14
        Me.Main_TabControl_Community_Label.Text = "Community"
        Me.Main_TabControl_Community_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Main_TabControl_Community_Label.Visible = False
        '
        'Main_TabControl_ProTools_Label
        '
        Me.Main_TabControl_ProTools_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Main_TabControl_ProTools_Label.ForeColor = System.Drawing.Color.White
        Me.Main_TabControl_ProTools_Label.Location = New System.Drawing.Point(9, 297)
        Me.Main_TabControl_ProTools_Label.Name = "Main_TabControl_ProTools_Label"
        Me.Main_TabControl_ProTools_Label.Size = New System.Drawing.Size(170, 30)
        Me.Main_TabControl_ProTools_Label.TabIndex = 13
        Me.Main_TabControl_ProTools_Label.Text = "PRO Tools"
        Me.Main_TabControl_ProTools_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Check_For_Updates_Label
        '
        Me.Check_For_Updates_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_For_Updates_Label.ForeColor = System.Drawing.Color.White
        Me.Check_For_Updates_Label.Location = New System.Drawing.Point(9, 513)
        Me.Check_For_Updates_Label.Name = "Check_For_Updates_Label"
        Me.Check_For_Updates_Label.Size = New System.Drawing.Size(171, 13)
        Me.Check_For_Updates_Label.TabIndex = 12
        Me.Check_For_Updates_Label.Text = "Check for updates"
        Me.Check_For_Updates_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Unlock_Pro_Version_Label
        '
        Me.Unlock_Pro_Version_Label.AutoSize = True
        Me.Unlock_Pro_Version_Label.BackColor = System.Drawing.Color.Transparent
        Me.Unlock_Pro_Version_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Unlock_Pro_Version_Label.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Unlock_Pro_Version_Label.ForeColor = System.Drawing.Color.White
        Me.Unlock_Pro_Version_Label.Location = New System.Drawing.Point(17, 480)
        Me.Unlock_Pro_Version_Label.Name = "Unlock_Pro_Version_Label"
        Me.Unlock_Pro_Version_Label.Size = New System.Drawing.Size(149, 21)
        Me.Unlock_Pro_Version_Label.TabIndex = 10
        Me.Unlock_Pro_Version_Label.Text = "Unlock PRO Version"
        '
        'Main_Close_Label
        '
        Me.Main_Close_Label.BackColor = System.Drawing.Color.Transparent
        Me.Main_Close_Label.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Main_Close_Label.ForeColor = System.Drawing.Color.Black
        Me.Main_Close_Label.Location = New System.Drawing.Point(974, 0)
        Me.Main_Close_Label.Name = "Main_Close_Label"
        Me.Main_Close_Label.Size = New System.Drawing.Size(24, 24)
        Me.Main_Close_Label.TabIndex = 13
        Me.Main_Close_Label.Text = "X"
        Me.Main_Close_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Main_Minimize_Label
        '
        Me.Main_Minimize_Label.BackColor = System.Drawing.Color.Transparent
        Me.Main_Minimize_Label.Font = New System.Drawing.Font("Arial", 18.0!)
        Me.Main_Minimize_Label.ForeColor = System.Drawing.Color.Black
        Me.Main_Minimize_Label.Location = New System.Drawing.Point(944, -2)
        Me.Main_Minimize_Label.Name = "Main_Minimize_Label"
        Me.Main_Minimize_Label.Size = New System.Drawing.Size(24, 24)
        Me.Main_Minimize_Label.TabIndex = 14
        Me.Main_Minimize_Label.Text = "-"
        Me.Main_Minimize_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Easy_System_Utility_Main_Top_Title_Label
        '
        Me.Easy_System_Utility_Main_Top_Title_Label.BackColor = System.Drawing.Color.Transparent
        Me.Easy_System_Utility_Main_Top_Title_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Easy_System_Utility_Main_Top_Title_Label.ForeColor = System.Drawing.Color.DimGray
        Me.Easy_System_Utility_Main_Top_Title_Label.Location = New System.Drawing.Point(215, 0)
        Me.Easy_System_Utility_Main_Top_Title_Label.Name = "Easy_System_Utility_Main_Top_Title_Label"
        Me.Easy_System_Utility_Main_Top_Title_Label.Size = New System.Drawing.Size(723, 22)
        Me.Easy_System_Utility_Main_Top_Title_Label.TabIndex = 15
        Me.Easy_System_Utility_Main_Top_Title_Label.Text = "Home"
        Me.Easy_System_Utility_Main_Top_Title_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'System_Tray_ContextMenuStrip
        '
        Me.System_Tray_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CleanSavedSelectionToolStripMenuItem, Me.ToolStripSeparator1, Me.OpenEasySystemUtilityToolStripMenuItem, Me.ExitEasySystemUtilityToolStripMenuItem})
        Me.System_Tray_ContextMenuStrip.Name = "System_Tray_ContextMenuStrip"
        Me.System_Tray_ContextMenuStrip.Size = New System.Drawing.Size(205, 76)
        '
        'CleanSavedSelectionToolStripMenuItem
        '
        Me.CleanSavedSelectionToolStripMenuItem.Name = "CleanSavedSelectionToolStripMenuItem"
        Me.CleanSavedSelectionToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.CleanSavedSelectionToolStripMenuItem.Text = "Clean Saved Selection"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(201, 6)
        '
        'OpenEasySystemUtilityToolStripMenuItem
        '
        Me.OpenEasySystemUtilityToolStripMenuItem.Name = "OpenEasySystemUtilityToolStripMenuItem"
        Me.OpenEasySystemUtilityToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.OpenEasySystemUtilityToolStripMenuItem.Text = "Open Easy System Utility"
        '
        'ExitEasySystemUtilityToolStripMenuItem
        '
        Me.ExitEasySystemUtilityToolStripMenuItem.Name = "ExitEasySystemUtilityToolStripMenuItem"
        Me.ExitEasySystemUtilityToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ExitEasySystemUtilityToolStripMenuItem.Text = "Exit Easy System Utility"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.System_Tray_ContextMenuStrip
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Easy System Utility"
        Me.NotifyIcon1.Visible = True
        '
        'Info_RichTextBox_Label
        '
        Me.Info_RichTextBox_Label.AutoSize = True
        Me.Info_RichTextBox_Label.BackColor = System.Drawing.Color.White
        Me.Info_RichTextBox_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Info_RichTextBox_Label.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Info_RichTextBox_Label.ForeColor = System.Drawing.Color.White
        Me.Info_RichTextBox_Label.Location = New System.Drawing.Point(958, 786)
        Me.Info_RichTextBox_Label.Name = "Info_RichTextBox_Label"
        Me.Info_RichTextBox_Label.Size = New System.Drawing.Size(21, 20)
        Me.Info_RichTextBox_Label.TabIndex = 16
        Me.Info_RichTextBox_Label.Text = "X"
        Me.Info_RichTextBox_Label.Visible = False
        '
        'AutoCleanTimer
        '
        Me.AutoCleanTimer.Interval = 60000
        '
        'Productkeys_Yearly_Label
        '
        Me.Productkeys_Yearly_Label.BackColor = System.Drawing.Color.White
        Me.Productkeys_Yearly_Label.ForeColor = System.Drawing.Color.White
        Me.Productkeys_Yearly_Label.Location = New System.Drawing.Point(1266, 36)
        Me.Productkeys_Yearly_Label.Name = "Productkeys_Yearly_Label"
        Me.Productkeys_Yearly_Label.Size = New System.Drawing.Size(40, 13)
        Me.Productkeys_Yearly_Label.TabIndex = 17
        Me.Productkeys_Yearly_Label.Text = resources.GetString("Productkeys_Yearly_Label.Text")
        Me.Productkeys_Yearly_Label.Visible = False
        '
        'Buy_Pro_Label
        '
        Me.Buy_Pro_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Buy_Pro_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Buy_Pro_Label.ForeColor = System.Drawing.Color.Orange
        Me.Buy_Pro_Label.Location = New System.Drawing.Point(183, 975)
        Me.Buy_Pro_Label.Name = "Buy_Pro_Label"
        Me.Buy_Pro_Label.Size = New System.Drawing.Size(800, 20)
        Me.Buy_Pro_Label.TabIndex = 18
        Me.Buy_Pro_Label.Text = "Upgrade Today"
        Me.Buy_Pro_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Buy_Pro_Label.Visible = False
        '
        'AD_Holder_PictureBox_Close_Label
        '
        Me.AD_Holder_PictureBox_Close_Label.AutoSize = True
        Me.AD_Holder_PictureBox_Close_Label.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.AD_Holder_PictureBox_Close_Label.Location = New System.Drawing.Point(727, 601)
        Me.AD_Holder_PictureBox_Close_Label.Name = "AD_Holder_PictureBox_Close_Label"
        Me.AD_Holder_PictureBox_Close_Label.Size = New System.Drawing.Size(27, 30)
        Me.AD_Holder_PictureBox_Close_Label.TabIndex = 20
        Me.AD_Holder_PictureBox_Close_Label.Text = "X"
        Me.AD_Holder_PictureBox_Close_Label.Visible = False
        '
        'Updates_Timer
        '
        Me.Updates_Timer.Interval = 2000
        '
        'Productkeys_Lifetime_Label
        '
        Me.Productkeys_Lifetime_Label.BackColor = System.Drawing.Color.White
        Me.Productkeys_Lifetime_Label.ForeColor = System.Drawing.Color.White
        Me.Productkeys_Lifetime_Label.Location = New System.Drawing.Point(1312, 36)
        Me.Productkeys_Lifetime_Label.Name = "Productkeys_Lifetime_Label"
        Me.Productkeys_Lifetime_Label.Size = New System.Drawing.Size(40, 13)
        Me.Productkeys_Lifetime_Label.TabIndex = 29
        Me.Productkeys_Lifetime_Label.Text = resources.GetString("Productkeys_Lifetime_Label.Text")
        Me.Productkeys_Lifetime_Label.Visible = False
        '
        'Dead_PixelTab_Main_Panel
        '
        Me.Dead_PixelTab_Main_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Dead_PixelTab_Title_Panel)
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Dead_Pixel_Tab_Border_Panel)
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Label104)
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Label107)
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Dead_PixelTab_Run_Fixer_Button)
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Label106)
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Dead_PixelTab_Start_Test_Button)
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Label105)
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox)
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox)
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox)
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox)
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox)
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox)
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox)
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox)
        Me.Dead_PixelTab_Main_Panel.Controls.Add(Me.Dead_PixelTab_Start_Test_White_Color_PictureBox)
        Me.Dead_PixelTab_Main_Panel.Location = New System.Drawing.Point(1003, 576)
        Me.Dead_PixelTab_Main_Panel.Name = "Dead_PixelTab_Main_Panel"
        Me.Dead_PixelTab_Main_Panel.Size = New System.Drawing.Size(699, 355)
        Me.Dead_PixelTab_Main_Panel.TabIndex = 30
        '
        'Dead_PixelTab_Title_Panel
        '
        Me.Dead_PixelTab_Title_Panel.Controls.Add(Me.Label86)
        Me.Dead_PixelTab_Title_Panel.Controls.Add(Me.Dead_PixelTab_Close_Label)
        Me.Dead_PixelTab_Title_Panel.Location = New System.Drawing.Point(-14, -2)
        Me.Dead_PixelTab_Title_Panel.Name = "Dead_PixelTab_Title_Panel"
        Me.Dead_PixelTab_Title_Panel.Size = New System.Drawing.Size(734, 27)
        Me.Dead_PixelTab_Title_Panel.TabIndex = 72
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(24, 7)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(101, 13)
        Me.Label86.TabIndex = 73
        Me.Label86.Text = "Dead Pixels Repair"
        '
        'Dead_PixelTab_Close_Label
        '
        Me.Dead_PixelTab_Close_Label.BackColor = System.Drawing.Color.Transparent
        Me.Dead_PixelTab_Close_Label.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Dead_PixelTab_Close_Label.ForeColor = System.Drawing.Color.White
        Me.Dead_PixelTab_Close_Label.Location = New System.Drawing.Point(683, 2)
        Me.Dead_PixelTab_Close_Label.Name = "Dead_PixelTab_Close_Label"
        Me.Dead_PixelTab_Close_Label.Size = New System.Drawing.Size(24, 24)
        Me.Dead_PixelTab_Close_Label.TabIndex = 14
        Me.Dead_PixelTab_Close_Label.Text = "X"
        Me.Dead_PixelTab_Close_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dead_Pixel_Tab_Border_Panel
        '
        Me.Dead_Pixel_Tab_Border_Panel.BackColor = System.Drawing.Color.Black
        Me.Dead_Pixel_Tab_Border_Panel.Location = New System.Drawing.Point(346, 80)
        Me.Dead_Pixel_Tab_Border_Panel.Name = "Dead_Pixel_Tab_Border_Panel"
        Me.Dead_Pixel_Tab_Border_Panel.Size = New System.Drawing.Size(5, 300)
        Me.Dead_Pixel_Tab_Border_Panel.TabIndex = 71
        '
        'Label104
        '
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(363, 268)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(320, 64)
        Me.Label104.TabIndex = 70
        Me.Label104.Text = resources.GetString("Label104.Text")
        '
        'Label107
        '
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(363, 109)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(320, 55)
        Me.Label107.TabIndex = 69
        Me.Label107.Text = "If you have found a problematic pixel you can use the below button to run a fix t" &
    "hat might be able to resolve the problem but it depends if the pixel is complet" &
    "ly dead or stuck."
        '
        'Dead_PixelTab_Run_Fixer_Button
        '
        Me.Dead_PixelTab_Run_Fixer_Button.BackColor = System.Drawing.SystemColors.Window
        Me.Dead_PixelTab_Run_Fixer_Button.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Dead_PixelTab_Run_Fixer_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Dead_PixelTab_Run_Fixer_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Dead_PixelTab_Run_Fixer_Button.ForeColor = System.Drawing.Color.Black
        Me.Dead_PixelTab_Run_Fixer_Button.Location = New System.Drawing.Point(442, 183)
        Me.Dead_PixelTab_Run_Fixer_Button.Name = "Dead_PixelTab_Run_Fixer_Button"
        Me.Dead_PixelTab_Run_Fixer_Button.Size = New System.Drawing.Size(162, 50)
        Me.Dead_PixelTab_Run_Fixer_Button.TabIndex = 68
        Me.Dead_PixelTab_Run_Fixer_Button.Text = "Attempt Fix"
        Me.Dead_PixelTab_Run_Fixer_Button.UseVisualStyleBackColor = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(3, 50)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(534, 13)
        Me.Label106.TabIndex = 67
        Me.Label106.Text = "Check for dead and stuck pixels on your screen. And hopefully fix stuck pixels usi" &
    "ng the below button."
        '
        'Dead_PixelTab_Start_Test_Button
        '
        Me.Dead_PixelTab_Start_Test_Button.BackColor = System.Drawing.SystemColors.Window
        Me.Dead_PixelTab_Start_Test_Button.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Dead_PixelTab_Start_Test_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Dead_PixelTab_Start_Test_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Dead_PixelTab_Start_Test_Button.ForeColor = System.Drawing.Color.Black
        Me.Dead_PixelTab_Start_Test_Button.Location = New System.Drawing.Point(75, 282)
        Me.Dead_PixelTab_Start_Test_Button.Name = "Dead_PixelTab_Start_Test_Button"
        Me.Dead_PixelTab_Start_Test_Button.Size = New System.Drawing.Size(162, 50)
        Me.Dead_PixelTab_Start_Test_Button.TabIndex = 66
        Me.Dead_PixelTab_Start_Test_Button.Text = "Start Test"
        Me.Dead_PixelTab_Start_Test_Button.UseVisualStyleBackColor = False
        '
        'Label105
        '
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(10, 87)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(320, 64)
        Me.Label105.TabIndex = 65
        Me.Label105.Text = "Click on the below colours to open them in fullscreen to check for dead pixels" &
    vbCrLf & vbCrLf & "When in fullscreen click anywere to display the controls"
        '
        'Dead_PixelTab_Start_Test_Custom_Color_PictureBox
        '
        Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox.Location = New System.Drawing.Point(280, 215)
        Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_Custom_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox.TabIndex = 64
        Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox.TabStop = False
        Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox.Visible = False
        '
        'Dead_PixelTab_Start_Test_Orange_Color_PictureBox
        '
        Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox.BackColor = System.Drawing.Color.Orange
        Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox.Location = New System.Drawing.Point(158, 215)
        Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_Orange_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox.TabIndex = 63
        Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox.TabStop = False
        '
        'Dead_PixelTab_Start_Test_Pink_Color_PictureBox
        '
        Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox.BackColor = System.Drawing.Color.Fuchsia
        Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox.Location = New System.Drawing.Point(214, 215)
        Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_Pink_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox.TabIndex = 62
        Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox.TabStop = False
        '
        'Dead_PixelTab_Start_Test_Yellow_Color_PictureBox
        '
        Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox.BackColor = System.Drawing.Color.Yellow
        Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox.Location = New System.Drawing.Point(102, 215)
        Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_Yellow_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox.TabIndex = 61
        Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox.TabStop = False
        '
        'Dead_PixelTab_Start_Test_Blue_Color_PictureBox
        '
        Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox.BackColor = System.Drawing.Color.Blue
        Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox.Location = New System.Drawing.Point(46, 215)
        Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_Blue_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox.TabIndex = 60
        Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox.TabStop = False
        '
        'Dead_PixelTab_Start_Test_Green_Color_PictureBox
        '
        Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox.BackColor = System.Drawing.Color.GreenYellow
        Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox.Location = New System.Drawing.Point(214, 159)
        Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_Green_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox.TabIndex = 59
        Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox.TabStop = False
        '
        'Dead_PixelTab_Start_Test_Red_Color_PictureBox
        '
        Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox.BackColor = System.Drawing.Color.Red
        Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox.Location = New System.Drawing.Point(158, 159)
        Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_Red_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox.TabIndex = 58
        Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox.TabStop = False
        '
        'Dead_PixelTab_Start_Test_Black_Color_PictureBox
        '
        Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox.BackColor = System.Drawing.Color.Black
        Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox.Location = New System.Drawing.Point(102, 159)
        Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_Black_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox.TabIndex = 57
        Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox.TabStop = False
        '
        'Dead_PixelTab_Start_Test_White_Color_PictureBox
        '
        Me.Dead_PixelTab_Start_Test_White_Color_PictureBox.BackColor = System.Drawing.Color.White
        Me.Dead_PixelTab_Start_Test_White_Color_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dead_PixelTab_Start_Test_White_Color_PictureBox.Location = New System.Drawing.Point(46, 159)
        Me.Dead_PixelTab_Start_Test_White_Color_PictureBox.Name = "Dead_PixelTab_Start_Test_White_Color_PictureBox"
        Me.Dead_PixelTab_Start_Test_White_Color_PictureBox.Size = New System.Drawing.Size(50, 50)
        Me.Dead_PixelTab_Start_Test_White_Color_PictureBox.TabIndex = 56
        Me.Dead_PixelTab_Start_Test_White_Color_PictureBox.TabStop = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(1054, 43)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(109, 13)
        Me.Label93.TabIndex = 35
        Me.Label93.Text = "ESU Size: 1000 x 640"
        '
        'Main_Did_You_Know_Label
        '
        Me.Main_Did_You_Know_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_Did_You_Know_Label.Location = New System.Drawing.Point(98, 529)
        Me.Main_Did_You_Know_Label.Name = "Main_Did_You_Know_Label"
        Me.Main_Did_You_Know_Label.Size = New System.Drawing.Size(804, 20)
        Me.Main_Did_You_Know_Label.TabIndex = 36
        Me.Main_Did_You_Know_Label.Text = "Did you know "
        Me.Main_Did_You_Know_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Current_Language_Label
        '
        Me.Current_Language_Label.AutoSize = True
        Me.Current_Language_Label.Location = New System.Drawing.Point(1057, 21)
        Me.Current_Language_Label.Name = "Current_Language_Label"
        Me.Current_Language_Label.Size = New System.Drawing.Size(38, 13)
        Me.Current_Language_Label.TabIndex = 37
        Me.Current_Language_Label.Text = "en-GB"
        '
        'DidYouKnowTimer
        '
        Me.DidYouKnowTimer.Enabled = True
        Me.DidYouKnowTimer.Interval = 10000
        '
        'Print_Control_Texts_Button
        '
        Me.Print_Control_Texts_Button.Location = New System.Drawing.Point(1029, 156)
        Me.Print_Control_Texts_Button.Name = "Print_Control_Texts_Button"
        Me.Print_Control_Texts_Button.Size = New System.Drawing.Size(75, 23)
        Me.Print_Control_Texts_Button.TabIndex = 38
        Me.Print_Control_Texts_Button.Text = "translate"
        Me.Print_Control_Texts_Button.UseVisualStyleBackColor = True
        Me.Print_Control_Texts_Button.Visible = False
        '
        'Control_Texts_RichTextBox
        '
        Me.Control_Texts_RichTextBox.Location = New System.Drawing.Point(1426, 257)
        Me.Control_Texts_RichTextBox.Name = "Control_Texts_RichTextBox"
        Me.Control_Texts_RichTextBox.Size = New System.Drawing.Size(405, 267)
        Me.Control_Texts_RichTextBox.TabIndex = 39
        Me.Control_Texts_RichTextBox.Text = ""
        Me.Control_Texts_RichTextBox.Visible = False
        '
        'Settings_Language_Code_ComboBox
        '
        Me.Settings_Language_Code_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Settings_Language_Code_ComboBox.FormattingEnabled = True
        Me.Settings_Language_Code_ComboBox.Items.AddRange(New Object() {"EN", "AR", "IT", "PL", "FR", "DE", "ES"})
        Me.Settings_Language_Code_ComboBox.Location = New System.Drawing.Point(879, 4)
        Me.Settings_Language_Code_ComboBox.Name = "Settings_Language_Code_ComboBox"
        Me.Settings_Language_Code_ComboBox.Size = New System.Drawing.Size(50, 21)
        Me.Settings_Language_Code_ComboBox.TabIndex = 31
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label79)
        Me.Panel11.Controls.Add(Me.Label34)
        Me.Panel11.Controls.Add(Me.Label81)
        Me.Panel11.Controls.Add(Me.Label75)
        Me.Panel11.Controls.Add(Me.Label74)
        Me.Panel11.Controls.Add(Me.Label80)
        Me.Panel11.Controls.Add(Me.Label63)
        Me.Panel11.Location = New System.Drawing.Point(1057, 961)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(380, 324)
        Me.Panel11.TabIndex = 40
        '
        'AD_Holder_PictureBox
        '
        Me.AD_Holder_PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AD_Holder_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AD_Holder_PictureBox.Location = New System.Drawing.Point(6, 556)
        Me.AD_Holder_PictureBox.Name = "AD_Holder_PictureBox"
        Me.AD_Holder_PictureBox.Size = New System.Drawing.Size(990, 130)
        Me.AD_Holder_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AD_Holder_PictureBox.TabIndex = 19
        Me.AD_Holder_PictureBox.TabStop = False
        '
        'Productkeys_CSProPlus_Label
        '
        Me.Productkeys_CSProPlus_Label.ForeColor = System.Drawing.SystemColors.Control
        Me.Productkeys_CSProPlus_Label.Location = New System.Drawing.Point(1367, 30)
        Me.Productkeys_CSProPlus_Label.Name = "Productkeys_CSProPlus_Label"
        Me.Productkeys_CSProPlus_Label.Size = New System.Drawing.Size(47, 19)
        Me.Productkeys_CSProPlus_Label.TabIndex = 41
        Me.Productkeys_CSProPlus_Label.Text = resources.GetString("Productkeys_CSProPlus_Label.Text")
        Me.Productkeys_CSProPlus_Label.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(1000, 692)
        Me.ControlBox = False
        Me.Controls.Add(Me.Main_Did_You_Know_Label)
        Me.Controls.Add(Me.Productkeys_CSProPlus_Label)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Settings_Language_Code_ComboBox)
        Me.Controls.Add(Me.Control_Texts_RichTextBox)
        Me.Controls.Add(Me.Print_Control_Texts_Button)
        Me.Controls.Add(Me.Current_Language_Label)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Dead_PixelTab_Main_Panel)
        Me.Controls.Add(Me.Unlocker_Tab_Info_Label2)
        Me.Controls.Add(Me.Productkeys_Lifetime_Label)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.AD_Holder_PictureBox_Close_Label)
        Me.Controls.Add(Me.Buy_Pro_Label)
        Me.Controls.Add(Me.AD_Holder_PictureBox)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Productkeys_Yearly_Label)
        Me.Controls.Add(Me.Info_RichTextBox_Label)
        Me.Controls.Add(Me.Easy_System_Utility_Main_Top_Title_Label)
        Me.Controls.Add(Me.Main_Minimize_Label)
        Me.Controls.Add(Me.Main_Close_Label)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Info_RichTextBox)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Easy System Utility"
        Me.Panel1.ResumeLayout(False)
        Me.Main_TabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Clean_Tab_RichTextBox_ContextMenuStrip.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Unlocker_Tab_Top_Menu_Panel.ResumeLayout(False)
        Me.Unlocker_TabControl_Panel.ResumeLayout(False)
        Me.Unlocker_TabControl.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        CType(Me.Unlocker_Tab_Bulk_Image_Quality_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        CType(Me.Unlocker_Tab_Watermark_Bulk_Opacity_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unlocker_Tab_Watermark_Bulk_Colour_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.Pro_Tools_Tab_Top_Menu_Panel.ResumeLayout(False)
        Me.Pro_Tools_Tab_Main_TabControl_Panel.ResumeLayout(False)
        Me.Pro_Tools_Tab_Main_TabControl.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Finder_TabControl.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        Me.TabPage27.ResumeLayout(False)
        Me.TabPage27.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.Generator_Tab_Bulk_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Generator_Tab_TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Generator_Tab_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.Settings_Tab_Top_Menu_Panel.ResumeLayout(False)
        Me.Settings_Tab_Main_TabControl_Panel.ResumeLayout(False)
        Me.Settings_Tab_Main_TabControl.ResumeLayout(False)
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage23.PerformLayout()
        Me.TabPage24.ResumeLayout(False)
        Me.TabPage24.PerformLayout()
        Me.Settings_Tab_Activate_ESU_Panel.ResumeLayout(False)
        Me.Settings_Tab_Activate_ESU_Panel.PerformLayout()
        Me.TabPage25.ResumeLayout(False)
        Me.TabPage25.PerformLayout()
        Me.TabPage26.ResumeLayout(False)
        Me.TabPage26.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.System_Tray_ContextMenuStrip.ResumeLayout(False)
        Me.Dead_PixelTab_Main_Panel.ResumeLayout(False)
        Me.Dead_PixelTab_Main_Panel.PerformLayout()
        Me.Dead_PixelTab_Title_Panel.ResumeLayout(False)
        Me.Dead_PixelTab_Title_Panel.PerformLayout()
        CType(Me.Dead_PixelTab_Start_Test_Custom_Color_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dead_PixelTab_Start_Test_Orange_Color_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dead_PixelTab_Start_Test_Pink_Color_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dead_PixelTab_Start_Test_Yellow_Color_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dead_PixelTab_Start_Test_Blue_Color_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dead_PixelTab_Start_Test_Green_Color_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dead_PixelTab_Start_Test_Red_Color_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dead_PixelTab_Start_Test_Black_Color_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dead_PixelTab_Start_Test_White_Color_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.AD_Holder_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
