Partial Class GarvoNex
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Process_4_Pause.Location = New System.Drawing.Point(165, 14)
        Me.Process_4_Pause.Name = "Process_4_Pause"
        Me.Process_4_Pause.Size = New System.Drawing.Size(60, 34)
        Me.Process_4_Pause.TabIndex = 0
        Me.Process_4_Pause.TabStop = False
        Me.Process_4_Pause.Tag = "4"
        Me.Process_4_Pause.Text = "Pause"
        Me.Process_4_Pause.UseVisualStyleBackColor = False
        '
        'Process_4_State_7
        '
        Me.Process_4_State_7.AccessibleName = "Process_4_State_7"
        Me.Process_4_State_7.BackColor = System.Drawing.SystemColors.Control
        Me.Process_4_State_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_State_7.Location = New System.Drawing.Point(5, 286)
        Me.Process_4_State_7.Name = "Process_4_State_7"
        Me.Process_4_State_7.Size = New System.Drawing.Size(220, 34)
        Me.Process_4_State_7.TabIndex = 0
        Me.Process_4_State_7.TabStop = False
        Me.Process_4_State_7.Tag = "116"
        Me.Process_4_State_7.Text = "  S7: "
        Me.Process_4_State_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_4_State_7.UseVisualStyleBackColor = False
        '
        'Process_4_State_2
        '
        Me.Process_4_State_2.AccessibleName = "Process_4_State_2"
        Me.Process_4_State_2.BackColor = System.Drawing.SystemColors.Control
        Me.Process_4_State_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_State_2.Location = New System.Drawing.Point(5, 116)
        Me.Process_4_State_2.Name = "Process_4_State_2"
        Me.Process_4_State_2.Size = New System.Drawing.Size(220, 34)
        Me.Process_4_State_2.TabIndex = 0
        Me.Process_4_State_2.TabStop = False
        Me.Process_4_State_2.Tag = "111"
        Me.Process_4_State_2.Text = "  S2:    "
        Me.Process_4_State_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_4_State_2.UseVisualStyleBackColor = False
        '
        'Process_4_State_3
        '
        Me.Process_4_State_3.AccessibleName = "Process_4_State_3"
        Me.Process_4_State_3.BackColor = System.Drawing.SystemColors.Control
        Me.Process_4_State_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_State_3.Location = New System.Drawing.Point(5, 150)
        Me.Process_4_State_3.Name = "Process_4_State_3"
        Me.Process_4_State_3.Size = New System.Drawing.Size(220, 34)
        Me.Process_4_State_3.TabIndex = 0
        Me.Process_4_State_3.TabStop = False
        Me.Process_4_State_3.Tag = "112"
        Me.Process_4_State_3.Text = "  S3:    "
        Me.Process_4_State_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_4_State_3.UseVisualStyleBackColor = False
        '
        'Process_4_State_4
        '
        Me.Process_4_State_4.AccessibleName = "Process_4_State_4"
        Me.Process_4_State_4.BackColor = System.Drawing.SystemColors.Control
        Me.Process_4_State_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_State_4.Location = New System.Drawing.Point(5, 184)
        Me.Process_4_State_4.Name = "Process_4_State_4"
        Me.Process_4_State_4.Size = New System.Drawing.Size(220, 34)
        Me.Process_4_State_4.TabIndex = 0
        Me.Process_4_State_4.TabStop = False
        Me.Process_4_State_4.Tag = "113"
        Me.Process_4_State_4.Text = "  S4:    "
        Me.Process_4_State_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_4_State_4.UseVisualStyleBackColor = False
        '
        'Process_4_State_5
        '
        Me.Process_4_State_5.AccessibleName = "Process_4_State_5"
        Me.Process_4_State_5.BackColor = System.Drawing.SystemColors.Control
        Me.Process_4_State_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_State_5.Location = New System.Drawing.Point(5, 218)
        Me.Process_4_State_5.Name = "Process_4_State_5"
        Me.Process_4_State_5.Size = New System.Drawing.Size(220, 34)
        Me.Process_4_State_5.TabIndex = 0
        Me.Process_4_State_5.TabStop = False
        Me.Process_4_State_5.Tag = "114"
        Me.Process_4_State_5.Text = "  S5:    "
        Me.Process_4_State_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_4_State_5.UseVisualStyleBackColor = False
        '
        'Process_4_State_6
        '
        Me.Process_4_State_6.AccessibleName = "Process_4_State_6"
        Me.Process_4_State_6.BackColor = System.Drawing.SystemColors.Control
        Me.Process_4_State_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_State_6.Location = New System.Drawing.Point(5, 252)
        Me.Process_4_State_6.Name = "Process_4_State_6"
        Me.Process_4_State_6.Size = New System.Drawing.Size(220, 34)
        Me.Process_4_State_6.TabIndex = 0
        Me.Process_4_State_6.TabStop = False
        Me.Process_4_State_6.Tag = "115"
        Me.Process_4_State_6.Text = "  S6: "
        Me.Process_4_State_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_4_State_6.UseVisualStyleBackColor = False
        '
        'Process_4_State_0
        '
        Me.Process_4_State_0.AccessibleName = "Process_4_State_0"
        Me.Process_4_State_0.BackColor = System.Drawing.SystemColors.Control
        Me.Process_4_State_0.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_State_0.Location = New System.Drawing.Point(5, 48)
        Me.Process_4_State_0.Name = "Process_4_State_0"
        Me.Process_4_State_0.Size = New System.Drawing.Size(220, 34)
        Me.Process_4_State_0.TabIndex = 0
        Me.Process_4_State_0.TabStop = False
        Me.Process_4_State_0.Tag = "109"
        Me.Process_4_State_0.Text = "  S0:    "
        Me.Process_4_State_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_4_State_0.UseVisualStyleBackColor = False
        '
        'Process_4_State_1
        '
        Me.Process_4_State_1.AccessibleName = "Process_4_State_1"
        Me.Process_4_State_1.BackColor = System.Drawing.SystemColors.Control
        Me.Process_4_State_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_State_1.Location = New System.Drawing.Point(5, 82)
        Me.Process_4_State_1.Name = "Process_4_State_1"
        Me.Process_4_State_1.Size = New System.Drawing.Size(220, 34)
        Me.Process_4_State_1.TabIndex = 0
        Me.Process_4_State_1.TabStop = False
        Me.Process_4_State_1.Tag = "110"
        Me.Process_4_State_1.Text = "  S1:    "
        Me.Process_4_State_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_4_State_1.UseVisualStyleBackColor = False
        '
        'Process_4_Run
        '
        Me.Process_4_Run.AccessibleName = "Process_4_Run,{""running"": false}"
        Me.Process_4_Run.BackColor = System.Drawing.Color.Red
        Me.Process_4_Run.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_Run.Location = New System.Drawing.Point(5, 14)
        Me.Process_4_Run.Name = "Process_4_Run"
        Me.Process_4_Run.Size = New System.Drawing.Size(160, 34)
        Me.Process_4_Run.TabIndex = 0
        Me.Process_4_Run.TabStop = False
        Me.Process_4_Run.Tag = "105"
        Me.Process_4_Run.UseVisualStyleBackColor = False
        '
        'Out_9_Button
        '
        Me.Out_9_Button.AccessibleName = "Out9"
        Me.Out_9_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_9_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_9_Button.Location = New System.Drawing.Point(0, 183)
        Me.Out_9_Button.Name = "Out_9_Button"
        Me.Out_9_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_9_Button.TabIndex = 0
        Me.Out_9_Button.TabStop = False
        Me.Out_9_Button.Tag = "96"
        Me.Out_9_Button.Text = "Out9"
        Me.Out_9_Button.UseVisualStyleBackColor = False
        '
        'Out_6_Button
        '
        Me.Out_6_Button.AccessibleName = "Out6"
        Me.Out_6_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_6_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_6_Button.Location = New System.Drawing.Point(720, 148)
        Me.Out_6_Button.Name = "Out_6_Button"
        Me.Out_6_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_6_Button.TabIndex = 0
        Me.Out_6_Button.TabStop = False
        Me.Out_6_Button.Tag = "93"
        Me.Out_6_Button.Text = "Out6"
        Me.Out_6_Button.UseVisualStyleBackColor = False
        '
        'Out_12_Button
        '
        Me.Out_12_Button.AccessibleName = "Out12"
        Me.Out_12_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_12_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_12_Button.Location = New System.Drawing.Point(360, 183)
        Me.Out_12_Button.Name = "Out_12_Button"
        Me.Out_12_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_12_Button.TabIndex = 0
        Me.Out_12_Button.TabStop = False
        Me.Out_12_Button.Tag = "99"
        Me.Out_12_Button.Text = "Out12"
        Me.Out_12_Button.UseVisualStyleBackColor = False
        '
        'Out_7_Button
        '
        Me.Out_7_Button.AccessibleName = "Out7"
        Me.Out_7_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_7_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_7_Button.Location = New System.Drawing.Point(840, 148)
        Me.Out_7_Button.Name = "Out_7_Button"
        Me.Out_7_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_7_Button.TabIndex = 0
        Me.Out_7_Button.TabStop = False
        Me.Out_7_Button.Tag = "94"
        Me.Out_7_Button.Text = "Out7"
        Me.Out_7_Button.UseVisualStyleBackColor = False
        '
        'Out_10_Button
        '
        Me.Out_10_Button.AccessibleName = "Out10"
        Me.Out_10_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_10_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_10_Button.Location = New System.Drawing.Point(120, 183)
        Me.Out_10_Button.Name = "Out_10_Button"
        Me.Out_10_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_10_Button.TabIndex = 0
        Me.Out_10_Button.TabStop = False
        Me.Out_10_Button.Tag = "97"
        Me.Out_10_Button.Text = "Out10"
        Me.Out_10_Button.UseVisualStyleBackColor = False
        '
        'Out_13_Button
        '
        Me.Out_13_Button.AccessibleName = "Out13"
        Me.Out_13_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_13_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_13_Button.Location = New System.Drawing.Point(480, 183)
        Me.Out_13_Button.Name = "Out_13_Button"
        Me.Out_13_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_13_Button.TabIndex = 0
        Me.Out_13_Button.TabStop = False
        Me.Out_13_Button.Tag = "100"
        Me.Out_13_Button.Text = "Out13"
        Me.Out_13_Button.UseVisualStyleBackColor = False
        '
        'Out_14_Button
        '
        Me.Out_14_Button.AccessibleName = "Out14"
        Me.Out_14_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_14_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_14_Button.Location = New System.Drawing.Point(600, 183)
        Me.Out_14_Button.Name = "Out_14_Button"
        Me.Out_14_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_14_Button.TabIndex = 0
        Me.Out_14_Button.TabStop = False
        Me.Out_14_Button.Tag = "101"
        Me.Out_14_Button.Text = "Out14"
        Me.Out_14_Button.UseVisualStyleBackColor = False
        '
        'Out_8_Button
        '
        Me.Out_8_Button.AccessibleName = "Out8"
        Me.Out_8_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_8_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_8_Button.Location = New System.Drawing.Point(960, 148)
        Me.Out_8_Button.Name = "Out_8_Button"
        Me.Out_8_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_8_Button.TabIndex = 0
        Me.Out_8_Button.TabStop = False
        Me.Out_8_Button.Tag = "95"
        Me.Out_8_Button.Text = "Out8"
        Me.Out_8_Button.UseVisualStyleBackColor = False
        '
        'Out_11_Button
        '
        Me.Out_11_Button.AccessibleName = "Out11"
        Me.Out_11_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_11_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_11_Button.Location = New System.Drawing.Point(240, 183)
        Me.Out_11_Button.Name = "Out_11_Button"
        Me.Out_11_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_11_Button.TabIndex = 0
        Me.Out_11_Button.TabStop = False
        Me.Out_11_Button.Tag = "98"
        Me.Out_11_Button.Text = "Out11"
        Me.Out_11_Button.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.Tab_Control)
        Me.TabControl1.Controls.Add(Me.Tab_Setup)
        Me.TabControl1.Controls.Add(Me.Tab_Data)
        Me.TabControl1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(150, 25)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(3, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1884, 735)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 0
        '
        'Tab_Control
        '
        Me.Tab_Control.BackColor = System.Drawing.Color.White
        Me.Tab_Control.Controls.Add(Me.Estop_Button)
        Me.Tab_Control.Controls.Add(Me.Out_0_Button)
        Me.Tab_Control.Controls.Add(Me.Out_1_Button)
        Me.Tab_Control.Controls.Add(Me.Out_2_Button)
        Me.Tab_Control.Controls.Add(Me.Device_Build)
        Me.Tab_Control.Controls.Add(Me.Device_Version)
        Me.Tab_Control.Controls.Add(Me.Device_Type)
        Me.Tab_Control.Controls.Add(Me.Din_7_Button)
        Me.Tab_Control.Controls.Add(Me.Din_6_Button)
        Me.Tab_Control.Controls.Add(Me.Din_5_Button)
        Me.Tab_Control.Controls.Add(Me.Din_4_Button)
        Me.Tab_Control.Controls.Add(Me.Din_3_Button)
        Me.Tab_Control.Controls.Add(Me.Din_2_Button)
        Me.Tab_Control.Controls.Add(Me.Din_1_Button)
        Me.Tab_Control.Controls.Add(Me.Din_0_Button)
        Me.Tab_Control.Controls.Add(Me.Process_4_Group)
        Me.Tab_Control.Controls.Add(Me.Alarm_Button)
        Me.Tab_Control.Controls.Add(Me.Setpoint_4_Panel)
        Me.Tab_Control.Controls.Add(Me.Process_5_Group)
        Me.Tab_Control.Controls.Add(Me.Setpoint_3_Panel)
        Me.Tab_Control.Controls.Add(Me.Setpoint_2_Panel)
        Me.Tab_Control.Controls.Add(Me.Setpoint_6_Panel)
        Me.Tab_Control.Controls.Add(Me.Setpoint_7_Panel)
        Me.Tab_Control.Controls.Add(Me.Setpoint_5_Panel)
        Me.Tab_Control.Controls.Add(Me.Temperature_7_Panel)
        Me.Tab_Control.Controls.Add(Me.Temperature_6_Panel)
        Me.Tab_Control.Controls.Add(Me.Temperature_5_Panel)
        Me.Tab_Control.Controls.Add(Me.Temperature_4_Panel)
        Me.Tab_Control.Controls.Add(Me.Out_16_Button)
        Me.Tab_Control.Controls.Add(Me.Out_15_Button)
        Me.Tab_Control.Controls.Add(Me.Temperature_3_Panel)
        Me.Tab_Control.Controls.Add(Me.Temperature_2_Panel)
        Me.Tab_Control.Controls.Add(Me.Process_7_Group)
        Me.Tab_Control.Controls.Add(Me.Process_6_Group)
        Me.Tab_Control.Controls.Add(Me.Setpoint_1_Panel)
        Me.Tab_Control.Controls.Add(Me.Temperature_1_Panel)
        Me.Tab_Control.Controls.Add(Me.Setpoint_0_Panel)
        Me.Tab_Control.Controls.Add(Me.Temperature_0_Panel)
        Me.Tab_Control.Controls.Add(Me.Out_17_Button)
        Me.Tab_Control.Controls.Add(Me.Out_5_Button)
        Me.Tab_Control.Controls.Add(Me.Out_4_Button)
        Me.Tab_Control.Controls.Add(Me.Out_3_Button)
        Me.Tab_Control.Controls.Add(Me.Out_14_Button)
        Me.Tab_Control.Controls.Add(Me.Out_8_Button)
        Me.Tab_Control.Controls.Add(Me.Out_11_Button)
        Me.Tab_Control.Controls.Add(Me.Out_9_Button)
        Me.Tab_Control.Controls.Add(Me.Out_6_Button)
        Me.Tab_Control.Controls.Add(Me.Out_13_Button)
        Me.Tab_Control.Controls.Add(Me.Out_12_Button)
        Me.Tab_Control.Controls.Add(Me.Out_7_Button)
        Me.Tab_Control.Controls.Add(Me.Out_10_Button)
        Me.Tab_Control.Controls.Add(Me.Device_Name)
        Me.Tab_Control.Controls.Add(Me.Image_1_Button)
        Me.Tab_Control.Controls.Add(Me.Image_2_Button)
        Me.Tab_Control.Controls.Add(Me.Image_3_Button)
        Me.Tab_Control.Controls.Add(Me.Process_0_Group)
        Me.Tab_Control.Controls.Add(Me.Process_1_Group)
        Me.Tab_Control.Controls.Add(Me.Process_2_Group)
        Me.Tab_Control.Controls.Add(Me.Process_3_Group)
        Me.Tab_Control.Location = New System.Drawing.Point(4, 29)
        Me.Tab_Control.Name = "Tab_Control"
        Me.Tab_Control.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Control.Size = New System.Drawing.Size(1876, 702)
        Me.Tab_Control.TabIndex = 0
        Me.Tab_Control.Text = "    FENRATRA Control    "
        '
        'Out_0_Button
        '
        Me.Out_0_Button.AccessibleName = "Out0"
        Me.Out_0_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_0_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Out_0_Button.FlatAppearance.BorderSize = 2
        Me.Out_0_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_0_Button.ForeColor = System.Drawing.Color.Black
        Me.Out_0_Button.Location = New System.Drawing.Point(0, 148)
        Me.Out_0_Button.Name = "Out_0_Button"
        Me.Out_0_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_0_Button.TabIndex = 12
        Me.Out_0_Button.TabStop = False
        Me.Out_0_Button.Tag = "37"
        Me.Out_0_Button.Text = "Out0"
        Me.Out_0_Button.UseVisualStyleBackColor = False
        '
        'Out_1_Button
        '
        Me.Out_1_Button.AccessibleName = "Out1"
        Me.Out_1_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_1_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Out_1_Button.FlatAppearance.BorderSize = 2
        Me.Out_1_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_1_Button.ForeColor = System.Drawing.Color.Black
        Me.Out_1_Button.Location = New System.Drawing.Point(120, 148)
        Me.Out_1_Button.Name = "Out_1_Button"
        Me.Out_1_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_1_Button.TabIndex = 11
        Me.Out_1_Button.TabStop = False
        Me.Out_1_Button.Tag = "38"
        Me.Out_1_Button.Text = "Out1"
        Me.Out_1_Button.UseVisualStyleBackColor = False
        '
        'Out_2_Button
        '
        Me.Out_2_Button.AccessibleName = "Out2"
        Me.Out_2_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_2_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Out_2_Button.FlatAppearance.BorderSize = 2
        Me.Out_2_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_2_Button.ForeColor = System.Drawing.Color.Black
        Me.Out_2_Button.Location = New System.Drawing.Point(241, 148)
        Me.Out_2_Button.Name = "Out_2_Button"
        Me.Out_2_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_2_Button.TabIndex = 10
        Me.Out_2_Button.TabStop = False
        Me.Out_2_Button.Tag = "39"
        Me.Out_2_Button.Text = "Out2"
        Me.Out_2_Button.UseVisualStyleBackColor = False
        '
        'Device_Build
        '
        Me.Device_Build.AccessibleName = "Device_Build"
        Me.Device_Build.BackColor = System.Drawing.Color.Transparent
        Me.Device_Build.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Device_Build.Location = New System.Drawing.Point(239, 6)
        Me.Device_Build.Name = "Device_Build"
        Me.Device_Build.Size = New System.Drawing.Size(120, 36)
        Me.Device_Build.TabIndex = 0
        Me.Device_Build.Text = "Device_Build"
        Me.Device_Build.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Device_Version
        '
        Me.Device_Version.AccessibleName = "Device_Version"
        Me.Device_Version.BackColor = System.Drawing.Color.Transparent
        Me.Device_Version.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Device_Version.Location = New System.Drawing.Point(120, 6)
        Me.Device_Version.Name = "Device_Version"
        Me.Device_Version.Size = New System.Drawing.Size(120, 36)
        Me.Device_Version.TabIndex = 0
        Me.Device_Version.Text = "Device_Version"
        Me.Device_Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Device_Type
        '
        Me.Device_Type.AccessibleName = "Device_Type"
        Me.Device_Type.BackColor = System.Drawing.Color.Transparent
        Me.Device_Type.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Device_Type.Location = New System.Drawing.Point(0, 6)
        Me.Device_Type.Name = "Device_Type"
        Me.Device_Type.Size = New System.Drawing.Size(120, 36)
        Me.Device_Type.TabIndex = 0
        Me.Device_Type.Text = "Device_Type"
        Me.Device_Type.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Din_7_Button
        '
        Me.Din_7_Button.AccessibleName = "Din7"
        Me.Din_7_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Din_7_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Din_7_Button.FlatAppearance.BorderSize = 2
        Me.Din_7_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Din_7_Button.ForeColor = System.Drawing.Color.Black
        Me.Din_7_Button.Location = New System.Drawing.Point(840, 218)
        Me.Din_7_Button.Name = "Din_7_Button"
        Me.Din_7_Button.Size = New System.Drawing.Size(120, 36)
        Me.Din_7_Button.TabIndex = 0
        Me.Din_7_Button.TabStop = False
        Me.Din_7_Button.Tag = "37"
        Me.Din_7_Button.Text = "Din7"
        Me.Din_7_Button.UseVisualStyleBackColor = False
        '
        'Din_6_Button
        '
        Me.Din_6_Button.AccessibleName = "Din6"
        Me.Din_6_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Din_6_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Din_6_Button.FlatAppearance.BorderSize = 2
        Me.Din_6_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Din_6_Button.ForeColor = System.Drawing.Color.Black
        Me.Din_6_Button.Location = New System.Drawing.Point(720, 218)
        Me.Din_6_Button.Name = "Din_6_Button"
        Me.Din_6_Button.Size = New System.Drawing.Size(120, 36)
        Me.Din_6_Button.TabIndex = 0
        Me.Din_6_Button.TabStop = False
        Me.Din_6_Button.Tag = "37"
        Me.Din_6_Button.Text = "Din6"
        Me.Din_6_Button.UseVisualStyleBackColor = False
        '
        'Din_5_Button
        '
        Me.Din_5_Button.AccessibleName = "Din5"
        Me.Din_5_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Din_5_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Din_5_Button.FlatAppearance.BorderSize = 2
        Me.Din_5_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Din_5_Button.ForeColor = System.Drawing.Color.Black
        Me.Din_5_Button.Location = New System.Drawing.Point(600, 218)
        Me.Din_5_Button.Name = "Din_5_Button"
        Me.Din_5_Button.Size = New System.Drawing.Size(120, 36)
        Me.Din_5_Button.TabIndex = 0
        Me.Din_5_Button.TabStop = False
        Me.Din_5_Button.Tag = "37"
        Me.Din_5_Button.Text = "Din5"
        Me.Din_5_Button.UseVisualStyleBackColor = False
        '
        'Din_4_Button
        '
        Me.Din_4_Button.AccessibleName = "Din4"
        Me.Din_4_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Din_4_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Din_4_Button.FlatAppearance.BorderSize = 2
        Me.Din_4_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Din_4_Button.ForeColor = System.Drawing.Color.Black
        Me.Din_4_Button.Location = New System.Drawing.Point(480, 218)
        Me.Din_4_Button.Name = "Din_4_Button"
        Me.Din_4_Button.Size = New System.Drawing.Size(120, 36)
        Me.Din_4_Button.TabIndex = 0
        Me.Din_4_Button.TabStop = False
        Me.Din_4_Button.Tag = "37"
        Me.Din_4_Button.Text = "Din4"
        Me.Din_4_Button.UseVisualStyleBackColor = False
        '
        'Din_3_Button
        '
        Me.Din_3_Button.AccessibleName = "Din3"
        Me.Din_3_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Din_3_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Din_3_Button.FlatAppearance.BorderSize = 2
        Me.Din_3_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Din_3_Button.ForeColor = System.Drawing.Color.Black
        Me.Din_3_Button.Location = New System.Drawing.Point(360, 218)
        Me.Din_3_Button.Name = "Din_3_Button"
        Me.Din_3_Button.Size = New System.Drawing.Size(120, 36)
        Me.Din_3_Button.TabIndex = 0
        Me.Din_3_Button.TabStop = False
        Me.Din_3_Button.Tag = "37"
        Me.Din_3_Button.Text = "Din3"
        Me.Din_3_Button.UseVisualStyleBackColor = False
        '
        'Din_2_Button
        '
        Me.Din_2_Button.AccessibleName = "Din2"
        Me.Din_2_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Din_2_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Din_2_Button.FlatAppearance.BorderSize = 2
        Me.Din_2_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Din_2_Button.ForeColor = System.Drawing.Color.Black
        Me.Din_2_Button.Location = New System.Drawing.Point(240, 218)
        Me.Din_2_Button.Name = "Din_2_Button"
        Me.Din_2_Button.Size = New System.Drawing.Size(120, 36)
        Me.Din_2_Button.TabIndex = 0
        Me.Din_2_Button.TabStop = False
        Me.Din_2_Button.Tag = "37"
        Me.Din_2_Button.Text = "Din2"
        Me.Din_2_Button.UseVisualStyleBackColor = False
        '
        'Din_1_Button
        '
        Me.Din_1_Button.AccessibleName = "Din"
        Me.Din_1_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Din_1_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Din_1_Button.FlatAppearance.BorderSize = 2
        Me.Din_1_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Din_1_Button.ForeColor = System.Drawing.Color.Black
        Me.Din_1_Button.Location = New System.Drawing.Point(120, 218)
        Me.Din_1_Button.Name = "Din_1_Button"
        Me.Din_1_Button.Size = New System.Drawing.Size(120, 36)
        Me.Din_1_Button.TabIndex = 0
        Me.Din_1_Button.TabStop = False
        Me.Din_1_Button.Tag = "37"
        Me.Din_1_Button.Text = "Din1"
        Me.Din_1_Button.UseVisualStyleBackColor = False
        '
        'Din_0_Button
        '
        Me.Din_0_Button.AccessibleName = "Din0"
        Me.Din_0_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Din_0_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Din_0_Button.FlatAppearance.BorderSize = 2
        Me.Din_0_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Din_0_Button.ForeColor = System.Drawing.Color.Black
        Me.Din_0_Button.Location = New System.Drawing.Point(0, 218)
        Me.Din_0_Button.Name = "Din_0_Button"
        Me.Din_0_Button.Size = New System.Drawing.Size(120, 36)
        Me.Din_0_Button.TabIndex = 0
        Me.Din_0_Button.TabStop = False
        Me.Din_0_Button.Tag = "37"
        Me.Din_0_Button.Text = "Din0"
        Me.Din_0_Button.UseVisualStyleBackColor = False
        '
        'Alarm_Button
        '
        Me.Alarm_Button.AccessibleName = "Alarm"
        Me.Alarm_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Alarm_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Alarm_Button.FlatAppearance.BorderSize = 2
        Me.Alarm_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alarm_Button.ForeColor = System.Drawing.Color.Black
        Me.Alarm_Button.Location = New System.Drawing.Point(960, 218)
        Me.Alarm_Button.Name = "Alarm_Button"
        Me.Alarm_Button.Size = New System.Drawing.Size(120, 36)
        Me.Alarm_Button.TabIndex = 0
        Me.Alarm_Button.TabStop = False
        Me.Alarm_Button.Tag = "104"
        Me.Alarm_Button.Text = "Alarm Reset"
        Me.Alarm_Button.UseVisualStyleBackColor = False
        '
        'Setpoint_4_Panel
        '
        Me.Setpoint_4_Panel.AccessibleName = "SetP4"
        Me.Setpoint_4_Panel.BackColor = System.Drawing.Color.LightGreen
        Me.Setpoint_4_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Setpoint_4_Panel.Controls.Add(Me.Setpoint_4_Label)
        Me.Setpoint_4_Panel.Controls.Add(Me.Setpoint_4_Value)
        Me.Setpoint_4_Panel.Location = New System.Drawing.Point(480, 97)
        Me.Setpoint_4_Panel.Name = "Setpoint_4_Panel"
        Me.Setpoint_4_Panel.Size = New System.Drawing.Size(120, 50)
        Me.Setpoint_4_Panel.TabIndex = 0
        '
        'Setpoint_4_Label
        '
        Me.Setpoint_4_Label.BackColor = System.Drawing.Color.Transparent
        Me.Setpoint_4_Label.Location = New System.Drawing.Point(5, 0)
        Me.Setpoint_4_Label.Name = "Setpoint_4_Label"
        Me.Setpoint_4_Label.Size = New System.Drawing.Size(110, 20)
        Me.Setpoint_4_Label.TabIndex = 0
        Me.Setpoint_4_Label.Text = "Setpoint"
        Me.Setpoint_4_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Setpoint_4_Value
        '
        Me.Setpoint_4_Value.AccessibleName = "SetP4"
        Me.Setpoint_4_Value.BackColor = System.Drawing.Color.Transparent
        Me.Setpoint_4_Value.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Setpoint_4_Value.Location = New System.Drawing.Point(5, 15)
        Me.Setpoint_4_Value.Name = "Setpoint_4_Value"
        Me.Setpoint_4_Value.Size = New System.Drawing.Size(110, 30)
        Me.Setpoint_4_Value.TabIndex = 0
        Me.Setpoint_4_Value.Text = "SETP4"
        Me.Setpoint_4_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Setpoint_3_Panel
        '
        Me.Setpoint_3_Panel.AccessibleName = "SetP3"
        Me.Setpoint_3_Panel.BackColor = System.Drawing.Color.LightGreen
        Me.Setpoint_3_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Setpoint_3_Panel.Controls.Add(Me.Setpoint_3_Label)
        Me.Setpoint_3_Panel.Controls.Add(Me.Setpoint_3_Value)
        Me.Setpoint_3_Panel.Location = New System.Drawing.Point(360, 97)
        Me.Setpoint_3_Panel.Name = "Setpoint_3_Panel"
        Me.Setpoint_3_Panel.Size = New System.Drawing.Size(120, 50)
        Me.Setpoint_3_Panel.TabIndex = 0
        '
        'Setpoint_3_Label
        '
        Me.Setpoint_3_Label.BackColor = System.Drawing.Color.Transparent
        Me.Setpoint_3_Label.Location = New System.Drawing.Point(5, 0)
        Me.Setpoint_3_Label.Name = "Setpoint_3_Label"
        Me.Setpoint_3_Label.Size = New System.Drawing.Size(110, 20)
        Me.Setpoint_3_Label.TabIndex = 0
        Me.Setpoint_3_Label.Text = "Setpoint"
        Me.Setpoint_3_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Setpoint_3_Value
        '
        Me.Setpoint_3_Value.AccessibleName = "SetP3"
        Me.Setpoint_3_Value.BackColor = System.Drawing.Color.Transparent
        Me.Setpoint_3_Value.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Setpoint_3_Value.Location = New System.Drawing.Point(5, 15)
        Me.Setpoint_3_Value.Name = "Setpoint_3_Value"
        Me.Setpoint_3_Value.Size = New System.Drawing.Size(110, 30)
        Me.Setpoint_3_Value.TabIndex = 0
        Me.Setpoint_3_Value.Text = "SETP3"
        Me.Setpoint_3_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Setpoint_2_Panel
        '
        Me.Setpoint_2_Panel.AccessibleName = "SetP2"
        Me.Setpoint_2_Panel.BackColor = System.Drawing.Color.LightGreen
        Me.Setpoint_2_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Setpoint_2_Panel.Controls.Add(Me.Setpoint_2_Label)
        Me.Setpoint_2_Panel.Controls.Add(Me.Setpoint_2_Value)
        Me.Setpoint_2_Panel.Location = New System.Drawing.Point(240, 97)
        Me.Setpoint_2_Panel.Name = "Setpoint_2_Panel"
        Me.Setpoint_2_Panel.Size = New System.Drawing.Size(120, 50)
        Me.Setpoint_2_Panel.TabIndex = 0
        '
        'Setpoint_2_Label
        '
        Me.Setpoint_2_Label.BackColor = System.Drawing.Color.Transparent
        Me.Setpoint_2_Label.Location = New System.Drawing.Point(5, 0)
        Me.Setpoint_2_Label.Name = "Setpoint_2_Label"
        Me.Setpoint_2_Label.Size = New System.Drawing.Size(110, 20)
        Me.Setpoint_2_Label.TabIndex = 0
        Me.Setpoint_2_Label.Text = "Setpoint"
        Me.Setpoint_2_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Setpoint_2_Value
        '
        Me.Setpoint_2_Value.AccessibleName = "SetP2"
        Me.Setpoint_2_Value.BackColor = System.Drawing.Color.Transparent
        Me.Setpoint_2_Value.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Setpoint_2_Value.Location = New System.Drawing.Point(5, 15)
        Me.Setpoint_2_Value.Name = "Setpoint_2_Value"
        Me.Setpoint_2_Value.Size = New System.Drawing.Size(110, 30)
        Me.Setpoint_2_Value.TabIndex = 0
        Me.Setpoint_2_Value.Text = "SETP2"
        Me.Setpoint_2_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Setpoint_6_Panel
        '
        Me.Setpoint_6_Panel.AccessibleName = "SetP6"
        Me.Setpoint_6_Panel.BackColor = System.Drawing.Color.LightGreen
        Me.Setpoint_6_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Setpoint_6_Panel.Controls.Add(Me.Setpoint_6_Label)
        Me.Setpoint_6_Panel.Controls.Add(Me.Setpoint_6_Value)
        Me.Setpoint_6_Panel.Location = New System.Drawing.Point(720, 97)
        Me.Setpoint_6_Panel.Name = "Setpoint_6_Panel"
        Me.Setpoint_6_Panel.Size = New System.Drawing.Size(120, 50)
        Me.Setpoint_6_Panel.TabIndex = 0
        '
        'Setpoint_6_Label
        '
        Me.Setpoint_6_Label.BackColor = System.Drawing.Color.Transparent
        Me.Setpoint_6_Label.Location = New System.Drawing.Point(5, 0)
        Me.Setpoint_6_Label.Name = "Setpoint_6_Label"
        Me.Setpoint_6_Label.Size = New System.Drawing.Size(110, 20)
        Me.Setpoint_6_Label.TabIndex = 0
        Me.Setpoint_6_Label.Text = "Setpoint"
        Me.Setpoint_6_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Setpoint_6_Value
        '
        Me.Setpoint_6_Value.AccessibleName = "SetP6"
        Me.Setpoint_6_Value.BackColor = System.Drawing.Color.Transparent
        Me.Setpoint_6_Value.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Setpoint_6_Value.Location = New System.Drawing.Point(5, 15)
        Me.Setpoint_6_Value.Name = "Setpoint_6_Value"
        Me.Setpoint_6_Value.Size = New System.Drawing.Size(110, 30)
        Me.Setpoint_6_Value.TabIndex = 0
        Me.Setpoint_6_Value.Text = "SETP6"
        Me.Setpoint_6_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Setpoint_7_Panel
        '
        Me.Setpoint_7_Panel.AccessibleName = "SetP7"
        Me.Setpoint_7_Panel.BackColor = System.Drawing.Color.LightGreen
        Me.Setpoint_7_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Setpoint_7_Panel.Controls.Add(Me.Setpoint_7_Label)
        Me.Setpoint_7_Panel.Controls.Add(Me.Setpoint_7_Value)
        Me.Setpoint_7_Panel.Location = New System.Drawing.Point(840, 97)
        Me.Setpoint_7_Panel.Name = "Setpoint_7_Panel"
        Me.Setpoint_7_Panel.Size = New System.Drawing.Size(120, 50)
        Me.Setpoint_7_Panel.TabIndex = 0
        '
        'Setpoint_7_Label
        '
        Me.Setpoint_7_Label.BackColor = System.Drawing.Color.Transparent
        Me.Setpoint_7_Label.Location = New System.Drawing.Point(5, 0)
        Me.Setpoint_7_Label.Name = "Setpoint_7_Label"
        Me.Setpoint_7_Label.Size = New System.Drawing.Size(110, 20)
        Me.Setpoint_7_Label.TabIndex = 0
        Me.Setpoint_7_Label.Text = "Setpoint"
        Me.Setpoint_7_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Setpoint_7_Value
        '
        Me.Setpoint_7_Value.AccessibleName = "SetP7"
        Me.Setpoint_7_Value.BackColor = System.Drawing.Color.Transparent
        Me.Setpoint_7_Value.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Setpoint_7_Value.Location = New System.Drawing.Point(5, 15)
        Me.Setpoint_7_Value.Name = "Setpoint_7_Value"
        Me.Setpoint_7_Value.Size = New System.Drawing.Size(110, 30)
        Me.Setpoint_7_Value.TabIndex = 0
        Me.Setpoint_7_Value.Text = "SETP7"
        Me.Setpoint_7_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Setpoint_5_Panel
        '
        Me.Setpoint_5_Panel.AccessibleName = "SetP5"
        Me.Setpoint_5_Panel.BackColor = System.Drawing.Color.LightGreen
        Me.Setpoint_5_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Setpoint_5_Panel.Controls.Add(Me.Setpoint_5_Label)
        Me.Setpoint_5_Panel.Controls.Add(Me.Setpoint_5_Value)
        Me.Setpoint_5_Panel.Location = New System.Drawing.Point(600, 97)
        Me.Setpoint_5_Panel.Name = "Setpoint_5_Panel"
        Me.Setpoint_5_Panel.Size = New System.Drawing.Size(120, 50)
        Me.Setpoint_5_Panel.TabIndex = 0
        '
        'Setpoint_5_Label
        '
        Me.Setpoint_5_Label.BackColor = System.Drawing.Color.Transparent
        Me.Setpoint_5_Label.Location = New System.Drawing.Point(5, 0)
        Me.Setpoint_5_Label.Name = "Setpoint_5_Label"
        Me.Setpoint_5_Label.Size = New System.Drawing.Size(110, 20)
        Me.Setpoint_5_Label.TabIndex = 0
        Me.Setpoint_5_Label.Text = "Setpoint"
        Me.Setpoint_5_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Setpoint_5_Value
        '
        Me.Setpoint_5_Value.AccessibleName = "SetP5"
        Me.Setpoint_5_Value.BackColor = System.Drawing.Color.Transparent
        Me.Setpoint_5_Value.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Setpoint_5_Value.Location = New System.Drawing.Point(5, 15)
        Me.Setpoint_5_Value.Name = "Setpoint_5_Value"
        Me.Setpoint_5_Value.Size = New System.Drawing.Size(110, 30)
        Me.Setpoint_5_Value.TabIndex = 0
        Me.Setpoint_5_Value.Text = "SETP5"
        Me.Setpoint_5_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Temperature_7_Panel
        '
        Me.Temperature_7_Panel.AccessibleName = "Temp7"
        Me.Temperature_7_Panel.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_7_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Temperature_7_Panel.Controls.Add(Me.Temperature_7_Label)
        Me.Temperature_7_Panel.Controls.Add(Me.Temperature_7_Value)
        Me.Temperature_7_Panel.Location = New System.Drawing.Point(840, 47)
        Me.Temperature_7_Panel.Name = "Temperature_7_Panel"
        Me.Temperature_7_Panel.Size = New System.Drawing.Size(120, 50)
        Me.Temperature_7_Panel.TabIndex = 0
        '
        'Temperature_7_Label
        '
        Me.Temperature_7_Label.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_7_Label.Location = New System.Drawing.Point(5, 0)
        Me.Temperature_7_Label.Name = "Temperature_7_Label"
        Me.Temperature_7_Label.Size = New System.Drawing.Size(110, 20)
        Me.Temperature_7_Label.TabIndex = 0
        Me.Temperature_7_Label.Text = "Temperature"
        Me.Temperature_7_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Temperature_7_Value
        '
        Me.Temperature_7_Value.AccessibleName = "Temp7"
        Me.Temperature_7_Value.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Temperature_7_Value.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_7_Value.Font = New System.Drawing.Font("Segoe UI", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature_7_Value.Location = New System.Drawing.Point(5, 15)
        Me.Temperature_7_Value.Margin = New System.Windows.Forms.Padding(0)
        Me.Temperature_7_Value.Name = "Temperature_7_Value"
        Me.Temperature_7_Value.Size = New System.Drawing.Size(110, 30)
        Me.Temperature_7_Value.TabIndex = 0
        Me.Temperature_7_Value.Text = "TEMP7"
        Me.Temperature_7_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Temperature_6_Panel
        '
        Me.Temperature_6_Panel.AccessibleName = "Temp6"
        Me.Temperature_6_Panel.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_6_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Temperature_6_Panel.Controls.Add(Me.Temperature_6_Label)
        Me.Temperature_6_Panel.Controls.Add(Me.Temperature_6_Value)
        Me.Temperature_6_Panel.Location = New System.Drawing.Point(720, 47)
        Me.Temperature_6_Panel.Name = "Temperature_6_Panel"
        Me.Temperature_6_Panel.Size = New System.Drawing.Size(120, 50)
        Me.Temperature_6_Panel.TabIndex = 0
        '
        'Temperature_6_Label
        '
        Me.Temperature_6_Label.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_6_Label.Location = New System.Drawing.Point(5, 0)
        Me.Temperature_6_Label.Name = "Temperature_6_Label"
        Me.Temperature_6_Label.Size = New System.Drawing.Size(110, 20)
        Me.Temperature_6_Label.TabIndex = 0
        Me.Temperature_6_Label.Text = "Temperature"
        Me.Temperature_6_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Temperature_6_Value
        '
        Me.Temperature_6_Value.AccessibleName = "Temp6"
        Me.Temperature_6_Value.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Temperature_6_Value.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_6_Value.Font = New System.Drawing.Font("Segoe UI", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature_6_Value.Location = New System.Drawing.Point(5, 15)
        Me.Temperature_6_Value.Margin = New System.Windows.Forms.Padding(0)
        Me.Temperature_6_Value.Name = "Temperature_6_Value"
        Me.Temperature_6_Value.Size = New System.Drawing.Size(110, 30)
        Me.Temperature_6_Value.TabIndex = 0
        Me.Temperature_6_Value.Text = "TEMP6"
        Me.Temperature_6_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Temperature_5_Panel
        '
        Me.Temperature_5_Panel.AccessibleName = "Temp5"
        Me.Temperature_5_Panel.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_5_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Temperature_5_Panel.Controls.Add(Me.Temperature_5_Label)
        Me.Temperature_5_Panel.Controls.Add(Me.Temperature_5_Value)
        Me.Temperature_5_Panel.Location = New System.Drawing.Point(600, 47)
        Me.Temperature_5_Panel.Name = "Temperature_5_Panel"
        Me.Temperature_5_Panel.Size = New System.Drawing.Size(120, 50)
        Me.Temperature_5_Panel.TabIndex = 0
        '
        'Temperature_5_Label
        '
        Me.Temperature_5_Label.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_5_Label.Location = New System.Drawing.Point(5, 0)
        Me.Temperature_5_Label.Name = "Temperature_5_Label"
        Me.Temperature_5_Label.Size = New System.Drawing.Size(110, 20)
        Me.Temperature_5_Label.TabIndex = 0
        Me.Temperature_5_Label.Text = "Temperature"
        Me.Temperature_5_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Temperature_5_Value
        '
        Me.Temperature_5_Value.AccessibleName = "Temp5"
        Me.Temperature_5_Value.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Temperature_5_Value.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_5_Value.Font = New System.Drawing.Font("Segoe UI", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature_5_Value.Location = New System.Drawing.Point(5, 15)
        Me.Temperature_5_Value.Margin = New System.Windows.Forms.Padding(0)
        Me.Temperature_5_Value.Name = "Temperature_5_Value"
        Me.Temperature_5_Value.Size = New System.Drawing.Size(110, 30)
        Me.Temperature_5_Value.TabIndex = 0
        Me.Temperature_5_Value.Text = "TEMP5"
        Me.Temperature_5_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Temperature_4_Panel
        '
        Me.Temperature_4_Panel.AccessibleName = "Temp4"
        Me.Temperature_4_Panel.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_4_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Temperature_4_Panel.Controls.Add(Me.Temperature_4_Label)
        Me.Temperature_4_Panel.Controls.Add(Me.Temperature_4_Value)
        Me.Temperature_4_Panel.Location = New System.Drawing.Point(480, 47)
        Me.Temperature_4_Panel.Name = "Temperature_4_Panel"
        Me.Temperature_4_Panel.Size = New System.Drawing.Size(120, 50)
        Me.Temperature_4_Panel.TabIndex = 0
        '
        'Temperature_4_Label
        '
        Me.Temperature_4_Label.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_4_Label.Location = New System.Drawing.Point(5, 0)
        Me.Temperature_4_Label.Name = "Temperature_4_Label"
        Me.Temperature_4_Label.Size = New System.Drawing.Size(110, 20)
        Me.Temperature_4_Label.TabIndex = 0
        Me.Temperature_4_Label.Text = "Temperature"
        Me.Temperature_4_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Temperature_4_Value
        '
        Me.Temperature_4_Value.AccessibleName = "Temp4"
        Me.Temperature_4_Value.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Temperature_4_Value.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_4_Value.Font = New System.Drawing.Font("Segoe UI", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature_4_Value.Location = New System.Drawing.Point(5, 15)
        Me.Temperature_4_Value.Margin = New System.Windows.Forms.Padding(0)
        Me.Temperature_4_Value.Name = "Temperature_4_Value"
        Me.Temperature_4_Value.Size = New System.Drawing.Size(110, 30)
        Me.Temperature_4_Value.TabIndex = 0
        Me.Temperature_4_Value.Text = "TEMP4"
        Me.Temperature_4_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Out_16_Button
        '
        Me.Out_16_Button.AccessibleName = "Out16"
        Me.Out_16_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_16_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_16_Button.Location = New System.Drawing.Point(840, 183)
        Me.Out_16_Button.Name = "Out_16_Button"
        Me.Out_16_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_16_Button.TabIndex = 0
        Me.Out_16_Button.TabStop = False
        Me.Out_16_Button.Tag = "103"
        Me.Out_16_Button.Text = "Out16"
        Me.Out_16_Button.UseVisualStyleBackColor = False
        '
        'Out_15_Button
        '
        Me.Out_15_Button.AccessibleName = "Out15"
        Me.Out_15_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_15_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_15_Button.Location = New System.Drawing.Point(720, 183)
        Me.Out_15_Button.Name = "Out_15_Button"
        Me.Out_15_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_15_Button.TabIndex = 0
        Me.Out_15_Button.TabStop = False
        Me.Out_15_Button.Tag = "102"
        Me.Out_15_Button.Text = "Out15"
        Me.Out_15_Button.UseVisualStyleBackColor = False
        '
        'Temperature_3_Panel
        '
        Me.Temperature_3_Panel.AccessibleName = "Temp3"
        Me.Temperature_3_Panel.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_3_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Temperature_3_Panel.Controls.Add(Me.Temperature_3_Label)
        Me.Temperature_3_Panel.Controls.Add(Me.Temperature_3_Value)
        Me.Temperature_3_Panel.Location = New System.Drawing.Point(360, 47)
        Me.Temperature_3_Panel.Name = "Temperature_3_Panel"
        Me.Temperature_3_Panel.Size = New System.Drawing.Size(120, 50)
        Me.Temperature_3_Panel.TabIndex = 0
        '
        'Temperature_3_Label
        '
        Me.Temperature_3_Label.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_3_Label.Location = New System.Drawing.Point(5, 0)
        Me.Temperature_3_Label.Name = "Temperature_3_Label"
        Me.Temperature_3_Label.Size = New System.Drawing.Size(110, 20)
        Me.Temperature_3_Label.TabIndex = 0
        Me.Temperature_3_Label.Text = "Temperature"
        Me.Temperature_3_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter

    End Sub

End Class
