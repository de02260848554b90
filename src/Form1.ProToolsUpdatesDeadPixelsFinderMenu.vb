' Handles the main form's Pro Tools, Updates, admin-restart, dead-pixel and Finder menu controls
' as event handlers on Form1. Several handlers start external programs: cmd.exe running netsh for
' DNS, PowerShell for profile sizes, and explorer.exe for web pages. The netsh and PowerShell
' calls are waited on from the UI thread. The DNS handlers share
' Pro_Tools_Tab_DNS_Changer_InterfaceName_Label: the combo box handler fills it, and both the
' setter and the reset read it. The dead-pixel handlers set up DeadPixelsForm before Show and
' switch between its fixer timer and its test timer, while each Finder handler selects a
' Finder_TabControl page and recolours all four menu labels.
Imports System.IO
Imports System.Management
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Pro Tools tab (Change your dns links)"
    ''' <summary>
    ''' Applies a preset pair of DNS servers to the interface named in the interface label, then
    ''' reads netsh's listing back to choose the status text. The status label is hidden first so an
    ''' earlier result doesn't linger while netsh runs. Both processes run on the UI thread, so the
    ''' form does not respond until they end.
    ''' </summary>
    Private Sub Pro_Tools_Tab_DNS_Changer_Button_Click(sender As Object, e As EventArgs) Handles Pro_Tools_Tab_DNS_Changer_Button.Click 'Custom DNS

        Analytics.SendEvent("Pro Tools - Run a Dns Changer Button Started")

        Pro_Tools_Tab_DNS_Changer_Button_Label.Visible = False

        Dim dns1 As String = ""
        Dim dns2 As String = ""
        If Pro_Tools_Tab_DNS_Changer_ListBox.SelectedItem = "Google" Then
            dns1 = "8.8.8.8"
            dns2 = "8.8.4.4"
        End If

        If Pro_Tools_Tab_DNS_Changer_ListBox.SelectedItem = "Cloudflare" Then
            dns1 = "1.1.1.1"
            dns2 = "1.0.0.1"
        End If

        If Pro_Tools_Tab_DNS_Changer_ListBox.SelectedItem = "Quad9" Then
            dns1 = "9.9.9.9"
            dns2 = "149.112.112.112"
        End If

        If Pro_Tools_Tab_DNS_Changer_ListBox.SelectedItem = "OpenDNS" Then
            dns1 = "208.67.222.222"
            dns2 = "208.67.220.220"
        End If

        If Pro_Tools_Tab_DNS_Changer_ListBox.SelectedItem = "CleanBrowsing" Then
            dns1 = "185.228.168.168"
            dns2 = "185.228.169.168"
        End If

        ' Any quotes in the label text are removed and the whole name is wrapped in one pair. A
        ' name with spaces such as Wi-Fi 2 therefore reaches netsh as the single argument "Wi-Fi
        ' 2", and an embedded quote cannot end the argument early.
        Dim interfaceName As String = """" & Pro_Tools_Tab_DNS_Changer_InterfaceName_Label.Text.Replace("""", "") & """"
        Dim netsh As New Process()
        ' The first netsh call replaces the interface's list with dns1 as a static server, and the
        ' second adds dns2 at index 2 as the secondary. cmd's && runs the second call only when
        ' the first exits with success, so if the first is rejected, dns2 is never added.
        Dim netshStartInfo As New ProcessStartInfo("cmd.exe", $" /c netsh interface ip set dns {interfaceName} static {dns1} && netsh interface ip add dns {interfaceName} {dns2} index=2")
        netshStartInfo.UseShellExecute = False
        netshStartInfo.RedirectStandardOutput = True
        netshStartInfo.CreateNoWindow = True
        netsh.StartInfo = netshStartInfo
        netsh.Start()
        ' Waiting here makes the verification below read the settings after the change has
        ' finished, not while it is still being applied.
        netsh.WaitForExit()

        ' Verify if the DNS servers have been set
        Dim verify As New Process()
        Dim verifyStartInfo As New ProcessStartInfo("cmd.exe", $" /c netsh interface ip show dnsservers {interfaceName}")
        verifyStartInfo.UseShellExecute = False
        verifyStartInfo.RedirectStandardOutput = True
        verifyStartInfo.CreateNoWindow = True
        verify.StartInfo = verifyStartInfo
        verify.Start()

        Dim output As String
        ' ReadToEnd returns only once the child closes its output, so the text is complete before
        ' it is tested even without a WaitForExit call.
        Using reader As StreamReader = verify.StandardOutput
            output = reader.ReadToEnd()
        End Using

        ' Success means only that dns1 appears in the netsh listing; dns2 is not checked. With no
        ' provider chosen dns1 is empty, which any listing contains, so that is a failure.
        If dns1 <> "" AndAlso output.Contains(dns1) Then
            Pro_Tools_Tab_DNS_Changer_Button_Label.Text = "Successfully Finished"
            Pro_Tools_Tab_DNS_Changer_Button_Label.Visible = True
        Else
            Pro_Tools_Tab_DNS_Changer_Button_Label.Text = "Failed"
            Pro_Tools_Tab_DNS_Changer_Button_Label.Visible = True
        End If
        ' The completion event is sent for both outcomes, success and failure alike.
        Analytics.SendEvent("Pro Tools - Run a Dns Changer Button Completed")
    End Sub

    ''' <summary>
    ''' Switches the same interface back to DHCP-provided DNS and reports through the same status
    ''' label as the setter. Unlike the setter, it sends no analytics events.
    ''' </summary>
    Private Sub Pro_Tools_Tab_DNS_Changer_Reset_Button_Click(sender As Object, e As EventArgs) Handles Pro_Tools_Tab_DNS_Changer_Reset_Button.Click 'Reset DNS to automatic

        Pro_Tools_Tab_DNS_Changer_Button_Label.Visible = False

        Dim interfaceName As String = """" & Pro_Tools_Tab_DNS_Changer_InterfaceName_Label.Text.Replace("""", "") & """"
        Dim netsh As New Process()
        ' A single netsh call sets dhcp mode, so there is no second address step as in the setter.
        Dim netshStartInfo As New ProcessStartInfo("cmd.exe", $" /c netsh interface ip set dns {interfaceName} dhcp")
        netshStartInfo.UseShellExecute = False
        netshStartInfo.RedirectStandardOutput = True
        netshStartInfo.CreateNoWindow = True
        netsh.StartInfo = netshStartInfo
        netsh.Start()
        netsh.WaitForExit()

        ' Verify if the automatic DNS has been set
        Dim verify As New Process()
        Dim verifyStartInfo As New ProcessStartInfo("cmd.exe", $" /c netsh interface ip show dnsservers {interfaceName}")
        verifyStartInfo.UseShellExecute = False
        verifyStartInfo.RedirectStandardOutput = True
        verifyStartInfo.CreateNoWindow = True
        verify.StartInfo = verifyStartInfo
        verify.Start()

        Dim output As String
        Using reader As StreamReader = verify.StandardOutput
            output = reader.ReadToEnd()
        End Using

        ' Success is judged only by whether the text "Primary" occurs anywhere in the listing; no
        ' address is compared.
        If output.Contains("Primary") Then
            Pro_Tools_Tab_DNS_Changer_Button_Label.Text = "Successfully Finished"
            Pro_Tools_Tab_DNS_Changer_Button_Label.Visible = True
        Else
            Pro_Tools_Tab_DNS_Changer_Button_Label.Text = "Failed"
            Pro_Tools_Tab_DNS_Changer_Button_Label.Visible = True
        End If
        Pro_Tools_Tab_DNS_Changer_Button_Label.Visible = True

    End Sub

    ''' <summary>
    ''' Copies the chosen interface into the label that both DNS handlers read. That label, not the
    ''' combo box, is what the setter and reset use as the interface name.
    ''' </summary>
    Private Sub Pro_Tools_Tab_DNS_Changer_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Pro_Tools_Tab_DNS_Changer_ComboBox.SelectedIndexChanged

        Pro_Tools_Tab_DNS_Changer_InterfaceName_Label.Text = Pro_Tools_Tab_DNS_Changer_ComboBox.SelectedItem

    End Sub


