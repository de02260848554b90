<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class NewUpdateForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewUpdateForm))
        Me.New_Version_Label = New System.Windows.Forms.Label()
        Me.Update_Info_TextBox = New System.Windows.Forms.TextBox()
        Me.Needs_To_Update_Label = New System.Windows.Forms.Label()
        Me.Download_Update_Button = New System.Windows.Forms.Button()
        Me.Close_Form_Button = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Close_Form_Label = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Update_Required_Label = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'New_Version_Label
        '
        Me.New_Version_Label.AutoSize = True
        Me.New_Version_Label.Location = New System.Drawing.Point(26, 75)
        Me.New_Version_Label.Name = "New_Version_Label"
        Me.New_Version_Label.Size = New System.Drawing.Size(113, 13)
        Me.New_Version_Label.TabIndex = 0
        Me.New_Version_Label.Text = "New Version Available"
        '
        'Update_Info_TextBox
        '
        Me.Update_Info_TextBox.Location = New System.Drawing.Point(12, 91)
        Me.Update_Info_TextBox.Multiline = True
        Me.Update_Info_TextBox.Name = "Update_Info_TextBox"
        Me.Update_Info_TextBox.ReadOnly = True
        Me.Update_Info_TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Update_Info_TextBox.Size = New System.Drawing.Size(508, 137)
        Me.Update_Info_TextBox.TabIndex = 1
        '
        'Needs_To_Update_Label
        '
        Me.Needs_To_Update_Label.AutoSize = True
        Me.Needs_To_Update_Label.Location = New System.Drawing.Point(488, 272)
        Me.Needs_To_Update_Label.Name = "Needs_To_Update_Label"
        Me.Needs_To_Update_Label.Size = New System.Drawing.Size(32, 13)
        Me.Needs_To_Update_Label.TabIndex = 2
        Me.Needs_To_Update_Label.Text = "False"
        Me.Needs_To_Update_Label.Visible = False
        '
        'Download_Update_Button
        '
        Me.Download_Update_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Download_Update_Button.Location = New System.Drawing.Point(129, 262)
        Me.Download_Update_Button.Name = "Download_Update_Button"
        Me.Download_Update_Button.Size = New System.Drawing.Size(100, 30)
        Me.Download_Update_Button.TabIndex = 3
        Me.Download_Update_Button.Text = "Download"
        Me.Download_Update_Button.UseVisualStyleBackColor = True
        '
        'Close_Form_Button
        '
        Me.Close_Form_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Close_Form_Button.Location = New System.Drawing.Point(289, 262)
        Me.Close_Form_Button.Name = "Close_Form_Button"
        Me.Close_Form_Button.Size = New System.Drawing.Size(100, 30)
        Me.Close_Form_Button.TabIndex = 4
        Me.Close_Form_Button.Text = "Close"
        Me.Close_Form_Button.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Close_Form_Label)
        Me.Panel1.Location = New System.Drawing.Point(-10, -8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(583, 46)
        Me.Panel1.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.Label2.Location = New System.Drawing.Point(183, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Easy System Utility"
        '
        'Close_Form_Label
        '
        Me.Close_Form_Label.AutoSize = True
        Me.Close_Form_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Close_Form_Label.Location = New System.Drawing.Point(510, 17)
        Me.Close_Form_Label.Name = "Close_Form_Label"
        Me.Close_Form_Label.Size = New System.Drawing.Size(20, 20)
        Me.Close_Form_Label.TabIndex = 0
        Me.Close_Form_Label.Text = "X"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(126, 231)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(267, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "There is a new update available for Easy System Utility."
        '
        'Update_Required_Label
        '
        Me.Update_Required_Label.AutoSize = True
        Me.Update_Required_Label.Location = New System.Drawing.Point(19, 45)
        Me.Update_Required_Label.Name = "Update_Required_Label"
        Me.Update_Required_Label.Size = New System.Drawing.Size(493, 13)
        Me.Update_Required_Label.TabIndex = 7
        Me.Update_Required_Label.Text = "You have not updated in a while you need to update to the latest version to carry" &
    " on using the program."
        Me.Update_Required_Label.Visible = False
        '
        'NewUpdateForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(532, 314)
        Me.ControlBox = False
        Me.Controls.Add(Me.Update_Required_Label)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Close_Form_Button)
        Me.Controls.Add(Me.Download_Update_Button)
        Me.Controls.Add(Me.Needs_To_Update_Label)
        Me.Controls.Add(Me.Update_Info_TextBox)
        Me.Controls.Add(Me.New_Version_Label)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NewUpdateForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents New_Version_Label As Label
    Friend WithEvents Update_Info_TextBox As TextBox
    Friend WithEvents Needs_To_Update_Label As Label
    Friend WithEvents Download_Update_Button As Button
    Friend WithEvents Close_Form_Button As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Close_Form_Label As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Update_Required_Label As Label
End Class
