<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NotificationWindowForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NotificationWindowForm))
        Me.Main_Notifications_Window_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Cleaning_Tab_Results_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.AD_Popup_Dont_Show_Again_Button = New System.Windows.Forms.Button()
        Me.AD_Popup_Shown_Label = New System.Windows.Forms.Label()
        Me.AD_Popup_Button = New System.Windows.Forms.Button()
        Me.AD_Popup_Info_Label = New System.Windows.Forms.Label()
        Me.AD_Popup_Title_Label = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Feedback_Popup_Shown_Label = New System.Windows.Forms.Label()
        Me.Feedback_Popup_Button = New System.Windows.Forms.Button()
        Me.Feedback_Popup_Info_Label = New System.Windows.Forms.Label()
        Me.Feedback_Popup_Title_Label = New System.Windows.Forms.Label()
        Me.Main_Notifications_Window_TabControl_Panel = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Main_Notifications_Window_Close_Label = New System.Windows.Forms.Label()
        Me.AD_Popup_PictureBox = New System.Windows.Forms.PictureBox()
        Me.AD_Popup_No_Thanks_Label = New System.Windows.Forms.Label()
        Me.Main_Notifications_Window_TabControl.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Main_Notifications_Window_TabControl_Panel.SuspendLayout()
        CType(Me.AD_Popup_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Main_Notifications_Window_TabControl
        '
        Me.Main_Notifications_Window_TabControl.Controls.Add(Me.TabPage1)
        Me.Main_Notifications_Window_TabControl.Controls.Add(Me.TabPage2)
        Me.Main_Notifications_Window_TabControl.Controls.Add(Me.TabPage3)
        Me.Main_Notifications_Window_TabControl.Controls.Add(Me.TabPage4)
        Me.Main_Notifications_Window_TabControl.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Main_Notifications_Window_TabControl.Location = New System.Drawing.Point(-9, -5)
        Me.Main_Notifications_Window_TabControl.Name = "Main_Notifications_Window_TabControl"
        Me.Main_Notifications_Window_TabControl.SelectedIndex = 0
        Me.Main_Notifications_Window_TabControl.Size = New System.Drawing.Size(377, 276)
        Me.Main_Notifications_Window_TabControl.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(369, 250)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.Cleaning_Tab_Results_Button)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(369, 250)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Cleaning"
        '
        'Cleaning_Tab_Results_Button
        '
        Me.Cleaning_Tab_Results_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cleaning_Tab_Results_Button.Location = New System.Drawing.Point(104, 147)
        Me.Cleaning_Tab_Results_Button.Name = "Cleaning_Tab_Results_Button"
        Me.Cleaning_Tab_Results_Button.Size = New System.Drawing.Size(137, 36)
        Me.Cleaning_Tab_Results_Button.TabIndex = 1
        Me.Cleaning_Tab_Results_Button.Text = "View Results"
        Me.Cleaning_Tab_Results_Button.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(92, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cleaning Finished"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.MediumBlue
        Me.TabPage3.Controls.Add(Me.AD_Popup_No_Thanks_Label)
        Me.TabPage3.Controls.Add(Me.AD_Popup_Dont_Show_Again_Button)
        Me.TabPage3.Controls.Add(Me.AD_Popup_Shown_Label)
        Me.TabPage3.Controls.Add(Me.AD_Popup_Button)
        Me.TabPage3.Controls.Add(Me.AD_Popup_Info_Label)
        Me.TabPage3.Controls.Add(Me.AD_Popup_Title_Label)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(369, 250)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "AD Popup"
        '
        'AD_Popup_Dont_Show_Again_Button
        '
        Me.AD_Popup_Dont_Show_Again_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AD_Popup_Dont_Show_Again_Button.Location = New System.Drawing.Point(242, 96)
        Me.AD_Popup_Dont_Show_Again_Button.Name = "AD_Popup_Dont_Show_Again_Button"
        Me.AD_Popup_Dont_Show_Again_Button.Size = New System.Drawing.Size(124, 39)
        Me.AD_Popup_Dont_Show_Again_Button.TabIndex = 4
        Me.AD_Popup_Dont_Show_Again_Button.Text = "Dont Show This Offer Again"
        Me.AD_Popup_Dont_Show_Again_Button.UseVisualStyleBackColor = True
        Me.AD_Popup_Dont_Show_Again_Button.Visible = False
        '
        'AD_Popup_Shown_Label
        '
        Me.AD_Popup_Shown_Label.AutoSize = True
        Me.AD_Popup_Shown_Label.Location = New System.Drawing.Point(23, 173)
        Me.AD_Popup_Shown_Label.Name = "AD_Popup_Shown_Label"
        Me.AD_Popup_Shown_Label.Size = New System.Drawing.Size(33, 13)
        Me.AD_Popup_Shown_Label.TabIndex = 3
        Me.AD_Popup_Shown_Label.Text = "False"
        Me.AD_Popup_Shown_Label.Visible = False
        '
        'AD_Popup_Button
        '
        Me.AD_Popup_Button.BackColor = System.Drawing.Color.OrangeRed
        Me.AD_Popup_Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AD_Popup_Button.FlatAppearance.BorderSize = 0
        Me.AD_Popup_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AD_Popup_Button.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD_Popup_Button.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.AD_Popup_Button.Location = New System.Drawing.Point(92, 119)
        Me.AD_Popup_Button.Name = "AD_Popup_Button"
        Me.AD_Popup_Button.Size = New System.Drawing.Size(184, 50)
        Me.AD_Popup_Button.TabIndex = 2
        Me.AD_Popup_Button.Text = "Button1"
        Me.AD_Popup_Button.UseVisualStyleBackColor = False
        '
        'AD_Popup_Info_Label
        '
        Me.AD_Popup_Info_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD_Popup_Info_Label.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.AD_Popup_Info_Label.Location = New System.Drawing.Point(23, 45)
        Me.AD_Popup_Info_Label.Name = "AD_Popup_Info_Label"
        Me.AD_Popup_Info_Label.Size = New System.Drawing.Size(326, 66)
        Me.AD_Popup_Info_Label.TabIndex = 1
        Me.AD_Popup_Info_Label.Text = "AD_Popup_Info_Label"
        Me.AD_Popup_Info_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AD_Popup_Title_Label
        '
        Me.AD_Popup_Title_Label.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD_Popup_Title_Label.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.AD_Popup_Title_Label.Location = New System.Drawing.Point(23, 6)
        Me.AD_Popup_Title_Label.Name = "AD_Popup_Title_Label"
        Me.AD_Popup_Title_Label.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AD_Popup_Title_Label.Size = New System.Drawing.Size(326, 39)
        Me.AD_Popup_Title_Label.TabIndex = 0
        Me.AD_Popup_Title_Label.Text = "AD_Popup_Title_Label"
        Me.AD_Popup_Title_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.Feedback_Popup_Shown_Label)
        Me.TabPage4.Controls.Add(Me.Feedback_Popup_Button)
        Me.TabPage4.Controls.Add(Me.Feedback_Popup_Info_Label)
        Me.TabPage4.Controls.Add(Me.Feedback_Popup_Title_Label)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(369, 250)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Feedback"
        '
        'Feedback_Popup_Shown_Label
        '
        Me.Feedback_Popup_Shown_Label.AutoSize = True
        Me.Feedback_Popup_Shown_Label.Location = New System.Drawing.Point(23, 173)
        Me.Feedback_Popup_Shown_Label.Name = "Feedback_Popup_Shown_Label"
        Me.Feedback_Popup_Shown_Label.Size = New System.Drawing.Size(33, 13)
        Me.Feedback_Popup_Shown_Label.TabIndex = 6
        Me.Feedback_Popup_Shown_Label.Text = "False"
        Me.Feedback_Popup_Shown_Label.Visible = False
        '
        'Feedback_Popup_Button
        '
        Me.Feedback_Popup_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Feedback_Popup_Button.Location = New System.Drawing.Point(113, 149)
        Me.Feedback_Popup_Button.Name = "Feedback_Popup_Button"
        Me.Feedback_Popup_Button.Size = New System.Drawing.Size(124, 39)
        Me.Feedback_Popup_Button.TabIndex = 5
        Me.Feedback_Popup_Button.Text = "Feedback"
        Me.Feedback_Popup_Button.UseVisualStyleBackColor = True
        '
        'Feedback_Popup_Info_Label
        '
        Me.Feedback_Popup_Info_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Feedback_Popup_Info_Label.Location = New System.Drawing.Point(23, 57)
        Me.Feedback_Popup_Info_Label.Name = "Feedback_Popup_Info_Label"
        Me.Feedback_Popup_Info_Label.Size = New System.Drawing.Size(326, 62)
        Me.Feedback_Popup_Info_Label.TabIndex = 4
        Me.Feedback_Popup_Info_Label.Text = "Feedback_Popup_Info_Label"
        Me.Feedback_Popup_Info_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Feedback_Popup_Title_Label
        '
        Me.Feedback_Popup_Title_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Feedback_Popup_Title_Label.Location = New System.Drawing.Point(23, 15)
        Me.Feedback_Popup_Title_Label.Name = "Feedback_Popup_Title_Label"
        Me.Feedback_Popup_Title_Label.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Feedback_Popup_Title_Label.Size = New System.Drawing.Size(326, 27)
        Me.Feedback_Popup_Title_Label.TabIndex = 3
        Me.Feedback_Popup_Title_Label.Text = "Feedback_Popup_Title_Label"
        Me.Feedback_Popup_Title_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Main_Notifications_Window_TabControl_Panel
        '
        Me.Main_Notifications_Window_TabControl_Panel.Controls.Add(Me.Main_Notifications_Window_TabControl)
        Me.Main_Notifications_Window_TabControl_Panel.Location = New System.Drawing.Point(-6, 35)
        Me.Main_Notifications_Window_TabControl_Panel.Name = "Main_Notifications_Window_TabControl_Panel"
        Me.Main_Notifications_Window_TabControl_Panel.Size = New System.Drawing.Size(383, 232)
        Me.Main_Notifications_Window_TabControl_Panel.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(99, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Easy System Utility"
        '
        'Main_Notifications_Window_Close_Label
        '
        Me.Main_Notifications_Window_Close_Label.AutoSize = True
        Me.Main_Notifications_Window_Close_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Main_Notifications_Window_Close_Label.Location = New System.Drawing.Point(318, 9)
        Me.Main_Notifications_Window_Close_Label.Name = "Main_Notifications_Window_Close_Label"
        Me.Main_Notifications_Window_Close_Label.Size = New System.Drawing.Size(20, 20)
        Me.Main_Notifications_Window_Close_Label.TabIndex = 3
        Me.Main_Notifications_Window_Close_Label.Text = "X"
        '
        'AD_Popup_PictureBox
        '
        Me.AD_Popup_PictureBox.Location = New System.Drawing.Point(402, 81)
        Me.AD_Popup_PictureBox.Name = "AD_Popup_PictureBox"
        Me.AD_Popup_PictureBox.Size = New System.Drawing.Size(365, 225)
        Me.AD_Popup_PictureBox.TabIndex = 4
        Me.AD_Popup_PictureBox.TabStop = False
        '
        'AD_Popup_No_Thanks_Label
        '
        Me.AD_Popup_No_Thanks_Label.AutoSize = True
        Me.AD_Popup_No_Thanks_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AD_Popup_No_Thanks_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD_Popup_No_Thanks_Label.ForeColor = System.Drawing.Color.OrangeRed
        Me.AD_Popup_No_Thanks_Label.Location = New System.Drawing.Point(60, 181)
        Me.AD_Popup_No_Thanks_Label.Name = "AD_Popup_No_Thanks_Label"
        Me.AD_Popup_No_Thanks_Label.Size = New System.Drawing.Size(243, 17)
        Me.AD_Popup_No_Thanks_Label.TabIndex = 5
        Me.AD_Popup_No_Thanks_Label.Text = "No thanks, dont show this offer again"
        '
        'NotificationWindowForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(350, 250)
        Me.Controls.Add(Me.AD_Popup_PictureBox)
        Me.Controls.Add(Me.Main_Notifications_Window_Close_Label)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Main_Notifications_Window_TabControl_Panel)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NotificationWindowForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "NotificationWindowForm"
        Me.Main_Notifications_Window_TabControl.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Main_Notifications_Window_TabControl_Panel.ResumeLayout(False)
        CType(Me.AD_Popup_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Main_Notifications_Window_TabControl As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Label1 As Label
    Friend WithEvents Main_Notifications_Window_TabControl_Panel As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Main_Notifications_Window_Close_Label As Label
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents AD_Popup_Button As Button
    Friend WithEvents AD_Popup_Info_Label As Label
    Friend WithEvents AD_Popup_Title_Label As Label
    Friend WithEvents AD_Popup_PictureBox As PictureBox
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Feedback_Popup_Shown_Label As Label
    Friend WithEvents Feedback_Popup_Button As Button
    Friend WithEvents Feedback_Popup_Info_Label As Label
    Friend WithEvents Feedback_Popup_Title_Label As Label
    Friend WithEvents AD_Popup_Shown_Label As Label
    Friend WithEvents Cleaning_Tab_Results_Button As Button
    Friend WithEvents AD_Popup_Dont_Show_Again_Button As Button
    Friend WithEvents AD_Popup_No_Thanks_Label As Label
End Class
