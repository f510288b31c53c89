Partial Class GarvoNex
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Temperature_3_Value
        '
        Me.Temperature_3_Value.AccessibleName = "Temp3"
        Me.Temperature_3_Value.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Temperature_3_Value.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_3_Value.Font = New System.Drawing.Font("Segoe UI", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature_3_Value.Location = New System.Drawing.Point(5, 15)
        Me.Temperature_3_Value.Margin = New System.Windows.Forms.Padding(0)
        Me.Temperature_3_Value.Name = "Temperature_3_Value"
        Me.Temperature_3_Value.Size = New System.Drawing.Size(110, 30)
        Me.Temperature_3_Value.TabIndex = 0
        Me.Temperature_3_Value.Text = "TEMP3"
        Me.Temperature_3_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Temperature_2_Panel
        '
        Me.Temperature_2_Panel.AccessibleName = "Temp2"
        Me.Temperature_2_Panel.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_2_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Temperature_2_Panel.Controls.Add(Me.Temperature_2_Label)
        Me.Temperature_2_Panel.Controls.Add(Me.Temperature_2_Value)
        Me.Temperature_2_Panel.Location = New System.Drawing.Point(240, 47)
        Me.Temperature_2_Panel.Name = "Temperature_2_Panel"
        Me.Temperature_2_Panel.Size = New System.Drawing.Size(120, 50)
        Me.Temperature_2_Panel.TabIndex = 0
        '
        'Temperature_2_Label
        '
        Me.Temperature_2_Label.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_2_Label.Location = New System.Drawing.Point(5, 0)
        Me.Temperature_2_Label.Name = "Temperature_2_Label"
        Me.Temperature_2_Label.Size = New System.Drawing.Size(110, 20)
        Me.Temperature_2_Label.TabIndex = 0
        Me.Temperature_2_Label.Text = "Temperature"
        Me.Temperature_2_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Temperature_2_Value
        '
        Me.Temperature_2_Value.AccessibleName = "Temp2"
        Me.Temperature_2_Value.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Temperature_2_Value.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_2_Value.Font = New System.Drawing.Font("Segoe UI", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature_2_Value.Location = New System.Drawing.Point(5, 15)
        Me.Temperature_2_Value.Margin = New System.Windows.Forms.Padding(0)
        Me.Temperature_2_Value.Name = "Temperature_2_Value"
        Me.Temperature_2_Value.Size = New System.Drawing.Size(110, 30)
        Me.Temperature_2_Value.TabIndex = 0
        Me.Temperature_2_Value.Text = "TEMP2"
        Me.Temperature_2_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Process_7_Group
        '
        Me.Process_7_Group.AccessibleName = "Process_7_Group"
        Me.Process_7_Group.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Process_7_Group.Controls.Add(Me.Process_7_Timer_0_Label)
        Me.Process_7_Group.Controls.Add(Me.Process_7_Timer_0_Value)
        Me.Process_7_Group.Controls.Add(Me.Process_7_Timer_1_Value)
        Me.Process_7_Group.Controls.Add(Me.Process_7_Timer_1_Label)
        Me.Process_7_Group.Controls.Add(Me.Process_7_Timer_2_Value)
        Me.Process_7_Group.Controls.Add(Me.Process_7_Timer_2_Label)
        Me.Process_7_Group.Controls.Add(Me.Process_7_Timer_3_Value)
        Me.Process_7_Group.Controls.Add(Me.Process_7_Timer_3_Label)
        Me.Process_7_Group.Controls.Add(Me.Process_7_Pause)
        Me.Process_7_Group.Controls.Add(Me.Process_7_State_7)
        Me.Process_7_Group.Controls.Add(Me.Process_7_State_2)
        Me.Process_7_Group.Controls.Add(Me.Process_7_State_3)
        Me.Process_7_Group.Controls.Add(Me.Process_7_State_4)
        Me.Process_7_Group.Controls.Add(Me.Process_7_State_5)
        Me.Process_7_Group.Controls.Add(Me.Process_7_State_6)
        Me.Process_7_Group.Controls.Add(Me.Process_7_State_0)
        Me.Process_7_Group.Controls.Add(Me.Process_7_State_1)
        Me.Process_7_Group.Controls.Add(Me.Process_7_Run)
        Me.Process_7_Group.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_Group.Location = New System.Drawing.Point(1640, 255)
        Me.Process_7_Group.Name = "Process_7_Group"
        Me.Process_7_Group.Size = New System.Drawing.Size(230, 445)
        Me.Process_7_Group.TabIndex = 0
        Me.Process_7_Group.TabStop = False
        Me.Process_7_Group.Text = "  Process 7  "
        '
        'Process_7_Timer_0_Label
        '
        Me.Process_7_Timer_0_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_7_Timer_0_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_Timer_0_Label.Location = New System.Drawing.Point(7, 322)
        Me.Process_7_Timer_0_Label.Name = "Process_7_Timer_0_Label"
        Me.Process_7_Timer_0_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_7_Timer_0_Label.TabIndex = 0
        Me.Process_7_Timer_0_Label.Tag = "169"
        Me.Process_7_Timer_0_Label.Text = "  "
        Me.Process_7_Timer_0_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_7_Timer_0_Value
        '
        Me.Process_7_Timer_0_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_7_Timer_0_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_Timer_0_Value.Location = New System.Drawing.Point(152, 322)
        Me.Process_7_Timer_0_Value.Name = "Process_7_Timer_0_Value"
        Me.Process_7_Timer_0_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_7_Timer_0_Value.TabIndex = 0
        Me.Process_7_Timer_0_Value.Text = "00:00:00"
        Me.Process_7_Timer_0_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_7_Timer_1_Value
        '
        Me.Process_7_Timer_1_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_7_Timer_1_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_Timer_1_Value.Location = New System.Drawing.Point(152, 351)
        Me.Process_7_Timer_1_Value.Name = "Process_7_Timer_1_Value"
        Me.Process_7_Timer_1_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_7_Timer_1_Value.TabIndex = 0
        Me.Process_7_Timer_1_Value.Text = "00:00:00"
        Me.Process_7_Timer_1_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_7_Timer_1_Label
        '
        Me.Process_7_Timer_1_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_7_Timer_1_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_Timer_1_Label.Location = New System.Drawing.Point(7, 351)
        Me.Process_7_Timer_1_Label.Name = "Process_7_Timer_1_Label"
        Me.Process_7_Timer_1_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_7_Timer_1_Label.TabIndex = 0
        Me.Process_7_Timer_1_Label.Tag = "170"
        Me.Process_7_Timer_1_Label.Text = "  "
        Me.Process_7_Timer_1_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_7_Timer_2_Value
        '
        Me.Process_7_Timer_2_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_7_Timer_2_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_Timer_2_Value.Location = New System.Drawing.Point(152, 380)
        Me.Process_7_Timer_2_Value.Name = "Process_7_Timer_2_Value"
        Me.Process_7_Timer_2_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_7_Timer_2_Value.TabIndex = 0
        Me.Process_7_Timer_2_Value.Text = "00:00:00"
        Me.Process_7_Timer_2_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_7_Timer_2_Label
        '
        Me.Process_7_Timer_2_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_7_Timer_2_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_Timer_2_Label.Location = New System.Drawing.Point(7, 380)
        Me.Process_7_Timer_2_Label.Name = "Process_7_Timer_2_Label"
        Me.Process_7_Timer_2_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_7_Timer_2_Label.TabIndex = 0
        Me.Process_7_Timer_2_Label.Tag = "171"
        Me.Process_7_Timer_2_Label.Text = "  "
        Me.Process_7_Timer_2_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_7_Timer_3_Value
        '
        Me.Process_7_Timer_3_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_7_Timer_3_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_Timer_3_Value.Location = New System.Drawing.Point(152, 409)
        Me.Process_7_Timer_3_Value.Name = "Process_7_Timer_3_Value"
        Me.Process_7_Timer_3_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_7_Timer_3_Value.TabIndex = 0
        Me.Process_7_Timer_3_Value.Text = "00:00:00"
        Me.Process_7_Timer_3_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_7_Timer_3_Label
        '
        Me.Process_7_Timer_3_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_7_Timer_3_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_Timer_3_Label.Location = New System.Drawing.Point(7, 409)
        Me.Process_7_Timer_3_Label.Name = "Process_7_Timer_3_Label"
        Me.Process_7_Timer_3_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_7_Timer_3_Label.TabIndex = 0
        Me.Process_7_Timer_3_Label.Tag = "172"
        Me.Process_7_Timer_3_Label.Text = "  "
        Me.Process_7_Timer_3_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_7_Pause
        '
        Me.Process_7_Pause.AccessibleName = "Process_7_Pause,{""paused"": false}"
        Me.Process_7_Pause.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Process_7_Pause.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_Pause.Location = New System.Drawing.Point(165, 14)
        Me.Process_7_Pause.Name = "Process_7_Pause"
        Me.Process_7_Pause.Size = New System.Drawing.Size(60, 34)
        Me.Process_7_Pause.TabIndex = 0
        Me.Process_7_Pause.TabStop = False
        Me.Process_7_Pause.Tag = "0"
        Me.Process_7_Pause.Text = "Pause"
        Me.Process_7_Pause.UseVisualStyleBackColor = False
        '
        'Process_7_State_7
        '
        Me.Process_7_State_7.AccessibleName = "Process_7_State_7"
        Me.Process_7_State_7.BackColor = System.Drawing.SystemColors.Control
        Me.Process_7_State_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_State_7.Location = New System.Drawing.Point(5, 286)
        Me.Process_7_State_7.Name = "Process_7_State_7"
        Me.Process_7_State_7.Size = New System.Drawing.Size(220, 34)
        Me.Process_7_State_7.TabIndex = 0
        Me.Process_7_State_7.TabStop = False
        Me.Process_7_State_7.Tag = "0"
        Me.Process_7_State_7.Text = "  S7: "
        Me.Process_7_State_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_7_State_7.UseVisualStyleBackColor = False
        '
        'Process_7_State_2
        '
        Me.Process_7_State_2.AccessibleName = "Process_7_State_2"
        Me.Process_7_State_2.BackColor = System.Drawing.SystemColors.Control
        Me.Process_7_State_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_State_2.Location = New System.Drawing.Point(5, 116)
        Me.Process_7_State_2.Name = "Process_7_State_2"
        Me.Process_7_State_2.Size = New System.Drawing.Size(220, 34)
        Me.Process_7_State_2.TabIndex = 0
        Me.Process_7_State_2.TabStop = False
        Me.Process_7_State_2.Tag = "0"
        Me.Process_7_State_2.Text = "  S2:    "
        Me.Process_7_State_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_7_State_2.UseVisualStyleBackColor = False
        '
        'Process_7_State_3
        '
        Me.Process_7_State_3.AccessibleName = "Process_7_State_3"
        Me.Process_7_State_3.BackColor = System.Drawing.SystemColors.Control
        Me.Process_7_State_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_State_3.Location = New System.Drawing.Point(5, 150)
        Me.Process_7_State_3.Name = "Process_7_State_3"
        Me.Process_7_State_3.Size = New System.Drawing.Size(220, 34)
        Me.Process_7_State_3.TabIndex = 0
        Me.Process_7_State_3.TabStop = False
        Me.Process_7_State_3.Tag = "0"
        Me.Process_7_State_3.Text = "  S3:    "
        Me.Process_7_State_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_7_State_3.UseVisualStyleBackColor = False
        '
        'Process_7_State_4
        '
        Me.Process_7_State_4.AccessibleName = "Process_7_State_4"
        Me.Process_7_State_4.BackColor = System.Drawing.SystemColors.Control
        Me.Process_7_State_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_State_4.Location = New System.Drawing.Point(5, 184)
        Me.Process_7_State_4.Name = "Process_7_State_4"
        Me.Process_7_State_4.Size = New System.Drawing.Size(220, 34)
        Me.Process_7_State_4.TabIndex = 0
        Me.Process_7_State_4.TabStop = False
        Me.Process_7_State_4.Tag = "0"
        Me.Process_7_State_4.Text = "  S4:    "
        Me.Process_7_State_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_7_State_4.UseVisualStyleBackColor = False
        '
        'Process_7_State_5
        '
        Me.Process_7_State_5.AccessibleName = "Process_7_State_5"
        Me.Process_7_State_5.BackColor = System.Drawing.SystemColors.Control
        Me.Process_7_State_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_State_5.Location = New System.Drawing.Point(5, 218)
        Me.Process_7_State_5.Name = "Process_7_State_5"
        Me.Process_7_State_5.Size = New System.Drawing.Size(220, 34)
        Me.Process_7_State_5.TabIndex = 0
        Me.Process_7_State_5.TabStop = False
        Me.Process_7_State_5.Tag = "0"
        Me.Process_7_State_5.Text = "  S5:    "
        Me.Process_7_State_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_7_State_5.UseVisualStyleBackColor = False
        '
        'Process_7_State_6
        '
        Me.Process_7_State_6.AccessibleName = "Process_7_State_6"
        Me.Process_7_State_6.BackColor = System.Drawing.SystemColors.Control
        Me.Process_7_State_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_State_6.Location = New System.Drawing.Point(5, 252)
        Me.Process_7_State_6.Name = "Process_7_State_6"
        Me.Process_7_State_6.Size = New System.Drawing.Size(220, 34)
        Me.Process_7_State_6.TabIndex = 0
        Me.Process_7_State_6.TabStop = False
        Me.Process_7_State_6.Tag = "0"
        Me.Process_7_State_6.Text = "  S6: "
        Me.Process_7_State_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_7_State_6.UseVisualStyleBackColor = False
        '
        'Process_7_State_0
        '
        Me.Process_7_State_0.AccessibleName = "Process_7_State_0"
        Me.Process_7_State_0.BackColor = System.Drawing.SystemColors.Control
        Me.Process_7_State_0.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_State_0.Location = New System.Drawing.Point(5, 48)
        Me.Process_7_State_0.Name = "Process_7_State_0"
        Me.Process_7_State_0.Size = New System.Drawing.Size(220, 34)
        Me.Process_7_State_0.TabIndex = 0
        Me.Process_7_State_0.TabStop = False
        Me.Process_7_State_0.Tag = "0"
        Me.Process_7_State_0.Text = "  S0:    "
        Me.Process_7_State_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_7_State_0.UseVisualStyleBackColor = False
        '
        'Process_7_State_1
        '
        Me.Process_7_State_1.AccessibleName = "Process_7_State_1"
        Me.Process_7_State_1.BackColor = System.Drawing.SystemColors.Control
        Me.Process_7_State_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_State_1.Location = New System.Drawing.Point(5, 82)
        Me.Process_7_State_1.Name = "Process_7_State_1"
        Me.Process_7_State_1.Size = New System.Drawing.Size(220, 34)
        Me.Process_7_State_1.TabIndex = 0
        Me.Process_7_State_1.TabStop = False
        Me.Process_7_State_1.Tag = "0"
        Me.Process_7_State_1.Text = "  S1:    "
        Me.Process_7_State_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_7_State_1.UseVisualStyleBackColor = False
        '
        'Process_7_Run
        '
        Me.Process_7_Run.AccessibleName = "Process_7_Run,{""running"": false}"
        Me.Process_7_Run.BackColor = System.Drawing.Color.Red
        Me.Process_7_Run.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_7_Run.Location = New System.Drawing.Point(5, 14)
        Me.Process_7_Run.Name = "Process_7_Run"
        Me.Process_7_Run.Size = New System.Drawing.Size(160, 34)
        Me.Process_7_Run.TabIndex = 0
        Me.Process_7_Run.TabStop = False
        Me.Process_7_Run.Tag = "0"
        Me.Process_7_Run.UseVisualStyleBackColor = False
        '
        'Process_6_Group
        '
        Me.Process_6_Group.AccessibleName = "Process_6_Group"
        Me.Process_6_Group.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Process_6_Group.Controls.Add(Me.Process_6_Timer_0_Label)
        Me.Process_6_Group.Controls.Add(Me.Process_6_Timer_0_Value)
        Me.Process_6_Group.Controls.Add(Me.Process_6_Timer_1_Value)
        Me.Process_6_Group.Controls.Add(Me.Process_6_Timer_1_Label)
        Me.Process_6_Group.Controls.Add(Me.Process_6_Timer_2_Value)
        Me.Process_6_Group.Controls.Add(Me.Process_6_Timer_2_Label)
        Me.Process_6_Group.Controls.Add(Me.Process_6_Timer_3_Value)
        Me.Process_6_Group.Controls.Add(Me.Process_6_Timer_3_Label)
        Me.Process_6_Group.Controls.Add(Me.Process_6_Pause)
        Me.Process_6_Group.Controls.Add(Me.Process_6_State_7)
        Me.Process_6_Group.Controls.Add(Me.Process_6_State_2)
        Me.Process_6_Group.Controls.Add(Me.Process_6_State_3)
        Me.Process_6_Group.Controls.Add(Me.Process_6_State_4)
        Me.Process_6_Group.Controls.Add(Me.Process_6_State_5)
        Me.Process_6_Group.Controls.Add(Me.Process_6_State_6)
        Me.Process_6_Group.Controls.Add(Me.Process_6_State_0)
        Me.Process_6_Group.Controls.Add(Me.Process_6_State_1)
        Me.Process_6_Group.Controls.Add(Me.Process_6_Run)
        Me.Process_6_Group.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_Group.Location = New System.Drawing.Point(1406, 255)
        Me.Process_6_Group.Name = "Process_6_Group"
        Me.Process_6_Group.Size = New System.Drawing.Size(230, 445)
        Me.Process_6_Group.TabIndex = 0
        Me.Process_6_Group.TabStop = False
        Me.Process_6_Group.Text = "  Process 6  "
        '
        'Process_6_Timer_0_Label
        '
        Me.Process_6_Timer_0_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_6_Timer_0_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_Timer_0_Label.Location = New System.Drawing.Point(7, 322)
        Me.Process_6_Timer_0_Label.Name = "Process_6_Timer_0_Label"
        Me.Process_6_Timer_0_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_6_Timer_0_Label.TabIndex = 0
        Me.Process_6_Timer_0_Label.Tag = "165"
        Me.Process_6_Timer_0_Label.Text = "  "
        Me.Process_6_Timer_0_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_6_Timer_0_Value
        '
        Me.Process_6_Timer_0_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_6_Timer_0_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_Timer_0_Value.Location = New System.Drawing.Point(152, 322)
        Me.Process_6_Timer_0_Value.Name = "Process_6_Timer_0_Value"
        Me.Process_6_Timer_0_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_6_Timer_0_Value.TabIndex = 0
        Me.Process_6_Timer_0_Value.Text = "00:00:00"
        Me.Process_6_Timer_0_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_6_Timer_1_Value
        '
        Me.Process_6_Timer_1_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_6_Timer_1_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_Timer_1_Value.Location = New System.Drawing.Point(152, 351)
        Me.Process_6_Timer_1_Value.Name = "Process_6_Timer_1_Value"
        Me.Process_6_Timer_1_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_6_Timer_1_Value.TabIndex = 0
        Me.Process_6_Timer_1_Value.Text = "00:00:00"
        Me.Process_6_Timer_1_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_6_Timer_1_Label
        '
        Me.Process_6_Timer_1_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_6_Timer_1_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_Timer_1_Label.Location = New System.Drawing.Point(7, 351)
        Me.Process_6_Timer_1_Label.Name = "Process_6_Timer_1_Label"
        Me.Process_6_Timer_1_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_6_Timer_1_Label.TabIndex = 0
        Me.Process_6_Timer_1_Label.Tag = "166"
        Me.Process_6_Timer_1_Label.Text = "  "
        Me.Process_6_Timer_1_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_6_Timer_2_Value
        '
        Me.Process_6_Timer_2_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_6_Timer_2_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_Timer_2_Value.Location = New System.Drawing.Point(152, 380)
        Me.Process_6_Timer_2_Value.Name = "Process_6_Timer_2_Value"
        Me.Process_6_Timer_2_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_6_Timer_2_Value.TabIndex = 0
        Me.Process_6_Timer_2_Value.Text = "00:00:00"
        Me.Process_6_Timer_2_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_6_Timer_2_Label
        '
        Me.Process_6_Timer_2_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_6_Timer_2_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_Timer_2_Label.Location = New System.Drawing.Point(7, 380)
        Me.Process_6_Timer_2_Label.Name = "Process_6_Timer_2_Label"
        Me.Process_6_Timer_2_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_6_Timer_2_Label.TabIndex = 0
        Me.Process_6_Timer_2_Label.Tag = "167"
        Me.Process_6_Timer_2_Label.Text = "  "
        Me.Process_6_Timer_2_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_6_Timer_3_Value
        '
        Me.Process_6_Timer_3_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_6_Timer_3_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_Timer_3_Value.Location = New System.Drawing.Point(152, 409)
        Me.Process_6_Timer_3_Value.Name = "Process_6_Timer_3_Value"
        Me.Process_6_Timer_3_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_6_Timer_3_Value.TabIndex = 0
        Me.Process_6_Timer_3_Value.Text = "00:00:00"
        Me.Process_6_Timer_3_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_6_Timer_3_Label
        '
        Me.Process_6_Timer_3_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_6_Timer_3_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_Timer_3_Label.Location = New System.Drawing.Point(7, 409)
        Me.Process_6_Timer_3_Label.Name = "Process_6_Timer_3_Label"
        Me.Process_6_Timer_3_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_6_Timer_3_Label.TabIndex = 0
        Me.Process_6_Timer_3_Label.Tag = "168"
        Me.Process_6_Timer_3_Label.Text = "  "
        Me.Process_6_Timer_3_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_6_Pause
        '
        Me.Process_6_Pause.AccessibleName = "Process_6_Pause,{""paused"": false}"
        Me.Process_6_Pause.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Process_6_Pause.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_Pause.Location = New System.Drawing.Point(165, 14)
        Me.Process_6_Pause.Name = "Process_6_Pause"
        Me.Process_6_Pause.Size = New System.Drawing.Size(60, 34)
        Me.Process_6_Pause.TabIndex = 0
        Me.Process_6_Pause.TabStop = False
        Me.Process_6_Pause.Tag = "6"
        Me.Process_6_Pause.Text = "Pause"
        Me.Process_6_Pause.UseVisualStyleBackColor = False
        '
        'Process_6_State_7
        '
        Me.Process_6_State_7.AccessibleName = "Process_6_State_7"
        Me.Process_6_State_7.BackColor = System.Drawing.SystemColors.Control
        Me.Process_6_State_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_State_7.Location = New System.Drawing.Point(5, 286)
        Me.Process_6_State_7.Name = "Process_6_State_7"
        Me.Process_6_State_7.Size = New System.Drawing.Size(220, 34)
        Me.Process_6_State_7.TabIndex = 0
        Me.Process_6_State_7.TabStop = False
        Me.Process_6_State_7.Tag = "0"
        Me.Process_6_State_7.Text = "  S7: "
        Me.Process_6_State_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_6_State_7.UseVisualStyleBackColor = False
        '
        'Process_6_State_2
        '
        Me.Process_6_State_2.AccessibleName = "Process_6_State_2"
        Me.Process_6_State_2.BackColor = System.Drawing.SystemColors.Control
        Me.Process_6_State_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_State_2.Location = New System.Drawing.Point(5, 116)
        Me.Process_6_State_2.Name = "Process_6_State_2"
        Me.Process_6_State_2.Size = New System.Drawing.Size(220, 34)
        Me.Process_6_State_2.TabIndex = 0
        Me.Process_6_State_2.TabStop = False
        Me.Process_6_State_2.Tag = "0"
        Me.Process_6_State_2.Text = "  S2:    "
        Me.Process_6_State_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_6_State_2.UseVisualStyleBackColor = False
        '
        'Process_6_State_3
        '
        Me.Process_6_State_3.AccessibleName = "Process_6_State_3"
        Me.Process_6_State_3.BackColor = System.Drawing.SystemColors.Control
        Me.Process_6_State_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_State_3.Location = New System.Drawing.Point(5, 150)
        Me.Process_6_State_3.Name = "Process_6_State_3"
        Me.Process_6_State_3.Size = New System.Drawing.Size(220, 34)
        Me.Process_6_State_3.TabIndex = 0
        Me.Process_6_State_3.TabStop = False
        Me.Process_6_State_3.Tag = "0"
        Me.Process_6_State_3.Text = "  S3:    "
        Me.Process_6_State_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_6_State_3.UseVisualStyleBackColor = False
        '
        'Process_6_State_4
        '
        Me.Process_6_State_4.AccessibleName = "Process_6_State_4"
        Me.Process_6_State_4.BackColor = System.Drawing.SystemColors.Control
        Me.Process_6_State_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_State_4.Location = New System.Drawing.Point(5, 184)
        Me.Process_6_State_4.Name = "Process_6_State_4"
        Me.Process_6_State_4.Size = New System.Drawing.Size(220, 34)
        Me.Process_6_State_4.TabIndex = 0
        Me.Process_6_State_4.TabStop = False
        Me.Process_6_State_4.Tag = "0"
        Me.Process_6_State_4.Text = "  S4:    "
        Me.Process_6_State_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_6_State_4.UseVisualStyleBackColor = False
        '
        'Process_6_State_5
        '
        Me.Process_6_State_5.AccessibleName = "Process_6_State_5"
        Me.Process_6_State_5.BackColor = System.Drawing.SystemColors.Control
        Me.Process_6_State_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_State_5.Location = New System.Drawing.Point(5, 218)
        Me.Process_6_State_5.Name = "Process_6_State_5"
        Me.Process_6_State_5.Size = New System.Drawing.Size(220, 34)
        Me.Process_6_State_5.TabIndex = 0
        Me.Process_6_State_5.TabStop = False
        Me.Process_6_State_5.Tag = "0"
        Me.Process_6_State_5.Text = "  S5:    "
        Me.Process_6_State_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_6_State_5.UseVisualStyleBackColor = False
        '
        'Process_6_State_6
        '
        Me.Process_6_State_6.AccessibleName = "Process_6_State_6"
        Me.Process_6_State_6.BackColor = System.Drawing.SystemColors.Control
        Me.Process_6_State_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_State_6.Location = New System.Drawing.Point(5, 252)
        Me.Process_6_State_6.Name = "Process_6_State_6"
        Me.Process_6_State_6.Size = New System.Drawing.Size(220, 34)
        Me.Process_6_State_6.TabIndex = 0
        Me.Process_6_State_6.TabStop = False
        Me.Process_6_State_6.Tag = "0"
        Me.Process_6_State_6.Text = "  S6: "
        Me.Process_6_State_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_6_State_6.UseVisualStyleBackColor = False
        '
        'Process_6_State_0
        '
        Me.Process_6_State_0.AccessibleName = "Process_6_State_0"
        Me.Process_6_State_0.BackColor = System.Drawing.SystemColors.Control
        Me.Process_6_State_0.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_State_0.Location = New System.Drawing.Point(5, 48)
        Me.Process_6_State_0.Name = "Process_6_State_0"
        Me.Process_6_State_0.Size = New System.Drawing.Size(220, 34)
        Me.Process_6_State_0.TabIndex = 0
        Me.Process_6_State_0.TabStop = False
        Me.Process_6_State_0.Tag = "125"
        Me.Process_6_State_0.Text = "  S0:    "
        Me.Process_6_State_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_6_State_0.UseVisualStyleBackColor = False
        '
        'Process_6_State_1
        '
        Me.Process_6_State_1.AccessibleName = "Process_6_State_1"
        Me.Process_6_State_1.BackColor = System.Drawing.SystemColors.Control
        Me.Process_6_State_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_State_1.Location = New System.Drawing.Point(5, 82)
        Me.Process_6_State_1.Name = "Process_6_State_1"
        Me.Process_6_State_1.Size = New System.Drawing.Size(220, 34)
        Me.Process_6_State_1.TabIndex = 0
        Me.Process_6_State_1.TabStop = False
        Me.Process_6_State_1.Tag = "0"
        Me.Process_6_State_1.Text = "  S1:    "
        Me.Process_6_State_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_6_State_1.UseVisualStyleBackColor = False
        '
        'Process_6_Run
        '
        Me.Process_6_Run.AccessibleName = "Process_6_Run,{""running"": false}"
        Me.Process_6_Run.BackColor = System.Drawing.Color.Red
        Me.Process_6_Run.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_6_Run.Location = New System.Drawing.Point(5, 14)
        Me.Process_6_Run.Name = "Process_6_Run"
        Me.Process_6_Run.Size = New System.Drawing.Size(160, 34)
        Me.Process_6_Run.TabIndex = 0
        Me.Process_6_Run.TabStop = False
        Me.Process_6_Run.Tag = "0"
        Me.Process_6_Run.UseVisualStyleBackColor = False
        '
        'Setpoint_1_Panel
        '
        Me.Setpoint_1_Panel.AccessibleName = "SetP1"
        Me.Setpoint_1_Panel.BackColor = System.Drawing.Color.LightGreen
        Me.Setpoint_1_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Setpoint_1_Panel.Controls.Add(Me.Setpoint_1_Label)
        Me.Setpoint_1_Panel.Controls.Add(Me.Setpoint_1_Value)
        Me.Setpoint_1_Panel.Location = New System.Drawing.Point(120, 97)
        Me.Setpoint_1_Panel.Name = "Setpoint_1_Panel"
        Me.Setpoint_1_Panel.Size = New System.Drawing.Size(120, 50)
        Me.Setpoint_1_Panel.TabIndex = 0
        '
        'Setpoint_1_Label
        '
        Me.Setpoint_1_Label.BackColor = System.Drawing.Color.Transparent
        Me.Setpoint_1_Label.Location = New System.Drawing.Point(5, 0)
        Me.Setpoint_1_Label.Name = "Setpoint_1_Label"
        Me.Setpoint_1_Label.Size = New System.Drawing.Size(110, 20)
        Me.Setpoint_1_Label.TabIndex = 0
        Me.Setpoint_1_Label.Text = "Setpoint"
        Me.Setpoint_1_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Setpoint_1_Value
        '
        Me.Setpoint_1_Value.AccessibleName = "SetP1"
        Me.Setpoint_1_Value.BackColor = System.Drawing.Color.Transparent
        Me.Setpoint_1_Value.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Setpoint_1_Value.Location = New System.Drawing.Point(5, 15)
        Me.Setpoint_1_Value.Name = "Setpoint_1_Value"
        Me.Setpoint_1_Value.Size = New System.Drawing.Size(110, 30)
        Me.Setpoint_1_Value.TabIndex = 0
        Me.Setpoint_1_Value.Text = "SETP1"
        Me.Setpoint_1_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Temperature_1_Panel
        '
        Me.Temperature_1_Panel.AccessibleName = "Temp1"
        Me.Temperature_1_Panel.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_1_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Temperature_1_Panel.Controls.Add(Me.Temperature_1_Label)
        Me.Temperature_1_Panel.Controls.Add(Me.Temperature_1_Value)
        Me.Temperature_1_Panel.Location = New System.Drawing.Point(120, 47)
        Me.Temperature_1_Panel.Name = "Temperature_1_Panel"
        Me.Temperature_1_Panel.Size = New System.Drawing.Size(120, 50)
        Me.Temperature_1_Panel.TabIndex = 0
        '
        'Temperature_1_Label
        '
        Me.Temperature_1_Label.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_1_Label.Location = New System.Drawing.Point(5, 0)
        Me.Temperature_1_Label.Name = "Temperature_1_Label"
        Me.Temperature_1_Label.Size = New System.Drawing.Size(110, 20)
        Me.Temperature_1_Label.TabIndex = 0
        Me.Temperature_1_Label.Text = "Temperature"
        Me.Temperature_1_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Temperature_1_Value
        '
        Me.Temperature_1_Value.AccessibleName = "Temp1"
        Me.Temperature_1_Value.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Temperature_1_Value.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_1_Value.Font = New System.Drawing.Font("Segoe UI", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature_1_Value.Location = New System.Drawing.Point(5, 15)
        Me.Temperature_1_Value.Margin = New System.Windows.Forms.Padding(0)
        Me.Temperature_1_Value.Name = "Temperature_1_Value"
        Me.Temperature_1_Value.Size = New System.Drawing.Size(110, 30)
        Me.Temperature_1_Value.TabIndex = 0
        Me.Temperature_1_Value.Text = "TEMP1"
        Me.Temperature_1_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Setpoint_0_Panel
        '
        Me.Setpoint_0_Panel.AccessibleName = "SetP0"
        Me.Setpoint_0_Panel.BackColor = System.Drawing.Color.LightGreen
        Me.Setpoint_0_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Setpoint_0_Panel.Controls.Add(Me.Setpoint_0_Label)
        Me.Setpoint_0_Panel.Controls.Add(Me.Setpoint_0_Value)
        Me.Setpoint_0_Panel.Location = New System.Drawing.Point(0, 97)
        Me.Setpoint_0_Panel.Name = "Setpoint_0_Panel"
        Me.Setpoint_0_Panel.Size = New System.Drawing.Size(120, 50)
        Me.Setpoint_0_Panel.TabIndex = 0
        '
        'Setpoint_0_Label
        '
        Me.Setpoint_0_Label.BackColor = System.Drawing.Color.Transparent
        Me.Setpoint_0_Label.Location = New System.Drawing.Point(5, 0)
        Me.Setpoint_0_Label.Name = "Setpoint_0_Label"
        Me.Setpoint_0_Label.Size = New System.Drawing.Size(110, 20)
        Me.Setpoint_0_Label.TabIndex = 0
        Me.Setpoint_0_Label.Text = "Setpoint"
        Me.Setpoint_0_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Setpoint_0_Value
        '
        Me.Setpoint_0_Value.AccessibleName = "SetP0"
        Me.Setpoint_0_Value.BackColor = System.Drawing.Color.Transparent
        Me.Setpoint_0_Value.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Setpoint_0_Value.Location = New System.Drawing.Point(5, 15)
        Me.Setpoint_0_Value.Name = "Setpoint_0_Value"
        Me.Setpoint_0_Value.Size = New System.Drawing.Size(110, 30)
        Me.Setpoint_0_Value.TabIndex = 0
        Me.Setpoint_0_Value.Text = "SETP0"
        Me.Setpoint_0_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Temperature_0_Panel
        '
        Me.Temperature_0_Panel.AccessibleName = "Temp0"
        Me.Temperature_0_Panel.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_0_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Temperature_0_Panel.Controls.Add(Me.Temperature_0_Label)
        Me.Temperature_0_Panel.Controls.Add(Me.Temperature_0_Value)
        Me.Temperature_0_Panel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Temperature_0_Panel.Location = New System.Drawing.Point(0, 47)
        Me.Temperature_0_Panel.Name = "Temperature_0_Panel"
        Me.Temperature_0_Panel.Size = New System.Drawing.Size(120, 50)
        Me.Temperature_0_Panel.TabIndex = 0
        '
        'Temperature_0_Label
        '
        Me.Temperature_0_Label.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_0_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Temperature_0_Label.Location = New System.Drawing.Point(5, 0)
        Me.Temperature_0_Label.Name = "Temperature_0_Label"
        Me.Temperature_0_Label.Size = New System.Drawing.Size(110, 20)
        Me.Temperature_0_Label.TabIndex = 0
        Me.Temperature_0_Label.Text = "Temperature"
        Me.Temperature_0_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Temperature_0_Value
        '
        Me.Temperature_0_Value.AccessibleName = "Temp0"
        Me.Temperature_0_Value.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Temperature_0_Value.BackColor = System.Drawing.Color.Transparent
        Me.Temperature_0_Value.Font = New System.Drawing.Font("Segoe UI", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature_0_Value.Location = New System.Drawing.Point(5, 15)
        Me.Temperature_0_Value.Margin = New System.Windows.Forms.Padding(0)
        Me.Temperature_0_Value.Name = "Temperature_0_Value"
        Me.Temperature_0_Value.Size = New System.Drawing.Size(110, 30)
        Me.Temperature_0_Value.TabIndex = 0
        Me.Temperature_0_Value.Text = "TEMP0"
        Me.Temperature_0_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Out_17_Button
        '
        Me.Out_17_Button.AccessibleName = "Out17"
        Me.Out_17_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_17_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Out_17_Button.FlatAppearance.BorderSize = 2
        Me.Out_17_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_17_Button.ForeColor = System.Drawing.Color.Black
        Me.Out_17_Button.Location = New System.Drawing.Point(960, 183)
        Me.Out_17_Button.Name = "Out_17_Button"
        Me.Out_17_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_17_Button.TabIndex = 0
        Me.Out_17_Button.TabStop = False
        Me.Out_17_Button.Tag = "104"
        Me.Out_17_Button.Text = "Out17"
        Me.Out_17_Button.UseVisualStyleBackColor = False
        '
        'Out_5_Button
        '
        Me.Out_5_Button.AccessibleName = "Out5"
        Me.Out_5_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_5_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Out_5_Button.FlatAppearance.BorderSize = 2
        Me.Out_5_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_5_Button.ForeColor = System.Drawing.Color.Black
        Me.Out_5_Button.Location = New System.Drawing.Point(600, 148)
        Me.Out_5_Button.Name = "Out_5_Button"
        Me.Out_5_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_5_Button.TabIndex = 0
        Me.Out_5_Button.TabStop = False
        Me.Out_5_Button.Tag = "42"
        Me.Out_5_Button.Text = "Out5"
        Me.Out_5_Button.UseVisualStyleBackColor = False
        '
        'Out_4_Button
        '
        Me.Out_4_Button.AccessibleName = "Out4"
        Me.Out_4_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_4_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Out_4_Button.FlatAppearance.BorderSize = 2
        Me.Out_4_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_4_Button.ForeColor = System.Drawing.Color.Black
        Me.Out_4_Button.Location = New System.Drawing.Point(480, 148)
        Me.Out_4_Button.Name = "Out_4_Button"
        Me.Out_4_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_4_Button.TabIndex = 0
        Me.Out_4_Button.TabStop = False
        Me.Out_4_Button.Tag = "41"
        Me.Out_4_Button.Text = "Out4"
        Me.Out_4_Button.UseVisualStyleBackColor = False
        '
        'Out_3_Button
        '
        Me.Out_3_Button.AccessibleName = "Out3"
        Me.Out_3_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Out_3_Button.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.Out_3_Button.FlatAppearance.BorderSize = 2
        Me.Out_3_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_3_Button.ForeColor = System.Drawing.Color.Black
        Me.Out_3_Button.Location = New System.Drawing.Point(360, 148)
        Me.Out_3_Button.Name = "Out_3_Button"
        Me.Out_3_Button.Size = New System.Drawing.Size(120, 36)
        Me.Out_3_Button.TabIndex = 0
        Me.Out_3_Button.TabStop = False
        Me.Out_3_Button.Tag = "40"
        Me.Out_3_Button.Text = "Out3"
        Me.Out_3_Button.UseVisualStyleBackColor = False
        '
        'Device_Name
        '
        Me.Device_Name.AccessibleName = "Device_Name"
        Me.Device_Name.BackColor = System.Drawing.Color.Transparent
        Me.Device_Name.Font = New System.Drawing.Font("Segoe UI", 13.8!, System.Drawing.FontStyle.Bold)
        Me.Device_Name.Location = New System.Drawing.Point(360, 6)
        Me.Device_Name.Name = "Device_Name"
        Me.Device_Name.Size = New System.Drawing.Size(360, 36)
        Me.Device_Name.TabIndex = 0
        Me.Device_Name.Text = "Device_Name"
        Me.Device_Name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Image_1_Button
        '
        Me.Image_1_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Image_1_Button.FlatAppearance.BorderSize = 0
        Me.Image_1_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Image_1_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Image_1_Button.ForeColor = System.Drawing.Color.Black
        Me.Image_1_Button.Location = New System.Drawing.Point(1194, 150)
        Me.Image_1_Button.Name = "Image_1_Button"
        Me.Image_1_Button.Size = New System.Drawing.Size(100, 100)
        Me.Image_1_Button.TabIndex = 0
        Me.Image_1_Button.TabStop = False
        Me.Image_1_Button.Text = "Image2"
        Me.Image_1_Button.UseVisualStyleBackColor = True
        '
        'Image_2_Button
        '
        Me.Image_2_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Image_2_Button.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Image_2_Button.FlatAppearance.BorderSize = 0
        Me.Image_2_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Image_2_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Image_2_Button.ForeColor = System.Drawing.Color.Black
        Me.Image_2_Button.Location = New System.Drawing.Point(1088, 150)
        Me.Image_2_Button.Name = "Image_2_Button"
        Me.Image_2_Button.Size = New System.Drawing.Size(100, 100)
        Me.Image_2_Button.TabIndex = 0
        Me.Image_2_Button.TabStop = False
        Me.Image_2_Button.Text = "Image1"
        Me.Image_2_Button.UseVisualStyleBackColor = True
        '
        'Image_3_Button
        '
        Me.Image_3_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Image_3_Button.FlatAppearance.BorderSize = 0
        Me.Image_3_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Image_3_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Image_3_Button.ForeColor = System.Drawing.Color.Black
        Me.Image_3_Button.Location = New System.Drawing.Point(1300, 150)
        Me.Image_3_Button.Name = "Image_3_Button"
        Me.Image_3_Button.Size = New System.Drawing.Size(100, 100)
        Me.Image_3_Button.TabIndex = 0
        Me.Image_3_Button.TabStop = False
        Me.Image_3_Button.Text = "Image3"
        Me.Image_3_Button.UseVisualStyleBackColor = True
        '
        'Tab_Setup
        '
        Me.Tab_Setup.Controls.Add(Me.Label2)
        Me.Tab_Setup.Controls.Add(Me.Btn_About)
        Me.Tab_Setup.Controls.Add(Me.DataGridView_Settings)
        Me.Tab_Setup.Controls.Add(Me.Lbl_Password)
        Me.Tab_Setup.Controls.Add(Me.Lbl_Username)
        Me.Tab_Setup.Controls.Add(Me.Btn_Finder)
        Me.Tab_Setup.Controls.Add(Me.Lbl_IP_Address)
        Me.Tab_Setup.Controls.Add(Me.CB_EnableObjectCustomization)
        Me.Tab_Setup.Controls.Add(Me.TextBox_Password)
        Me.Tab_Setup.Controls.Add(Me.TextBox_Username)
        Me.Tab_Setup.Controls.Add(Me.Label5)
        Me.Tab_Setup.Controls.Add(Me.TextBox_IP_Address)
        Me.Tab_Setup.Controls.Add(Me.Btn_Refresh_Names)
        Me.Tab_Setup.Controls.Add(Me.NumUpDn_Poll_Interval)
        Me.Tab_Setup.Controls.Add(Me.ListBox_Msg_Queue)
        Me.Tab_Setup.Controls.Add(Me.GroupBox_FENRATRA_Info)
        Me.Tab_Setup.Controls.Add(Me.Lbl_LayoutFile)
        Me.Tab_Setup.Controls.Add(Me.TB_XML_File)
        Me.Tab_Setup.Controls.Add(Me.Label6)
        Me.Tab_Setup.Controls.Add(Me.Btn_XML_File)
        Me.Tab_Setup.Location = New System.Drawing.Point(4, 29)
        Me.Tab_Setup.Name = "Tab_Setup"
        Me.Tab_Setup.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Setup.Size = New System.Drawing.Size(1876, 702)
        Me.Tab_Setup.TabIndex = 0
        Me.Tab_Setup.Text = "    Setup Options    "
        Me.Tab_Setup.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(11, 280)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(163, 23)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Message Request Queue:"
        '
        'Btn_About
        '
        Me.Btn_About.Location = New System.Drawing.Point(582, 284)
        Me.Btn_About.Name = "Btn_About"
        Me.Btn_About.Size = New System.Drawing.Size(75, 28)
        Me.Btn_About.TabIndex = 15
        Me.Btn_About.Text = "About"
        Me.Btn_About.UseVisualStyleBackColor = True
        Me.Btn_About.Visible = False
        '
        'DataGridView_Settings
        '
        Me.DataGridView_Settings.AllowUserToAddRows = False
        Me.DataGridView_Settings.AllowUserToDeleteRows = False
        Me.DataGridView_Settings.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Settings.Location = New System.Drawing.Point(406, 181)
        Me.DataGridView_Settings.Name = "DataGridView_Settings"
        Me.DataGridView_Settings.Size = New System.Drawing.Size(477, 90)
        Me.DataGridView_Settings.TabIndex = 2
        Me.DataGridView_Settings.Visible = False
        '
        'Lbl_Password
        '
        Me.Lbl_Password.AutoSize = True
        Me.Lbl_Password.Location = New System.Drawing.Point(42, 99)
        Me.Lbl_Password.Name = "Lbl_Password"
        Me.Lbl_Password.Size = New System.Drawing.Size(67, 17)
        Me.Lbl_Password.TabIndex = 0
        Me.Lbl_Password.Text = "Password:"
        '
        'Lbl_Username
        '
        Me.Lbl_Username.AutoSize = True
        Me.Lbl_Username.Location = New System.Drawing.Point(39, 68)
        Me.Lbl_Username.Name = "Lbl_Username"
        Me.Lbl_Username.Size = New System.Drawing.Size(70, 17)
        Me.Lbl_Username.TabIndex = 0
        Me.Lbl_Username.Text = "Username:"
        '
        'Btn_Finder
        '
        Me.Btn_Finder.Location = New System.Drawing.Point(403, 284)
        Me.Btn_Finder.Name = "Btn_Finder"
        Me.Btn_Finder.Size = New System.Drawing.Size(150, 28)
        Me.Btn_Finder.TabIndex = 0
        Me.Btn_Finder.Text = "Run Finder"
        Me.Btn_Finder.UseVisualStyleBackColor = True
        Me.Btn_Finder.Visible = False
        '
        'Lbl_IP_Address
        '
        Me.Lbl_IP_Address.AutoSize = True
        Me.Lbl_IP_Address.Location = New System.Drawing.Point(36, 37)
        Me.Lbl_IP_Address.Name = "Lbl_IP_Address"
        Me.Lbl_IP_Address.Size = New System.Drawing.Size(73, 17)
        Me.Lbl_IP_Address.TabIndex = 0
        Me.Lbl_IP_Address.Text = "IP Address:"
        '
        'CB_EnableObjectCustomization
        '
        Me.CB_EnableObjectCustomization.AutoSize = True
    End Sub


End Class
