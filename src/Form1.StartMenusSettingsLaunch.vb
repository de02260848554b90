Imports System.IO
Imports System.Management
Imports System.Net.NetworkInformation
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Start"
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' While this is True the language combo does not save half-loaded settings.
        ESULoadingSettings = True
        LoadSettingsSub()
        ESULoadingSettings = False
        AutoCleanTimer.Enabled = Settings_AutoClean_CheckBox.Checked
        CleanSavedSelectionToolStripMenuItem.Visible = Settings_Quick_Clean_System_Tray_CheckBox.Checked
        Main_Menu_Label_Click(Main_TabControl_Home_Label, EventArgs.Empty)

        ' Windows starts the program with -wstart when "Start with Windows" is ticked.
        If Environment.GetCommandLineArgs().Contains("-wstart") Then
            ESUStartedWithWindows = "True"
            If Settings_Clean_On_Windows_Startup_CheckBox.Checked Then
                Dim startupClean As Task = Clean_Saved_Selection_Async()
            End If
        End If

        If ESUUsingAdmin() Then
            For Each repairButton As Button In {Repair_Tab_Browse_Button, Repair_Tab_Attempt_Repair_Button, Repair_Tab_Deep_Attempt_Repair_Button, Repair_Tab_Attempt_Repair_Printer_Button, Repair_Tab_Attempt_Repair_Internet_Button, Repair_Tab_Attempt_Repair_Windows_Updates_Button, Repair_Tab_Attempt_Repair_Graphical_Glitches_Button, Repair_Tab_Attempt_Repair_System_Files_Button, Repair_Tab_Attempt_Repair_Chrome_Button, Repair_Tab_Attempt_Repair_Edge_Button, Repair_Tab_Attempt_Repair_Firefox_Button}
                repairButton.Enabled = True
            Next
            Repair_Tab_Attempt_Repair_System_Files_Button.Visible = True
        Else
            Start_ESU_As_Admin_Button.Visible = True
        End If

        If Not File.Exists(Path.Combine(localappdata, "ValdaNix\Easy System Utility\analytics-consent.txt")) Then
            AnalyticsForm.Show()
        End If

        ' Each overview value is read on its own; one the machine cannot give stays "Unknown".
        Show_Overview_Value(Home_Tab_Overview_OS_Label, Function() My.Computer.Info.OSFullName)
        Show_Overview_Value(Home_Tab_Overview_CPU_Label, Function() Registry.LocalMachine.OpenSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0").GetValue("ProcessorNameString").ToString().Trim())
        Show_Overview_Value(Home_Tab_Overview_Memory_Label, Function() (My.Computer.Info.TotalPhysicalMemory / 1073741824.0).ToString("0.0") & " GB")
        Show_Overview_Value(Home_Tab_Overview_Graphics_Label, Function() Read_Wmi_Value("Win32_VideoController", "Caption"))
        Show_Overview_Value(Home_Tab_Overview_Motherboard_Label, Function() Read_Wmi_Value("Win32_BaseBoard", "Manufacturer") & " " & Read_Wmi_Value("Win32_BaseBoard", "Product"))
        Show_Overview_Value(Home_Tab_Overview_Drives_Label, Function() String.Join(", ", From drive In IO.DriveInfo.GetDrives() Where drive.DriveType = IO.DriveType.Fixed AndAlso drive.IsReady Select $"{drive.Name} {drive.TotalSize / 1073741824.0:0} GB"))
        Show_Overview_Value(Home_Tab_Overview_Network_Label, Function() (From adapter In NetworkInterface.GetAllNetworkInterfaces() Where adapter.OperationalStatus = OperationalStatus.Up AndAlso adapter.NetworkInterfaceType <> NetworkInterfaceType.Loopback Select adapter.Description).First())

        ' The DNS changer acts on the adapter chosen here.
        Try
            For Each adapter In NetworkInterface.GetAllNetworkInterfaces()
                Pro_Tools_Tab_DNS_Changer_ComboBox.Items.Add(adapter.Name)
            Next
        Catch
        End Try

        For Each profileLine In Read_Cmd_Output("/c netsh wlan show profiles").Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            If profileLine.Contains("All User Profile") Then
                Wifi_Password_ListBox.Items.Add(profileLine.Substring(profileLine.IndexOf(":") + 1).Trim())
            End If
        Next

        Updates_Timer.Start()
    End Sub

    Private Sub Show_Overview_Value(overviewLabel As Label, readValue As Func(Of String))
        Try
            Dim value As String = readValue()
            If Not String.IsNullOrWhiteSpace(value) Then overviewLabel.Text = value
        Catch
        End Try
    End Sub

    Private Function Read_Wmi_Value(className As String, propertyName As String) As String
        For Each item As ManagementObject In New ManagementObjectSearcher("SELECT " & propertyName & " FROM " & className).Get()
            Return item(propertyName).ToString().Trim()
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Runs a command through cmd and returns what it printed; a command that cannot start gives
    ''' an empty text.
    ''' </summary>
    Friend Function Read_Cmd_Output(arguments As String) As String
        Try
            Using cmdProcess As Process = Process.Start(New ProcessStartInfo("cmd.exe", arguments) With {
                .UseShellExecute = False,
                .RedirectStandardOutput = True,
                .CreateNoWindow = True})
                Dim output As String = cmdProcess.StandardOutput.ReadToEnd()
                cmdProcess.WaitForExit()
                Return output
            End Using
        Catch
            Return ""
        End Try
    End Function
#End Region
#Region "Window"
    Private Sub Form1_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Main_Minimize_Label.BackColor = Color.Transparent
    End Sub

    Private Sub Form1_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' The window has no border of its own, so its edge is drawn here.
        Using edgePen As New Pen(Color.FromArgb(55, 65, 90))
            e.Graphics.DrawRectangle(edgePen, 0, 0, Me.Width - 1, Me.Height - 1)
        End Using
    End Sub

    Private Sub Form1_MouseEnter(sender As Object, e As EventArgs) Handles Me.MouseEnter
        Main_Close_Label.BackColor = Color.Transparent
        Main_Minimize_Label.BackColor = Color.Transparent
    End Sub

    Private Sub Form1_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown, Easy_System_Utility_Title_Label.MouseDown, Easy_System_Utility_Main_Top_Title_Label.MouseDown
        startPoint = e.Location
    End Sub

    Private Sub Form1_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove, Easy_System_Utility_Title_Label.MouseMove, Easy_System_Utility_Main_Top_Title_Label.MouseMove
        If e.Button = MouseButtons.Left Then
            Me.Location = New Point(Me.Left + e.X - startPoint.X, Me.Top + e.Y - startPoint.Y)
        End If
    End Sub

    Private Sub Main_Close_Label_Click(sender As Object, e As EventArgs) Handles Main_Close_Label.Click, ExitEasySystemUtilityToolStripMenuItem.Click
        ' The tray icon goes first, or it would stay in the tray after the program ends.
        NotifyIcon1.Dispose()
        Me.Close()
    End Sub

    Private Sub Main_Minimize_Label_Click(sender As Object, e As EventArgs) Handles Main_Minimize_Label.Click
        If Settings_Minimise_System_Tray_CheckBox.Checked Then
            Me.ShowInTaskbar = False
            Me.Hide()
        End If
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Window_Label_MouseEnter(sender As Object, e As EventArgs) Handles Main_Close_Label.MouseEnter, Main_Minimize_Label.MouseEnter
        DirectCast(sender, Label).BackColor = Color.FromArgb(55, 65, 90)
    End Sub

    Private Sub Window_Label_MouseLeave(sender As Object, e As EventArgs) Handles Main_Close_Label.MouseLeave, Main_Minimize_Label.MouseLeave
        DirectCast(sender, Label).BackColor = Color.Transparent
    End Sub

    Private Sub OpenEasySystemUtilityToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenEasySystemUtilityToolStripMenuItem.Click
        Me.Show()
        Me.WindowState = FormWindowState.Normal
        Me.ShowInTaskbar = True
    End Sub

    Private Sub System_Tray_ContextMenuStrip_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles System_Tray_ContextMenuStrip.ItemClicked
        ' The launch items that LoadSettingsSub and the Launch tab put in the tray menu.
        If Launch_Tab_ListBox.Items.Contains(e.ClickedItem.Text) Then
            Process.Start("explorer.exe", e.ClickedItem.Text)
        End If
    End Sub
#End Region
#Region "Menus"
    ''' <summary>
    ''' Colours the clicked label blue and the rest of its menu in their usual colour, as the
    ''' Finder menu does, and names the page in the top title.
    ''' </summary>
    Private Sub Select_Menu_Label(menuLabels As Label(), selectedLabel As Label, usualColour As Color, title As String)
        For Each menuLabel In menuLabels
            menuLabel.ForeColor = usualColour
        Next
        selectedLabel.ForeColor = Color.FromArgb(60, 130, 255)
        Easy_System_Utility_Main_Top_Title_Label.Text = title
        Analytics.SendEvent(title & " - Menu Button")
    End Sub

    Private Sub Main_Menu_Label_Click(sender As Object, e As EventArgs) Handles Main_TabControl_Home_Label.Click, Main_TabControl_Clean_Label.Click, Main_TabControl_Unlocker_Label.Click, Main_TabControl_ProTools_Label.Click, Main_TabControl_Finder_Label.Click, Main_TabControl_Generator_Label.Click, Main_TabControl_Launch_Label.Click, Main_TabControl_Settings_Label.Click, Main_TabControl_Repair_Label.Click
        ' Listed in page order; page 0 of Main_TabControl is blank.
        Dim menuLabels() As Label = {Main_TabControl_Home_Label, Main_TabControl_Clean_Label, Main_TabControl_Unlocker_Label, Main_TabControl_ProTools_Label, Main_TabControl_Finder_Label, Main_TabControl_Generator_Label, Main_TabControl_Launch_Label, Main_TabControl_Settings_Label, Main_TabControl_Repair_Label}
        Main_TabControl.SelectedIndex = Array.IndexOf(menuLabels, sender) + 1
        CurrentTab = sender.Text
        Select_Menu_Label(menuLabels, sender, Color.White, sender.Text)
        If sender Is Main_TabControl_Generator_Label Then
            Generator_Tab_Single_TextBox.Text = Generate_Password()
        End If
    End Sub

    Private Sub Main_TabControl_Community_Label_Click(sender As Object, e As EventArgs) Handles Main_TabControl_Community_Label.Click
        Process.Start("explorer.exe", "https://www.softvendor.example/community/")
    End Sub

    Private Sub Main_Menu_Label_MouseEnter(sender As Object, e As EventArgs) Handles Main_TabControl_Home_Label.MouseEnter, Main_TabControl_Clean_Label.MouseEnter, Main_TabControl_Unlocker_Label.MouseEnter, Main_TabControl_ProTools_Label.MouseEnter, Main_TabControl_Finder_Label.MouseEnter, Main_TabControl_Generator_Label.MouseEnter, Main_TabControl_Launch_Label.MouseEnter, Main_TabControl_Settings_Label.MouseEnter, Main_TabControl_Repair_Label.MouseEnter, Main_TabControl_Community_Label.MouseEnter
        DirectCast(sender, Label).BackColor = Color.FromArgb(55, 65, 90)
    End Sub

    Private Sub Menu_Label_MouseLeave(sender As Object, e As EventArgs) Handles Main_TabControl_Home_Label.MouseLeave, Main_TabControl_Clean_Label.MouseLeave, Main_TabControl_Unlocker_Label.MouseLeave, Main_TabControl_ProTools_Label.MouseLeave, Main_TabControl_Finder_Label.MouseLeave, Main_TabControl_Generator_Label.MouseLeave, Main_TabControl_Launch_Label.MouseLeave, Main_TabControl_Settings_Label.MouseLeave, Main_TabControl_Repair_Label.MouseLeave, Main_TabControl_Community_Label.MouseLeave, Unlocker_TabControl_Unlock_Folders_Label.MouseLeave, Unlocker_TabControl_Unlock_Files_Label.MouseLeave, Unlocker_TabControl_Image_Size_Label.MouseLeave, Unlocker_TabControl_Watermark_Label.MouseLeave, Unlocker_TabControl_RenameFolders_Label.MouseLeave, Unlocker_TabControl_RenameFiles_Label.MouseLeave, Unlocker_TabControl_LargeFolders_Label.MouseLeave
        DirectCast(sender, Label).BackColor = Color.Transparent
    End Sub

    Private Sub Unlocker_Menu_Label_Click(sender As Object, e As EventArgs) Handles Unlocker_TabControl_Unlock_Folders_Label.Click, Unlocker_TabControl_Unlock_Files_Label.Click, Unlocker_TabControl_Image_Size_Label.Click, Unlocker_TabControl_Watermark_Label.Click, Unlocker_TabControl_RenameFolders_Label.Click, Unlocker_TabControl_RenameFiles_Label.Click, Unlocker_TabControl_LargeFolders_Label.Click
        Dim menuLabels() As Label = {Unlocker_TabControl_Unlock_Folders_Label, Unlocker_TabControl_Unlock_Files_Label, Unlocker_TabControl_Image_Size_Label, Unlocker_TabControl_Watermark_Label, Unlocker_TabControl_RenameFolders_Label, Unlocker_TabControl_RenameFiles_Label, Unlocker_TabControl_LargeFolders_Label}
        Unlocker_TabControl.SelectedIndex = Array.IndexOf(menuLabels, sender)
        Select_Menu_Label(menuLabels, sender, Color.Black, "Folders and Files - " & sender.Text)
    End Sub

    Private Sub Unlocker_Menu_Label_MouseEnter(sender As Object, e As EventArgs) Handles Unlocker_TabControl_Unlock_Folders_Label.MouseEnter, Unlocker_TabControl_Unlock_Files_Label.MouseEnter, Unlocker_TabControl_Image_Size_Label.MouseEnter, Unlocker_TabControl_Watermark_Label.MouseEnter, Unlocker_TabControl_RenameFolders_Label.MouseEnter, Unlocker_TabControl_RenameFiles_Label.MouseEnter, Unlocker_TabControl_LargeFolders_Label.MouseEnter
        DirectCast(sender, Label).BackColor = Color.FromArgb(235, 240, 250)
    End Sub

    Private Sub Settings_Menu_Label_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Settings_Menu_Label.Click, Settings_Tab_Activate_Menu_Label.Click, Settings_Tab_Custom_Include_Menu_Label.Click, Settings_Tab_Custom_Exclude_Menu_Label.Click
        Dim menuLabels() As Label = {Settings_Tab_Settings_Menu_Label, Settings_Tab_Activate_Menu_Label, Settings_Tab_Custom_Include_Menu_Label, Settings_Tab_Custom_Exclude_Menu_Label}
        Settings_Tab_Main_TabControl.SelectedIndex = Array.IndexOf(menuLabels, sender)
        Select_Menu_Label(menuLabels, sender, Color.Black, "Settings - " & sender.Text)
    End Sub

    Private Sub Pro_Tools_Menu_Label_Click(sender As Object, e As EventArgs) Handles Pro_Tools_Tab_DNS_Changer_Menu_Label.Click, Pro_Tools_Tab_Bulk_Uninstaller_Menu_Label.Click
        Dim menuLabels() As Label = {Pro_Tools_Tab_DNS_Changer_Menu_Label, Pro_Tools_Tab_Bulk_Uninstaller_Menu_Label}
        Pro_Tools_Tab_Main_TabControl.SelectedIndex = Array.IndexOf(menuLabels, sender)
        Select_Menu_Label(menuLabels, sender, Color.Black, "PRO Tools - " & sender.Text)
    End Sub

    Private Sub Home_Tab_Quick_Link_Image_Size_Label_Click(sender As Object, e As EventArgs) Handles Home_Tab_Quick_Link_Image_Size_Label.Click
        Main_Menu_Label_Click(Main_TabControl_Unlocker_Label, e)
        Unlocker_Menu_Label_Click(Unlocker_TabControl_Image_Size_Label, e)
    End Sub

    Private Sub Home_Tab_Quick_Link_Watermark_Label_Click(sender As Object, e As EventArgs) Handles Home_Tab_Quick_Link_Watermark_Label.Click
        Main_Menu_Label_Click(Main_TabControl_Unlocker_Label, e)
        Unlocker_Menu_Label_Click(Unlocker_TabControl_Watermark_Label, e)
    End Sub

    Private Sub Home_Tab_Quick_Link_Generator_Label_Click(sender As Object, e As EventArgs) Handles Home_Tab_Quick_Link_Generator_Label.Click
        Main_Menu_Label_Click(Main_TabControl_Generator_Label, e)
    End Sub
#End Region
#Region "Settings tab"
    Private Sub Settings_Save_Button_Click(sender As Object, e As EventArgs) Handles Settings_Save_Button.Click
        SaveSettingsSub()
        CleanSavedSelectionToolStripMenuItem.Visible = Settings_Quick_Clean_System_Tray_CheckBox.Checked
        Settings_Save_Button_Saved_Label.Visible = True
    End Sub

    Private Sub Settings_Tab_Activate_PRO_Button_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Activate_PRO_Button.Click
        ' A key is valid only when it is one of the lines of the product key labels.
        Dim productKeys() As String = String.Join(vbLf, Productkeys_Yearly_Label.Text, Productkeys_Lifetime_Label.Text, Productkeys_CSProPlus_Label.Text).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        If productKeys.Contains(Settings_Tab_Activate_PRO_TextBox.Text.Trim()) Then
            GlobalActivatePro = "True"
            MsgBox("Easy System Utility PRO is activated.")
        Else
            MsgBox("This product key is not valid. Check the key and try again.")
        End If
    End Sub

    Private Sub Settings_Tab_Purchase_PRO_Button_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Purchase_PRO_Button.Click
        Home_Tab_Purchase_Button_Click(sender, e)
    End Sub
#End Region
#Region "Launch tab"
    Private Sub Launch_Tab_Browse_Button_Click(sender As Object, e As EventArgs) Handles Launch_Tab_Browse_Button.Click
        If Launch_Tab_Browse_ComboBox.Text = "Folder" Then
            If FolderBrowserDialog.ShowDialog() = DialogResult.OK Then Launch_Tab_Browse_TextBox.Text = FolderBrowserDialog.SelectedPath
        Else
            OpenFileDialog1.Filter = If(Launch_Tab_Browse_ComboBox.Text = "Program", "Programs|*.exe", "All files|*.*")
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then Launch_Tab_Browse_TextBox.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Launch_Tab_Add_Button_Click(sender As Object, e As EventArgs) Handles Launch_Tab_Add_Button.Click
        If Launch_Tab_Browse_TextBox.Text.Trim() = "" Then
            MsgBox("Browse for a program, file or folder to add.")
            Exit Sub
        End If
        ' The tray menu lists each launch item too, as LoadSettingsSub puts them there.
        Launch_Tab_ListBox.Items.Add(Launch_Tab_Browse_TextBox.Text.Trim())
        System_Tray_ContextMenuStrip.Items.Insert(0, New ToolStripMenuItem(Launch_Tab_Browse_TextBox.Text.Trim()))
    End Sub

    Private Sub Launch_Tab_Remove_Button_Click(sender As Object, e As EventArgs) Handles Launch_Tab_Remove_Button.Click
        If Launch_Tab_ListBox.SelectedItem Is Nothing Then
            MsgBox("Select an item to remove.")
            Exit Sub
        End If
        Remove_Launch_Item(Launch_Tab_ListBox.SelectedItem)
    End Sub

    Private Sub Launch_Tab_Clear_List_Button_Click(sender As Object, e As EventArgs) Handles Launch_Tab_Clear_List_Button.Click
        For Each launchItem In Launch_Tab_ListBox.Items.Cast(Of Object).ToList()
            Remove_Launch_Item(launchItem)
        Next
    End Sub

    Private Sub Remove_Launch_Item(launchItem As Object)
        Launch_Tab_ListBox.Items.Remove(launchItem)
        Dim trayItem = System_Tray_ContextMenuStrip.Items.Cast(Of ToolStripItem).FirstOrDefault(Function(item) item.Text = launchItem.ToString())
        If trayItem IsNot Nothing Then System_Tray_ContextMenuStrip.Items.Remove(trayItem)
    End Sub
#End Region

End Class