#End Region
#Region "Pro Tools tab (Bulk uninstaller)"
    ''' <summary>
    ''' Rebuilds the checklist from the machine-wide Uninstall registry key. Clearing first means
    ''' repeated refreshes don't accumulate entries. Only display names are stored, so two subkeys
    ''' with the same name show as two identical items.
    ''' </summary>
    Private Sub Pro_Tools_Tab_Bulk_Uninstaller_Refresh_Button_Click(sender As Object, e As EventArgs) Handles Pro_Tools_Tab_Bulk_Uninstaller_Refresh_Button.Click 'Bulk uninstaller
        Pro_Tools_Tab_Bulk_Uninstaller_CheckedListBox.Items.Clear()
        ' The key is opened read-only with the one-argument OpenSubKey. If it is absent, the list
        ' is simply left empty.
        Dim baseKey As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall")
        If baseKey IsNot Nothing Then
            For Each subKeyName As String In baseKey.GetSubKeyNames()
                Dim appKey As RegistryKey = baseKey.OpenSubKey(subKeyName)
                Dim displayName = appKey.GetValue("DisplayName")
                Dim uninstallString As Object = appKey.GetValue("UninstallString")
                ' An entry is listed only when it has both a DisplayName and an UninstallString.
                ' For example, a subkey with a DisplayName but no UninstallString is not added.
                If displayName IsNot Nothing And uninstallString IsNot Nothing Then
                    Pro_Tools_Tab_Bulk_Uninstaller_CheckedListBox.Items.Add(displayName.ToString())
                End If
                ' Each subkey is closed inside the loop, so its handle is released before the next
                ' one is opened instead of all being held until the end.
                appKey.Close()
            Next
            baseKey.Close()
        End If
    End Sub
#End Region
#Region "Early access offers"
    ''' <summary>
    ''' Hands ADHolderPictureBoxURLPath to explorer.exe; nothing waits for that process or checks
    ''' its result.
    ''' </summary>
    Private Sub AD_Holder_PictureBox_Click(sender As Object, e As EventArgs) Handles AD_Holder_PictureBox.Click

        System.Diagnostics.Process.Start("explorer.exe", ADHolderPictureBoxURLPath)

    End Sub

    ''' <summary>
    ''' Hides the picture box and its close label together so the close label is not left floating
    ''' alone; nothing in this file shows them again.
    ''' </summary>
    Private Sub AD_Holder_PictureBox_Close_Label_Click(sender As Object, e As EventArgs) Handles AD_Holder_PictureBox_Close_Label.Click
        AD_Holder_PictureBox.Visible = False
        AD_Holder_PictureBox_Close_Label.Visible = False
    End Sub

#End Region
#Region "Updates"
    ''' <summary>
    ''' Each of these link handlers hands a fixed web address to explorer.exe and neither waits for
    ''' it nor checks whether it started.
    ''' </summary>
    Private Sub Buy_Pro_Label_Click(sender As Object, e As EventArgs) Handles Buy_Pro_Label.Click

        Process.Start("explorer.exe", "https://www.softvendor.example/software/easy-system-utility-pro-checkout/")

    End Sub

    Private Sub Check_For_Updates_Label_Click(sender As Object, e As EventArgs) Handles Check_For_Updates_Label.Click

        Process.Start("explorer.exe", "https://www.softvendor.example/downloads/easy-system-utility/")

    End Sub
    Private Sub Settings_Tab_Report_Bug_Label_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Report_Bug_Label.Click

        Process.Start("explorer.exe", "https://www.softvendor.example/feedback/")

    End Sub

    Private Sub Unlock_Pro_Version_Label_Click(sender As Object, e As EventArgs) Handles Unlock_Pro_Version_Label.Click

        ' The current tab name is passed as the source value.
        Process.Start("explorer.exe", "https://www.softvendor.example/software/easy-system-utility-pro-checkout/?source=" & CurrentTab)

    End Sub

    ''' <summary>
    ''' Stopping the timer first makes this a one-shot check that runs once each time the timer is
    ''' started. When GlobalAutoUpdate is "True" and GlobalActivatePro is "True" or "False", this
    ''' form hides and UpdatingForm is shown on top. Any other pair of values leaves this form open
    ''' and does nothing further. Both branches perform the same steps.
    ''' </summary>
    Private Sub Updates_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Updates_Timer.Tick

        Updates_Timer.Stop()

        If GlobalActivatePro = "True" AndAlso GlobalAutoUpdate = "True" Then
            ' Activate pro with auto update
            Me.Hide()
            UpdatingForm.Show()
            UpdatingForm.BringToFront()

        ElseIf GlobalActivatePro = "False" AndAlso GlobalAutoUpdate = "True" Then
            ' Activate standard and updater
            Me.Hide()
            UpdatingForm.Show()
            UpdatingForm.BringToFront()
            ' No action is needed if GlobalAutoUpdate = "False"
            ' It doesn't update and keeps ESU open
        End If

    End Sub

    Private Sub Home_Tab_Purchase_Button_Click(sender As Object, e As EventArgs) Handles Home_Tab_Purchase_Button.Click 'The purchase button online

        Process.Start("explorer.exe", "https://www.softvendor.example/software/easy-system-utility-pro-checkout/")

    End Sub

#End Region
#Region "Requires admin checker & Requires admin"
    ''' <summary>
    ''' Relaunches this same executable through the shell with the runas verb, which asks Windows
    ''' for elevation; UseShellExecute must be True for a verb to take effect. If the user declines
    ''' the prompt, Start throws, the catch reports it, and this instance stays open.
    ''' Application.Exit is reached only after a successful start.
    ''' </summary>
    Private Sub Start_ESU_As_Admin_Button_Click(sender As Object, e As EventArgs) Handles Start_ESU_As_Admin_Button.Click
        Try
            ' Start a new instance of ESU with administrative privileges
            Dim adminProcess As New Process()
            Dim adminStartInfo As New ProcessStartInfo()
            adminStartInfo.FileName = Application.ExecutablePath
            adminStartInfo.UseShellExecute = True
            adminStartInfo.Verb = "runas" ' This verb starts the process with administrative privileges
            adminProcess.StartInfo = adminStartInfo
            adminProcess.Start()

            ' Close the current instance
            Application.Exit()
        Catch ex As Exception
            ' The error goes both to the console and to a message box; the console line is seen
            ' only when a console is attached.
            Console.WriteLine("Error: " & ex.Message)
            MsgBox("Failed to restart ESU as administrator.")
        End Try
    End Sub

#End Region
#Region "Screen dead pixel repair (important please read)"

    ''' <summary>
    ''' Sets up the fixer mode: a normal, resizable window filled by the fixer picture box. The test
    ''' timer is stopped before the fixer timer starts, so only the fixer timer is running after
    ''' this handler. All layout is set before Show, so the window appears already configured.
    ''' </summary>
    Private Sub Dead_PixelTab_Run_Fixer_Button_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Run_Fixer_Button.Click

        DeadPixelsForm.WindowState = FormWindowState.Normal
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.Sizable
        DeadPixelsForm.Dead_Pixel_Test_Timer.Stop()
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Dock = DockStyle.Fill
        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = True
        DeadPixelsForm.Show()
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Start()

    End Sub

    ''' <summary>
    ''' Sets up the full-screen test mode. The picture box is hidden and the fixer timer stopped,
    ''' then the window is maximised without a border and the test timer started. The control panel
    ''' is docked to the bottom but kept hidden.
    ''' </summary>
    Private Sub Dead_PixelTab_Start_Test_Button_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Button.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()
        DeadPixelsForm.Dead_Pixel_Test_Timer.Start()

    End Sub

    ''' <summary>
    ''' Shows a solid white screen using the same full-screen setup as the test, with BackColor set
    ''' to white. No timer is started, and the test timer is neither started nor stopped here, so it
    ''' stays in whatever state it had. The colour handlers below repeat this shape and differ only
    ''' in BackColor.
    ''' </summary>
    Private Sub Dead_PixelTab_Start_Test_White_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_White_Color_PictureBox.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        DeadPixelsForm.BackColor = Color.White
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()

    End Sub

    Private Sub Dead_PixelTab_Start_Test_Black_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Black_Color_PictureBox.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        DeadPixelsForm.BackColor = Color.Black
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()

    End Sub

    Private Sub Dead_PixelTab_Start_Test_Red_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Red_Color_PictureBox.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        DeadPixelsForm.BackColor = Color.Red
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()

    End Sub

    Private Sub Dead_PixelTab_Start_Test_Green_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Green_Color_PictureBox.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        ' The green button uses GreenYellow, not Color.Green.
        DeadPixelsForm.BackColor = Color.GreenYellow
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()

    End Sub

    Private Sub Dead_PixelTab_Start_Test_Blue_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Blue_Color_PictureBox.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        DeadPixelsForm.BackColor = Color.Blue
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()

    End Sub

    Private Sub Dead_PixelTab_Start_Test_Yellow_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Yellow_Color_PictureBox.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        DeadPixelsForm.BackColor = Color.Yellow
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()

    End Sub

    Private Sub Dead_PixelTab_Start_Test_Pink_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Pink_Color_PictureBox.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        ' The pink button uses Fuchsia.
        DeadPixelsForm.BackColor = Color.Fuchsia
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()

    End Sub

    Private Sub Dead_PixelTab_Start_Test_Orange_Color_PictureBox_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Start_Test_Orange_Color_PictureBox.Click

        DeadPixelsForm.Dead_Pixel_Fixer_PictureBox.Visible = False
        DeadPixelsForm.Dead_Pixel_Fixer_Timer.Stop()
        DeadPixelsForm.BackColor = Color.Orange
        DeadPixelsForm.WindowState = FormWindowState.Maximized
        DeadPixelsForm.FormBorderStyle = FormBorderStyle.None
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Dock = DockStyle.Bottom
        DeadPixelsForm.Dead_Pixel_Fixer_Controls_Panel.Visible = False
        DeadPixelsForm.Show()

    End Sub

    ''' <summary>
    ''' Hides the tab's title and main panels; nothing in this file makes them visible again.
    ''' </summary>
    Private Sub Dead_PixelTab_Close_Label_Click(sender As Object, e As EventArgs) Handles Dead_PixelTab_Close_Label.Click
        Dead_PixelTab_Title_Panel.Visible = False
        Dead_PixelTab_Main_Panel.Visible = False
    End Sub

