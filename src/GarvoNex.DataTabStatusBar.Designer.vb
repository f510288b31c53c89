Partial Class GarvoNex
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.CB_EnableObjectCustomization.Location = New System.Drawing.Point(121, 244)
        Me.CB_EnableObjectCustomization.Name = "CB_EnableObjectCustomization"
        Me.CB_EnableObjectCustomization.Size = New System.Drawing.Size(152, 21)
        Me.CB_EnableObjectCustomization.TabIndex = 7
        Me.CB_EnableObjectCustomization.Text = "Enable Customization"
        Me.CB_EnableObjectCustomization.UseVisualStyleBackColor = True
        'TextBox_Password
        Me.TextBox_Password.Location = New System.Drawing.Point(120, 96)
        Me.TextBox_Password.Name = "TextBox_Password"
        Me.TextBox_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox_Password.Size = New System.Drawing.Size(124, 25)
        Me.TextBox_Password.TabIndex = 3
        'TextBox_Username
        Me.TextBox_Username.Location = New System.Drawing.Point(120, 65)
        Me.TextBox_Username.Name = "TextBox_Username"
        Me.TextBox_Username.Size = New System.Drawing.Size(124, 25)
        Me.TextBox_Username.TabIndex = 2
        'Label5
        Me.Label5.Location = New System.Drawing.Point(179, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(163, 23)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "(Range is 300 to 2000 ms)"
        'TextBox_IP_Address
        Me.TextBox_IP_Address.Location = New System.Drawing.Point(120, 34)
        Me.TextBox_IP_Address.Name = "TextBox_IP_Address"
        Me.TextBox_IP_Address.Size = New System.Drawing.Size(124, 25)
        Me.TextBox_IP_Address.TabIndex = 1
        'Btn_Refresh_Names
        Me.Btn_Refresh_Names.Location = New System.Drawing.Point(120, 127)
        Me.Btn_Refresh_Names.Name = "Btn_Refresh_Names"
        Me.Btn_Refresh_Names.Size = New System.Drawing.Size(124, 28)
        Me.Btn_Refresh_Names.TabIndex = 8
        Me.Btn_Refresh_Names.Text = "Get FENRATRA Config"
        Me.Btn_Refresh_Names.UseVisualStyleBackColor = True
        'NumUpDn_Poll_Interval
        Me.NumUpDn_Poll_Interval.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumUpDn_Poll_Interval.Location = New System.Drawing.Point(120, 169)
        Me.NumUpDn_Poll_Interval.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumUpDn_Poll_Interval.Minimum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumUpDn_Poll_Interval.Name = "NumUpDn_Poll_Interval"
        Me.NumUpDn_Poll_Interval.Size = New System.Drawing.Size(52, 25)
        Me.NumUpDn_Poll_Interval.TabIndex = 6
        Me.NumUpDn_Poll_Interval.Value = New Decimal(New Integer() {400, 0, 0, 0})
        'ListBox_Msg_Queue
        Me.ListBox_Msg_Queue.FormattingEnabled = True
        Me.ListBox_Msg_Queue.ItemHeight = 17
        Me.ListBox_Msg_Queue.Location = New System.Drawing.Point(11, 303)
        Me.ListBox_Msg_Queue.Name = "ListBox_Msg_Queue"
        Me.ListBox_Msg_Queue.Size = New System.Drawing.Size(325, 378)
        Me.ListBox_Msg_Queue.TabIndex = 10
        'GroupBox_FENRATRA_Info
        Me.GroupBox_FENRATRA_Info.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_FENRATRA_Info.Controls.Add(Me.DataGridView_Controllers)
        Me.GroupBox_FENRATRA_Info.Location = New System.Drawing.Point(403, 10)
        Me.GroupBox_FENRATRA_Info.Name = "GroupBox_FENRATRA_Info"
        Me.GroupBox_FENRATRA_Info.Size = New System.Drawing.Size(483, 158)
        Me.GroupBox_FENRATRA_Info.TabIndex = 0
        Me.GroupBox_FENRATRA_Info.TabStop = False
        Me.GroupBox_FENRATRA_Info.Text = "FENRATRA Connection Information"
        Me.GroupBox_FENRATRA_Info.Visible = False
        'DataGridView_Controllers
        Me.DataGridView_Controllers.AllowUserToAddRows = False
        Me.DataGridView_Controllers.AllowUserToDeleteRows = False
        Me.DataGridView_Controllers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Controllers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Unit, Me.UnitEnabled, Me.IP_Address, Me.UnitName, Me.Type, Me.Version, Me.Build, Me.Port, Me.Mac, Me.Username, Me.Password, Me.Probes, Me.Inputs, Me.Outputs})
        Me.DataGridView_Controllers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Controllers.Location = New System.Drawing.Point(3, 21)
        Me.DataGridView_Controllers.Name = "DataGridView_Controllers"
        Me.DataGridView_Controllers.Size = New System.Drawing.Size(477, 134)
        Me.DataGridView_Controllers.TabIndex = 0
        'Unit
        Me.Unit.DataPropertyName = "unit"
        Me.Unit.Frozen = True
        Me.Unit.HeaderText = "Unit"
        Me.Unit.Name = "Unit"
        Me.Unit.ReadOnly = True
        Me.Unit.Width = 40
        'UnitEnabled
        Me.UnitEnabled.DataPropertyName = "enabled"
        Me.UnitEnabled.FalseValue = "false"
        Me.UnitEnabled.HeaderText = "Enabled"
        Me.UnitEnabled.Name = "UnitEnabled"
        Me.UnitEnabled.TrueValue = "true"
        Me.UnitEnabled.Width = 60
        'IP_Address
        Me.IP_Address.DataPropertyName = "ip"
        Me.IP_Address.HeaderText = "IP Address"
        Me.IP_Address.Name = "IP_Address"
        'UnitName
        Me.UnitName.DataPropertyName = "name"
        Me.UnitName.HeaderText = "Name"
        Me.UnitName.Name = "UnitName"
        Me.UnitName.Width = 200
        'Type
        Me.Type.DataPropertyName = "type"
        Me.Type.HeaderText = "Type"
        Me.Type.Name = "Type"
        Me.Type.Width = 60
        'Version
        Me.Version.DataPropertyName = "version"
        Me.Version.HeaderText = "Version"
        Me.Version.Name = "Version"
        Me.Version.Width = 60
        'Build
        Me.Build.DataPropertyName = "build"
        Me.Build.HeaderText = "Build"
        Me.Build.Name = "Build"
        Me.Build.Width = 60
        'Port
        Me.Port.DataPropertyName = "port"
        Me.Port.HeaderText = "Port"
        Me.Port.Name = "Port"
        Me.Port.Width = 40
        'Mac
        Me.Mac.DataPropertyName = "mac"
        Me.Mac.HeaderText = "Mac Address"
        Me.Mac.Name = "Mac"
        Me.Mac.Width = 120
        'Username
        Me.Username.DataPropertyName = "username"
        Me.Username.HeaderText = "Username"
        Me.Username.Name = "Username"
        'Password
        Me.Password.DataPropertyName = "password"
        Me.Password.HeaderText = "Password"
        Me.Password.Name = "Password"
        'Probes
        Me.Probes.DataPropertyName = "probes"
        Me.Probes.HeaderText = "Probes"
        Me.Probes.Name = "Probes"
        Me.Probes.Width = 60
        'Inputs
        Me.Inputs.DataPropertyName = "inputs"
        Me.Inputs.HeaderText = "Inputs"
        Me.Inputs.Name = "Inputs"
        Me.Inputs.Width = 60
        'Outputs
        Me.Outputs.DataPropertyName = "outputs"
        Me.Outputs.HeaderText = "Outputs"
        Me.Outputs.Name = "Outputs"
        Me.Outputs.Width = 60
        'Lbl_LayoutFile
        Me.Lbl_LayoutFile.AutoSize = True
        Me.Lbl_LayoutFile.Location = New System.Drawing.Point(37, 205)
        Me.Lbl_LayoutFile.Name = "Lbl_LayoutFile"
        Me.Lbl_LayoutFile.Size = New System.Drawing.Size(72, 17)
        Me.Lbl_LayoutFile.TabIndex = 0
        Me.Lbl_LayoutFile.Text = "Layout File:"
        'TB_XML_File
        Me.TB_XML_File.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TB_XML_File.Location = New System.Drawing.Point(120, 202)
        Me.TB_XML_File.Name = "TB_XML_File"
        Me.TB_XML_File.ReadOnly = True
        Me.TB_XML_File.Size = New System.Drawing.Size(183, 25)
        Me.TB_XML_File.TabIndex = 4
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 172)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 17)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "API Poll Interval:"
        'Btn_XML_File
        Me.Btn_XML_File.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_XML_File.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_XML_File.Location = New System.Drawing.Point(309, 202)
        Me.Btn_XML_File.Name = "Btn_XML_File"
        Me.Btn_XML_File.Size = New System.Drawing.Size(27, 25)
        Me.Btn_XML_File.TabIndex = 5
        Me.Btn_XML_File.Text = "?"
        Me.Btn_XML_File.UseVisualStyleBackColor = True
        'Tab_Data
        Me.Tab_Data.Controls.Add(Me.DataGridView_Layout)
        Me.Tab_Data.Location = New System.Drawing.Point(4, 29)
        Me.Tab_Data.Name = "Tab_Data"
        Me.Tab_Data.Size = New System.Drawing.Size(1876, 702)
        Me.Tab_Data.TabIndex = 0
        Me.Tab_Data.Text = "Object Data"
        Me.Tab_Data.UseVisualStyleBackColor = True
        'DataGridView_Layout
        Me.DataGridView_Layout.AllowUserToAddRows = False
        Me.DataGridView_Layout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_Layout.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Layout.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Obj_Name, Me.Obj_Type, Me.sTag, Me.FENRATRA_Name, Me.FENRATRA_Type, Me.FENRATRA_Desc, Me.User_Desc, Me.sVisible, Me.Loc_X, Me.Loc_Y, Me.Size_W, Me.Size_H, Me.sForeColor, Me.sBackColor, Me.sFont, Me.ImageFile, Me.Zorder})
        Me.DataGridView_Layout.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_Layout.MultiSelect = False
        Me.DataGridView_Layout.Name = "DataGridView_Layout"
        Me.DataGridView_Layout.ReadOnly = True
        Me.DataGridView_Layout.RowHeadersWidth = 4
        Me.DataGridView_Layout.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_Layout.Size = New System.Drawing.Size(1876, 699)
        Me.DataGridView_Layout.TabIndex = 0
        'Obj_Name
        Me.Obj_Name.DataPropertyName = "Obj_Name"
        Me.Obj_Name.HeaderText = "Obj_Name"
        Me.Obj_Name.Name = "Obj_Name"
        Me.Obj_Name.ReadOnly = True
        Me.Obj_Name.Width = 160
        'Obj_Type
        Me.Obj_Type.DataPropertyName = "Obj_Type"
        Me.Obj_Type.HeaderText = "Obj_Type"
        Me.Obj_Type.Name = "Obj_Type"
        Me.Obj_Type.ReadOnly = True
        Me.Obj_Type.Width = 75
        'sTag
        Me.sTag.DataPropertyName = "Tag"
        Me.sTag.HeaderText = "Tag"
        Me.sTag.Name = "sTag"
        Me.sTag.ReadOnly = True
        Me.sTag.Width = 45
        'FENRATRA_Name
        Me.FENRATRA_Name.DataPropertyName = "FENRATRA_Name"
        Me.FENRATRA_Name.HeaderText = "FENRATRA_Name"
        Me.FENRATRA_Name.Name = "FENRATRA_Name"
        Me.FENRATRA_Name.ReadOnly = True
        Me.FENRATRA_Name.Width = 75
        'FENRATRA_Type
        Me.FENRATRA_Type.DataPropertyName = "FENRATRA_Type"
        Me.FENRATRA_Type.HeaderText = "FENRATRA_Type"
        Me.FENRATRA_Type.Name = "FENRATRA_Type"
        Me.FENRATRA_Type.ReadOnly = True
        Me.FENRATRA_Type.Width = 75
        'FENRATRA_Desc
        Me.FENRATRA_Desc.DataPropertyName = "FENRATRA_Desc"
        Me.FENRATRA_Desc.HeaderText = "FENRATRA_Desc"
        Me.FENRATRA_Desc.Name = "FENRATRA_Desc"
        Me.FENRATRA_Desc.ReadOnly = True
        Me.FENRATRA_Desc.Width = 120
        'User_Desc
        Me.User_Desc.DataPropertyName = "User_Desc"
        Me.User_Desc.HeaderText = "User_Desc"
        Me.User_Desc.Name = "User_Desc"
        Me.User_Desc.ReadOnly = True
        Me.User_Desc.Width = 120
        'sVisible
        Me.sVisible.DataPropertyName = "Visible"
        Me.sVisible.HeaderText = "Visible"
        Me.sVisible.Name = "sVisible"
        Me.sVisible.ReadOnly = True
        Me.sVisible.Width = 50
        'Loc_X
        Me.Loc_X.DataPropertyName = "Loc_X"
        Me.Loc_X.HeaderText = "Loc_X"
        Me.Loc_X.Name = "Loc_X"
        Me.Loc_X.ReadOnly = True
        Me.Loc_X.Width = 50
        'Loc_Y
        Me.Loc_Y.DataPropertyName = "Loc_Y"
        Me.Loc_Y.HeaderText = "Loc_Y"
        Me.Loc_Y.Name = "Loc_Y"
        Me.Loc_Y.ReadOnly = True
        Me.Loc_Y.Width = 50
        'Size_W
        Me.Size_W.DataPropertyName = "Size_W"
        Me.Size_W.HeaderText = "Size_W"
        Me.Size_W.Name = "Size_W"
        Me.Size_W.ReadOnly = True
        Me.Size_W.Width = 50
        'Size_H
        Me.Size_H.DataPropertyName = "Size_H"
        Me.Size_H.HeaderText = "Size_H"
        Me.Size_H.Name = "Size_H"
        Me.Size_H.ReadOnly = True
        Me.Size_H.Width = 50
        'sForeColor
        Me.sForeColor.DataPropertyName = "ForeColor"
        Me.sForeColor.HeaderText = "ForeColor"
        Me.sForeColor.Name = "sForeColor"
        Me.sForeColor.ReadOnly = True
        Me.sForeColor.Width = 80
        'sBackColor
        Me.sBackColor.DataPropertyName = "BackColor"
        Me.sBackColor.HeaderText = "BackColor"
        Me.sBackColor.Name = "sBackColor"
        Me.sBackColor.ReadOnly = True
        Me.sBackColor.Width = 80
        'sFont
        Me.sFont.DataPropertyName = "Font"
        Me.sFont.HeaderText = "Font"
        Me.sFont.Name = "sFont"
        Me.sFont.ReadOnly = True
        'ImageFile
        Me.ImageFile.DataPropertyName = "ImageFile"
        Me.ImageFile.HeaderText = "ImageFile"
        Me.ImageFile.Name = "ImageFile"
        Me.ImageFile.ReadOnly = True
        'Zorder
        Me.Zorder.DataPropertyName = "Zorder"
        Me.Zorder.HeaderText = "Zorder"
        Me.Zorder.Name = "Zorder"
        Me.Zorder.ReadOnly = True
        Me.Zorder.Width = 50
        'StatusBar1
        Me.StatusBar1.Location = New System.Drawing.Point(0, 740)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel_Left, Me.StatusBarPanel_Center, Me.StatusBarPanel_Right})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(1884, 22)
        Me.StatusBar1.SizingGrip = False
        Me.StatusBar1.TabIndex = 0
        'StatusBarPanel_Left
        Me.StatusBarPanel_Left.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarPanel_Left.MinWidth = 180
        Me.StatusBarPanel_Left.Name = "StatusBarPanel_Left"
        Me.StatusBarPanel_Left.Tag = "0"
        Me.StatusBarPanel_Left.Width = 180
        'StatusBarPanel_Center
        Me.StatusBarPanel_Center.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarPanel_Center.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel_Center.Name = "StatusBarPanel_Center"
        Me.StatusBarPanel_Center.Width = 1524
        'StatusBarPanel_Right
        Me.StatusBarPanel_Right.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarPanel_Right.MinWidth = 180
        Me.StatusBarPanel_Right.Name = "StatusBarPanel_Right"
        Me.StatusBarPanel_Right.Width = 180
        'Timer_Msg_Queue
        Me.Timer_Msg_Queue.Interval = 300.0R
        Me.Timer_Msg_Queue.SynchronizingObject = Me
        'Timer_UI_Update
        Me.Timer_UI_Update.Interval = 50.0R
        Me.Timer_UI_Update.SynchronizingObject = Me
        'Timer_Watchdog
        Me.Timer_Watchdog.Enabled = True
        Me.Timer_Watchdog.Interval = 5000.0R
        Me.Timer_Watchdog.SynchronizingObject = Me
        'Timer_StatusBar
        Me.Timer_StatusBar.Enabled = True
        Me.Timer_StatusBar.Interval = 1000
        'Estop_Button
        Me.Estop_Button.AccessibleName = "Alarm"
        Me.Estop_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Estop_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Estop_Button.FlatAppearance.BorderSize = 2
        Me.Estop_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Estop_Button.ForeColor = System.Drawing.Color.Black
        Me.Estop_Button.Location = New System.Drawing.Point(960, 113)
        Me.Estop_Button.Name = "Estop_Button"
        Me.Estop_Button.Size = New System.Drawing.Size(120, 36)
        Me.Estop_Button.TabIndex = 13
        Me.Estop_Button.TabStop = False
        Me.Estop_Button.Tag = "104"
        Me.Estop_Button.Text = "E-Stop"
        Me.Estop_Button.UseVisualStyleBackColor = False
        'GarvoNex
        Me.AccessibleName = "GarvoNex"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1884, 762)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.Name = "GarvoNex"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FENRATRA Desktop"
        Me.Process_0_Group.ResumeLayout(False)
        Me.Process_1_Group.ResumeLayout(False)
        Me.Process_2_Group.ResumeLayout(False)
        Me.Process_3_Group.ResumeLayout(False)
        Me.Process_5_Group.ResumeLayout(False)
        Me.Process_4_Group.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Tab_Control.ResumeLayout(False)
        Me.Setpoint_4_Panel.ResumeLayout(False)
        Me.Setpoint_3_Panel.ResumeLayout(False)
        Me.Setpoint_2_Panel.ResumeLayout(False)
        Me.Setpoint_6_Panel.ResumeLayout(False)
        Me.Setpoint_7_Panel.ResumeLayout(False)
        Me.Setpoint_5_Panel.ResumeLayout(False)
        Me.Temperature_7_Panel.ResumeLayout(False)
        Me.Temperature_6_Panel.ResumeLayout(False)
        Me.Temperature_5_Panel.ResumeLayout(False)
        Me.Temperature_4_Panel.ResumeLayout(False)
        Me.Temperature_3_Panel.ResumeLayout(False)
        Me.Temperature_2_Panel.ResumeLayout(False)
        Me.Process_7_Group.ResumeLayout(False)
        Me.Process_6_Group.ResumeLayout(False)
        Me.Setpoint_1_Panel.ResumeLayout(False)
        Me.Temperature_1_Panel.ResumeLayout(False)
        Me.Setpoint_0_Panel.ResumeLayout(False)
        Me.Temperature_0_Panel.ResumeLayout(False)
        Me.Tab_Setup.ResumeLayout(False)
        Me.Tab_Setup.PerformLayout()
        CType(Me.DataGridView_Settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUpDn_Poll_Interval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_FENRATRA_Info.ResumeLayout(False)
        CType(Me.DataGridView_Controllers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Data.ResumeLayout(False)
        CType(Me.DataGridView_Layout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel_Left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel_Center, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel_Right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Timer_Msg_Queue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Timer_UI_Update, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Timer_Watchdog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