#End Region
#Region "Finder - menu buttons"
    ''' <summary>
    ''' Each Finder menu handler selects its page by index: files 0, Wifi password 1, folders 2,
    ''' user profile 3. It also sends an analytics event, sets the window title, and recolours all
    ''' four labels so only the clicked one is blue (60, 130, 255). A new menu label must be added
    ''' to every handler, or its colour is not updated when another label is clicked.
    ''' </summary>
    Private Sub Finder_Tab_Large_Files_Menu_Label_Click(sender As Object, e As EventArgs) Handles Finder_Tab_Large_Files_Menu_Label.Click

        Finder_TabControl.SelectedIndex = 0
        Analytics.SendEvent("Largest Files - Second Main Menu Button")
        Easy_System_Utility_Main_Top_Title_Label.Text = "Finder - Largest Files"
        Finder_Tab_Large_Files_Menu_Label.ForeColor = Color.FromArgb(60, 130, 255)
        Finder_Tab_Wifi_Password_Menu_Label.ForeColor = Color.Black
        Finder_Tab_Large_Folders_Menu_Label.ForeColor = Color.Black
        Finder_Tab_Large_User_Profile_Menu_Label.ForeColor = Color.Black

    End Sub

    Private Sub Finder_Tab_Large_Folders_Menu_Label_Click(sender As Object, e As EventArgs) Handles Finder_Tab_Large_Folders_Menu_Label.Click

        Finder_TabControl.SelectedIndex = 2
        Analytics.SendEvent("Largest Folders - Second Main Menu Button")
        Easy_System_Utility_Main_Top_Title_Label.Text = "Finder - Largest Folders"
        Finder_Tab_Large_Folders_Menu_Label.ForeColor = Color.FromArgb(60, 130, 255)
        Finder_Tab_Large_Files_Menu_Label.ForeColor = Color.Black
        Finder_Tab_Wifi_Password_Menu_Label.ForeColor = Color.Black
        Finder_Tab_Large_User_Profile_Menu_Label.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Besides switching page, this handler rebuilds the profile-size list on every click. It
    ''' queries WMI for local accounts and measures each profile folder with PowerShell. The work
    ''' runs synchronously on the UI thread, so the form is unresponsive until every size is
    ''' computed. The button label is shown before the loop and hidden after it.
    ''' </summary>
    Private Sub Finder_Tab_Large_User_Profile_Menu_Label_Click(sender As Object, e As EventArgs) Handles Finder_Tab_Large_User_Profile_Menu_Label.Click

        Finder_TabControl.SelectedIndex = 3
        Analytics.SendEvent("Largest User Profile - Second Main Menu Button")
        Easy_System_Utility_Main_Top_Title_Label.Text = "Finder - Largest User Profile"

        Finder_Tab_Large_Folders_Menu_Label.ForeColor = Color.Black
        Finder_Tab_Large_Files_Menu_Label.ForeColor = Color.Black
        Finder_Tab_Wifi_Password_Menu_Label.ForeColor = Color.Black
        Finder_Tab_Large_User_Profile_Menu_Label.ForeColor = Color.FromArgb(60, 130, 255)

        Finder_Tab_Large_User_Profile_Button_Label.Visible = True

        User_Profile_Storage_Space_ListBox.Items.Clear()
        Dim query As String = "SELECT * FROM Win32_UserAccount WHERE LocalAccount = True"
        Dim searcher As New ManagementObjectSearcher(query)

        ' Iterate through each local user account
        For Each user As ManagementObject In searcher.Get()
            Dim username As String = user("Name").ToString()

            ' These three account names are skipped outright and get no list entry at all, unlike
            ' users whose folder is missing.
            If username <> "DefaultAccount" AndAlso username <> "Guest" AndAlso username <> "WDAGUtilityAccount" Then
                ' The profile folder is taken to be the account name under C:\Users. An account
                ' whose folder has another name falls into the Else branch below.
                Dim profilePath As String = "C:\Users\" & username

                ' Check if the profile path exists
                If Directory.Exists(profilePath) Then
                    ' Run PowerShell command to get the size
                    Dim psCommand As String = "$size = (Get-ChildItem '" & profilePath.Replace("'", "''") & "' -Recurse -Force -ErrorAction SilentlyContinue | Measure-Object -Property Length -Sum).Sum; '{0:N2} GB' -f ($size / 1GB)"
                    ' The script sums the Length of every file found recursively, hidden ones
                    ' included, silently skipping items it cannot read. It prints the sum divided
                    ' by 1GB with two decimals; for example, 5368709120 bytes prints 5.00 GB.
                    ' Single quotes in the path are doubled so the path stays inside the
                    ' PowerShell single-quoted string.
                    Dim psProcess As New Process() With {
                .StartInfo = New ProcessStartInfo() With {
                    .FileName = "powershell.exe",
                    .Arguments = psCommand,
                    .RedirectStandardOutput = True,
                    .UseShellExecute = False,
                    .CreateNoWindow = True
                }
            }

                    psProcess.Start()
                    ' Reading all output before WaitForExit prevents the deadlock where the child
                    ' blocks on a full output pipe while the parent waits for it to exit.
                    Dim profileSize As String = psProcess.StandardOutput.ReadToEnd()
                    psProcess.WaitForExit()
                    ' Only the printed text is used and the exit code is not checked, so a failed
                    ' script shows whatever it printed.
                    User_Profile_Storage_Space_ListBox.Items.Add("User: " & username & " - Profile size: " & profileSize)
                Else
                    ' If the profile path doesn't exist, add a message to the ListBox
                    User_Profile_Storage_Space_ListBox.Items.Add("User: " & username & " - Failed to load profile size restart as admin to view size")
                End If
            End If
        Next
        Finder_Tab_Large_User_Profile_Button_Label.Visible = False

    End Sub

    ''' <summary>
    ''' Index 1 is the Wifi password page; the highlight pattern matches the other three menu
    ''' handlers.
    ''' </summary>
    Private Sub Finder_Tab_Wifi_Password_Menu_Label_Click(sender As Object, e As EventArgs) Handles Finder_Tab_Wifi_Password_Menu_Label.Click

        Finder_TabControl.SelectedIndex = 1
        Analytics.SendEvent("Wifi Password - Second Main Menu Button")
        Easy_System_Utility_Main_Top_Title_Label.Text = "Finder - Wifi Password"
        Finder_Tab_Large_Files_Menu_Label.ForeColor = Color.Black
        Finder_Tab_Wifi_Password_Menu_Label.ForeColor = Color.FromArgb(60, 130, 255)
        Finder_Tab_Large_Folders_Menu_Label.ForeColor = Color.Black
        Finder_Tab_Large_User_Profile_Menu_Label.ForeColor = Color.Black

    End Sub

#End Region

End Class
