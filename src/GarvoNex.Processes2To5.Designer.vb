Partial Class GarvoNex
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Process_2_Group
        '
        Me.Process_2_Group.Size = New System.Drawing.Size(230, 445)
        Me.Process_2_Group.TabIndex = 0
        Me.Process_2_Group.TabStop = False
        Me.Process_2_Group.Text = "  Process 2  "
        '
        'Process_2_Timer_0_Label
        '
        Me.Process_2_Timer_0_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_2_Timer_0_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_Timer_0_Label.Location = New System.Drawing.Point(7, 322)
        Me.Process_2_Timer_0_Label.Name = "Process_2_Timer_0_Label"
        Me.Process_2_Timer_0_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_2_Timer_0_Label.TabIndex = 0
        Me.Process_2_Timer_0_Label.Tag = "75"
        Me.Process_2_Timer_0_Label.Text = "  "
        Me.Process_2_Timer_0_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_2_Timer_0_Value
        '
        Me.Process_2_Timer_0_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_2_Timer_0_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_Timer_0_Value.Location = New System.Drawing.Point(152, 322)
        Me.Process_2_Timer_0_Value.Name = "Process_2_Timer_0_Value"
        Me.Process_2_Timer_0_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_2_Timer_0_Value.TabIndex = 0
        Me.Process_2_Timer_0_Value.Text = "00:00:00"
        Me.Process_2_Timer_0_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_2_Timer_1_Value
        '
        Me.Process_2_Timer_1_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_2_Timer_1_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_Timer_1_Value.Location = New System.Drawing.Point(152, 351)
        Me.Process_2_Timer_1_Value.Name = "Process_2_Timer_1_Value"
        Me.Process_2_Timer_1_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_2_Timer_1_Value.TabIndex = 0
        Me.Process_2_Timer_1_Value.Text = "00:00:00"
        Me.Process_2_Timer_1_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_2_Timer_1_Label
        '
        Me.Process_2_Timer_1_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_2_Timer_1_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_Timer_1_Label.Location = New System.Drawing.Point(7, 351)
        Me.Process_2_Timer_1_Label.Name = "Process_2_Timer_1_Label"
        Me.Process_2_Timer_1_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_2_Timer_1_Label.TabIndex = 0
        Me.Process_2_Timer_1_Label.Tag = "76"
        Me.Process_2_Timer_1_Label.Text = "  "
        Me.Process_2_Timer_1_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_2_Timer_2_Label
        '
        Me.Process_2_Timer_2_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_2_Timer_2_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_Timer_2_Label.Location = New System.Drawing.Point(7, 380)
        Me.Process_2_Timer_2_Label.Name = "Process_2_Timer_2_Label"
        Me.Process_2_Timer_2_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_2_Timer_2_Label.TabIndex = 0
        Me.Process_2_Timer_2_Label.Tag = "77"
        Me.Process_2_Timer_2_Label.Text = "  "
        Me.Process_2_Timer_2_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_2_Timer_2_Value
        '
        Me.Process_2_Timer_2_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_2_Timer_2_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_Timer_2_Value.Location = New System.Drawing.Point(152, 380)
        Me.Process_2_Timer_2_Value.Name = "Process_2_Timer_2_Value"
        Me.Process_2_Timer_2_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_2_Timer_2_Value.TabIndex = 0
        Me.Process_2_Timer_2_Value.Text = "00:00:00"
        Me.Process_2_Timer_2_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_2_Timer_3_Value
        '
        Me.Process_2_Timer_3_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_2_Timer_3_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_Timer_3_Value.Location = New System.Drawing.Point(152, 409)
        Me.Process_2_Timer_3_Value.Name = "Process_2_Timer_3_Value"
        Me.Process_2_Timer_3_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_2_Timer_3_Value.TabIndex = 0
        Me.Process_2_Timer_3_Value.Text = "00:00:00"
        Me.Process_2_Timer_3_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_2_Timer_3_Label
        '
        Me.Process_2_Timer_3_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_2_Timer_3_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_Timer_3_Label.Location = New System.Drawing.Point(7, 409)
        Me.Process_2_Timer_3_Label.Name = "Process_2_Timer_3_Label"
        Me.Process_2_Timer_3_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_2_Timer_3_Label.TabIndex = 0
        Me.Process_2_Timer_3_Label.Tag = "78"
        Me.Process_2_Timer_3_Label.Text = "  "
        Me.Process_2_Timer_3_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_2_Pause
        '
        Me.Process_2_Pause.AccessibleName = "Process_2_Pause,{""paused"": false}"
        Me.Process_2_Pause.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Process_2_Pause.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_Pause.Location = New System.Drawing.Point(165, 14)
        Me.Process_2_Pause.Name = "Process_2_Pause"
        Me.Process_2_Pause.Size = New System.Drawing.Size(60, 34)
        Me.Process_2_Pause.TabIndex = 0
        Me.Process_2_Pause.TabStop = False
        Me.Process_2_Pause.Tag = "2"
        Me.Process_2_Pause.Text = "Pause"
        Me.Process_2_Pause.UseVisualStyleBackColor = False
        '
        'Process_2_State_7
        '
        Me.Process_2_State_7.AccessibleName = "Process_2_State_7"
        Me.Process_2_State_7.BackColor = System.Drawing.SystemColors.Control
        Me.Process_2_State_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_State_7.Location = New System.Drawing.Point(5, 286)
        Me.Process_2_State_7.Name = "Process_2_State_7"
        Me.Process_2_State_7.Size = New System.Drawing.Size(220, 34)
        Me.Process_2_State_7.TabIndex = 0
        Me.Process_2_State_7.TabStop = False
        Me.Process_2_State_7.Tag = "28"
        Me.Process_2_State_7.Text = "  S7:    "
        Me.Process_2_State_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_2_State_7.UseVisualStyleBackColor = False
        '
        'Process_2_State_2
        '
        Me.Process_2_State_2.AccessibleName = "Process_2_State_2"
        Me.Process_2_State_2.BackColor = System.Drawing.SystemColors.Control
        Me.Process_2_State_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_State_2.Location = New System.Drawing.Point(5, 116)
        Me.Process_2_State_2.Name = "Process_2_State_2"
        Me.Process_2_State_2.Size = New System.Drawing.Size(220, 34)
        Me.Process_2_State_2.TabIndex = 0
        Me.Process_2_State_2.TabStop = False
        Me.Process_2_State_2.Tag = "23"
        Me.Process_2_State_2.Text = "  S2:    "
        Me.Process_2_State_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_2_State_2.UseVisualStyleBackColor = False
        '
        'Process_2_State_3
        '
        Me.Process_2_State_3.AccessibleName = "Process_2_State_3"
        Me.Process_2_State_3.BackColor = System.Drawing.SystemColors.Control
        Me.Process_2_State_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_State_3.Location = New System.Drawing.Point(5, 150)
        Me.Process_2_State_3.Name = "Process_2_State_3"
        Me.Process_2_State_3.Size = New System.Drawing.Size(220, 34)
        Me.Process_2_State_3.TabIndex = 0
        Me.Process_2_State_3.TabStop = False
        Me.Process_2_State_3.Tag = "24"
        Me.Process_2_State_3.Text = "  S3:   "
        Me.Process_2_State_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_2_State_3.UseVisualStyleBackColor = False
        '
        'Process_2_State_4
        '
        Me.Process_2_State_4.AccessibleName = "Process_2_State_4"
        Me.Process_2_State_4.BackColor = System.Drawing.SystemColors.Control
        Me.Process_2_State_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_State_4.Location = New System.Drawing.Point(5, 184)
        Me.Process_2_State_4.Name = "Process_2_State_4"
        Me.Process_2_State_4.Size = New System.Drawing.Size(220, 34)
        Me.Process_2_State_4.TabIndex = 0
        Me.Process_2_State_4.TabStop = False
        Me.Process_2_State_4.Tag = "25"
        Me.Process_2_State_4.Text = "  S4:    "
        Me.Process_2_State_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_2_State_4.UseVisualStyleBackColor = False
        '
        'Process_2_State_5
        '
        Me.Process_2_State_5.AccessibleName = "Process_2_State_5"
        Me.Process_2_State_5.BackColor = System.Drawing.SystemColors.Control
        Me.Process_2_State_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_State_5.Location = New System.Drawing.Point(5, 218)
        Me.Process_2_State_5.Name = "Process_2_State_5"
        Me.Process_2_State_5.Size = New System.Drawing.Size(220, 34)
        Me.Process_2_State_5.TabIndex = 0
        Me.Process_2_State_5.TabStop = False
        Me.Process_2_State_5.Tag = "26"
        Me.Process_2_State_5.Text = "  S5:    "
        Me.Process_2_State_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_2_State_5.UseVisualStyleBackColor = False
        '
        'Process_2_State_6
        '
        Me.Process_2_State_6.AccessibleName = "Process_2_State_6"
        Me.Process_2_State_6.BackColor = System.Drawing.SystemColors.Control
        Me.Process_2_State_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_State_6.Location = New System.Drawing.Point(5, 252)
        Me.Process_2_State_6.Name = "Process_2_State_6"
        Me.Process_2_State_6.Size = New System.Drawing.Size(220, 34)
        Me.Process_2_State_6.TabIndex = 0
        Me.Process_2_State_6.TabStop = False
        Me.Process_2_State_6.Tag = "27"
        Me.Process_2_State_6.Text = "  S6: "
        Me.Process_2_State_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_2_State_6.UseVisualStyleBackColor = False
        '
        'Process_2_State_0
        '
        Me.Process_2_State_0.AccessibleName = "Process_2_State_0"
        Me.Process_2_State_0.BackColor = System.Drawing.SystemColors.Control
        Me.Process_2_State_0.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_State_0.Location = New System.Drawing.Point(5, 48)
        Me.Process_2_State_0.Name = "Process_2_State_0"
        Me.Process_2_State_0.Size = New System.Drawing.Size(220, 34)
        Me.Process_2_State_0.TabIndex = 0
        Me.Process_2_State_0.TabStop = False
        Me.Process_2_State_0.Tag = "21"
        Me.Process_2_State_0.Text = "  S0:    "
        Me.Process_2_State_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_2_State_0.UseVisualStyleBackColor = False
        '
        'Process_2_State_1
        '
        Me.Process_2_State_1.AccessibleName = "Process_2_State_1"
        Me.Process_2_State_1.BackColor = System.Drawing.SystemColors.Control
        Me.Process_2_State_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_State_1.Location = New System.Drawing.Point(5, 82)
        Me.Process_2_State_1.Name = "Process_2_State_1"
        Me.Process_2_State_1.Size = New System.Drawing.Size(220, 34)
        Me.Process_2_State_1.TabIndex = 0
        Me.Process_2_State_1.TabStop = False
        Me.Process_2_State_1.Tag = "22"
        Me.Process_2_State_1.Text = "  S1:    "
        Me.Process_2_State_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_2_State_1.UseVisualStyleBackColor = False
        '
        'Process_2_Run
        '
        Me.Process_2_Run.AccessibleName = "Process_2_Run,{""running"": false}"
        Me.Process_2_Run.BackColor = System.Drawing.Color.Red
        Me.Process_2_Run.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_Run.Location = New System.Drawing.Point(5, 14)
        Me.Process_2_Run.Name = "Process_2_Run"
        Me.Process_2_Run.Size = New System.Drawing.Size(160, 34)
        Me.Process_2_Run.TabIndex = 0
        Me.Process_2_Run.TabStop = False
        Me.Process_2_Run.Tag = "3"
        Me.Process_2_Run.UseVisualStyleBackColor = False
        '
        'Process_3_Group
        '
        Me.Process_3_Group.AccessibleName = "Process_3_Group"
        Me.Process_3_Group.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Process_3_Group.Controls.Add(Me.Process_3_Timer_0_Label)
        Me.Process_3_Group.Controls.Add(Me.Process_3_Timer_0_Value)
        Me.Process_3_Group.Controls.Add(Me.Process_3_Timer_1_Value)
        Me.Process_3_Group.Controls.Add(Me.Process_3_Timer_1_Label)
        Me.Process_3_Group.Controls.Add(Me.Process_3_Timer_2_Label)
        Me.Process_3_Group.Controls.Add(Me.Process_3_Timer_2_Value)
        Me.Process_3_Group.Controls.Add(Me.Process_3_Timer_3_Value)
        Me.Process_3_Group.Controls.Add(Me.Process_3_Timer_3_Label)
        Me.Process_3_Group.Controls.Add(Me.Process_3_Pause)
        Me.Process_3_Group.Controls.Add(Me.Process_3_State_7)
        Me.Process_3_Group.Controls.Add(Me.Process_3_State_2)
        Me.Process_3_Group.Controls.Add(Me.Process_3_State_3)
        Me.Process_3_Group.Controls.Add(Me.Process_3_State_4)
        Me.Process_3_Group.Controls.Add(Me.Process_3_State_5)
        Me.Process_3_Group.Controls.Add(Me.Process_3_State_6)
        Me.Process_3_Group.Controls.Add(Me.Process_3_State_0)
        Me.Process_3_Group.Controls.Add(Me.Process_3_State_1)
        Me.Process_3_Group.Controls.Add(Me.Process_3_Run)
        Me.Process_3_Group.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_Group.Location = New System.Drawing.Point(704, 255)
        Me.Process_3_Group.Name = "Process_3_Group"
        Me.Process_3_Group.Size = New System.Drawing.Size(230, 445)
        Me.Process_3_Group.TabIndex = 0
        Me.Process_3_Group.TabStop = False
        Me.Process_3_Group.Text = "  Process 3  "
        '
        'Process_3_Timer_0_Label
        '
        Me.Process_3_Timer_0_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_3_Timer_0_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_Timer_0_Label.Location = New System.Drawing.Point(7, 322)
        Me.Process_3_Timer_0_Label.Name = "Process_3_Timer_0_Label"
        Me.Process_3_Timer_0_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_3_Timer_0_Label.TabIndex = 0
        Me.Process_3_Timer_0_Label.Tag = "79"
        Me.Process_3_Timer_0_Label.Text = "  "
        Me.Process_3_Timer_0_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_3_Timer_0_Value
        '
        Me.Process_3_Timer_0_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_3_Timer_0_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_Timer_0_Value.Location = New System.Drawing.Point(152, 322)
        Me.Process_3_Timer_0_Value.Name = "Process_3_Timer_0_Value"
        Me.Process_3_Timer_0_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_3_Timer_0_Value.TabIndex = 0
        Me.Process_3_Timer_0_Value.Text = "00:00:00"
        Me.Process_3_Timer_0_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_3_Timer_1_Value
        '
        Me.Process_3_Timer_1_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_3_Timer_1_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_Timer_1_Value.Location = New System.Drawing.Point(152, 351)
        Me.Process_3_Timer_1_Value.Name = "Process_3_Timer_1_Value"
        Me.Process_3_Timer_1_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_3_Timer_1_Value.TabIndex = 0
        Me.Process_3_Timer_1_Value.Text = "00:00:00"
        Me.Process_3_Timer_1_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_3_Timer_1_Label
        '
        Me.Process_3_Timer_1_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_3_Timer_1_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_Timer_1_Label.Location = New System.Drawing.Point(7, 351)
        Me.Process_3_Timer_1_Label.Name = "Process_3_Timer_1_Label"
        Me.Process_3_Timer_1_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_3_Timer_1_Label.TabIndex = 0
        Me.Process_3_Timer_1_Label.Tag = "80"
        Me.Process_3_Timer_1_Label.Text = "  "
        Me.Process_3_Timer_1_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_3_Timer_2_Label
        '
        Me.Process_3_Timer_2_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_3_Timer_2_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_Timer_2_Label.Location = New System.Drawing.Point(7, 380)
        Me.Process_3_Timer_2_Label.Name = "Process_3_Timer_2_Label"
        Me.Process_3_Timer_2_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_3_Timer_2_Label.TabIndex = 0
        Me.Process_3_Timer_2_Label.Tag = "81"
        Me.Process_3_Timer_2_Label.Text = "  "
        Me.Process_3_Timer_2_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_3_Timer_2_Value
        '
        Me.Process_3_Timer_2_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_3_Timer_2_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_Timer_2_Value.Location = New System.Drawing.Point(152, 380)
        Me.Process_3_Timer_2_Value.Name = "Process_3_Timer_2_Value"
        Me.Process_3_Timer_2_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_3_Timer_2_Value.TabIndex = 0
        Me.Process_3_Timer_2_Value.Text = "00:00:00"
        Me.Process_3_Timer_2_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_3_Timer_3_Value
        '
        Me.Process_3_Timer_3_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_3_Timer_3_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_Timer_3_Value.Location = New System.Drawing.Point(152, 409)
        Me.Process_3_Timer_3_Value.Name = "Process_3_Timer_3_Value"
        Me.Process_3_Timer_3_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_3_Timer_3_Value.TabIndex = 0
        Me.Process_3_Timer_3_Value.Text = "00:00:00"
        Me.Process_3_Timer_3_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_3_Timer_3_Label
        '
        Me.Process_3_Timer_3_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_3_Timer_3_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_Timer_3_Label.Location = New System.Drawing.Point(7, 409)
        Me.Process_3_Timer_3_Label.Name = "Process_3_Timer_3_Label"
        Me.Process_3_Timer_3_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_3_Timer_3_Label.TabIndex = 0
        Me.Process_3_Timer_3_Label.Tag = "82"
        Me.Process_3_Timer_3_Label.Text = "  "
        Me.Process_3_Timer_3_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_3_Pause
        '
        Me.Process_3_Pause.AccessibleName = "Process_3_Pause,{""paused"": false}"
        Me.Process_3_Pause.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Process_3_Pause.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_Pause.Location = New System.Drawing.Point(165, 14)
        Me.Process_3_Pause.Name = "Process_3_Pause"
        Me.Process_3_Pause.Size = New System.Drawing.Size(60, 34)
        Me.Process_3_Pause.TabIndex = 0
        Me.Process_3_Pause.TabStop = False
        Me.Process_3_Pause.Tag = "3"
        Me.Process_3_Pause.Text = "Pause"
        Me.Process_3_Pause.UseVisualStyleBackColor = False
        '
        'Process_3_State_7
        '
        Me.Process_3_State_7.AccessibleName = "Process_3_State_7"
        Me.Process_3_State_7.BackColor = System.Drawing.SystemColors.Control
        Me.Process_3_State_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_State_7.Location = New System.Drawing.Point(5, 286)
        Me.Process_3_State_7.Name = "Process_3_State_7"
        Me.Process_3_State_7.Size = New System.Drawing.Size(220, 34)
        Me.Process_3_State_7.TabIndex = 0
        Me.Process_3_State_7.TabStop = False
        Me.Process_3_State_7.Tag = "36"
        Me.Process_3_State_7.Text = "  S7:    "
        Me.Process_3_State_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_3_State_7.UseVisualStyleBackColor = False
        '
        'Process_3_State_2
        '
        Me.Process_3_State_2.AccessibleName = "Process_3_State_2"
        Me.Process_3_State_2.BackColor = System.Drawing.SystemColors.Control
        Me.Process_3_State_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_State_2.Location = New System.Drawing.Point(5, 116)
        Me.Process_3_State_2.Name = "Process_3_State_2"
        Me.Process_3_State_2.Size = New System.Drawing.Size(220, 34)
        Me.Process_3_State_2.TabIndex = 0
        Me.Process_3_State_2.TabStop = False
        Me.Process_3_State_2.Tag = "31"
        Me.Process_3_State_2.Text = "  S2:    "
        Me.Process_3_State_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_3_State_2.UseVisualStyleBackColor = False
        '
        'Process_3_State_3
        '
        Me.Process_3_State_3.AccessibleName = "Process_3_State_3"
        Me.Process_3_State_3.BackColor = System.Drawing.SystemColors.Control
        Me.Process_3_State_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_State_3.Location = New System.Drawing.Point(5, 150)
        Me.Process_3_State_3.Name = "Process_3_State_3"
        Me.Process_3_State_3.Size = New System.Drawing.Size(220, 34)
        Me.Process_3_State_3.TabIndex = 0
        Me.Process_3_State_3.TabStop = False
        Me.Process_3_State_3.Tag = "32"
        Me.Process_3_State_3.Text = "  S3:    "
        Me.Process_3_State_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_3_State_3.UseVisualStyleBackColor = False
        '
        'Process_3_State_4
        '
        Me.Process_3_State_4.AccessibleName = "Process_3_State_4"
        Me.Process_3_State_4.BackColor = System.Drawing.SystemColors.Control
        Me.Process_3_State_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_State_4.Location = New System.Drawing.Point(5, 184)
        Me.Process_3_State_4.Name = "Process_3_State_4"
        Me.Process_3_State_4.Size = New System.Drawing.Size(220, 34)
        Me.Process_3_State_4.TabIndex = 0
        Me.Process_3_State_4.TabStop = False
        Me.Process_3_State_4.Tag = "33"
        Me.Process_3_State_4.Text = "  S4:    "
        Me.Process_3_State_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_3_State_4.UseVisualStyleBackColor = False
        '
        'Process_3_State_5
        '
        Me.Process_3_State_5.AccessibleName = "Process_3_State_5"
        Me.Process_3_State_5.BackColor = System.Drawing.SystemColors.Control
        Me.Process_3_State_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_State_5.Location = New System.Drawing.Point(5, 218)
        Me.Process_3_State_5.Name = "Process_3_State_5"
        Me.Process_3_State_5.Size = New System.Drawing.Size(220, 34)
        Me.Process_3_State_5.TabIndex = 0
        Me.Process_3_State_5.TabStop = False
        Me.Process_3_State_5.Tag = "34"
        Me.Process_3_State_5.Text = "  S5:    "
        Me.Process_3_State_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_3_State_5.UseVisualStyleBackColor = False
        '
        'Process_3_State_6
        '
        Me.Process_3_State_6.AccessibleName = "Process_3_State_6"
        Me.Process_3_State_6.BackColor = System.Drawing.SystemColors.Control
        Me.Process_3_State_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_State_6.Location = New System.Drawing.Point(5, 252)
        Me.Process_3_State_6.Name = "Process_3_State_6"
        Me.Process_3_State_6.Size = New System.Drawing.Size(220, 34)
        Me.Process_3_State_6.TabIndex = 0
        Me.Process_3_State_6.TabStop = False
        Me.Process_3_State_6.Tag = "35"
        Me.Process_3_State_6.Text = "  S6:    "
        Me.Process_3_State_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_3_State_6.UseVisualStyleBackColor = False
        '
        'Process_3_State_0
        '
        Me.Process_3_State_0.AccessibleName = "Process_3_State_0"
        Me.Process_3_State_0.BackColor = System.Drawing.SystemColors.Control
        Me.Process_3_State_0.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_State_0.Location = New System.Drawing.Point(5, 48)
        Me.Process_3_State_0.Name = "Process_3_State_0"
        Me.Process_3_State_0.Size = New System.Drawing.Size(220, 34)
        Me.Process_3_State_0.TabIndex = 0
        Me.Process_3_State_0.TabStop = False
        Me.Process_3_State_0.Tag = "29"
        Me.Process_3_State_0.Text = "  S0:    "
        Me.Process_3_State_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_3_State_0.UseVisualStyleBackColor = False
        '
        'Process_3_State_1
        '
        Me.Process_3_State_1.AccessibleName = "Process_3_State_1"
        Me.Process_3_State_1.BackColor = System.Drawing.SystemColors.Control
        Me.Process_3_State_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_State_1.Location = New System.Drawing.Point(5, 82)
        Me.Process_3_State_1.Name = "Process_3_State_1"
        Me.Process_3_State_1.Size = New System.Drawing.Size(220, 34)
        Me.Process_3_State_1.TabIndex = 0
        Me.Process_3_State_1.TabStop = False
        Me.Process_3_State_1.Tag = "30"
        Me.Process_3_State_1.Text = "  S1:   "
        Me.Process_3_State_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_3_State_1.UseVisualStyleBackColor = False
        '
        'Process_3_Run
        '
        Me.Process_3_Run.AccessibleName = "Process_3_Run,{""running"": false}"
        Me.Process_3_Run.BackColor = System.Drawing.Color.Red
        Me.Process_3_Run.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_3_Run.Location = New System.Drawing.Point(5, 14)
        Me.Process_3_Run.Name = "Process_3_Run"
        Me.Process_3_Run.Size = New System.Drawing.Size(160, 34)
        Me.Process_3_Run.TabIndex = 0
        Me.Process_3_Run.TabStop = False
        Me.Process_3_Run.Tag = "4"
        Me.Process_3_Run.UseVisualStyleBackColor = False
        '
        'Process_5_Group
        '
        Me.Process_5_Group.AccessibleName = "Process_5_Group"
        Me.Process_5_Group.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Process_5_Group.Controls.Add(Me.Process_5_Timer_0_Label)
        Me.Process_5_Group.Controls.Add(Me.Process_5_Timer_0_Value)
        Me.Process_5_Group.Controls.Add(Me.Process_5_Timer_1_Value)
        Me.Process_5_Group.Controls.Add(Me.Process_5_Timer_1_Label)
        Me.Process_5_Group.Controls.Add(Me.Process_5_Timer_2_Value)
        Me.Process_5_Group.Controls.Add(Me.Process_5_Timer_2_Label)
        Me.Process_5_Group.Controls.Add(Me.Process_5_Timer_3_Value)
        Me.Process_5_Group.Controls.Add(Me.Process_5_Timer_3_Label)
        Me.Process_5_Group.Controls.Add(Me.Process_5_Pause)
        Me.Process_5_Group.Controls.Add(Me.Process_5_State_7)
        Me.Process_5_Group.Controls.Add(Me.Process_5_State_2)
        Me.Process_5_Group.Controls.Add(Me.Process_5_State_3)
        Me.Process_5_Group.Controls.Add(Me.Process_5_State_4)
        Me.Process_5_Group.Controls.Add(Me.Process_5_State_5)
        Me.Process_5_Group.Controls.Add(Me.Process_5_State_6)
        Me.Process_5_Group.Controls.Add(Me.Process_5_State_0)
        Me.Process_5_Group.Controls.Add(Me.Process_5_State_1)
        Me.Process_5_Group.Controls.Add(Me.Process_5_Run)
        Me.Process_5_Group.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_Group.Location = New System.Drawing.Point(1172, 255)
        Me.Process_5_Group.Name = "Process_5_Group"
        Me.Process_5_Group.Size = New System.Drawing.Size(230, 445)
        Me.Process_5_Group.TabIndex = 0
        Me.Process_5_Group.TabStop = False
        Me.Process_5_Group.Text = "  Process 5  "
        '
        'Process_5_Timer_0_Label
        '
        Me.Process_5_Timer_0_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_5_Timer_0_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_Timer_0_Label.Location = New System.Drawing.Point(7, 322)
        Me.Process_5_Timer_0_Label.Name = "Process_5_Timer_0_Label"
        Me.Process_5_Timer_0_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_5_Timer_0_Label.TabIndex = 0
        Me.Process_5_Timer_0_Label.Tag = "161"
        Me.Process_5_Timer_0_Label.Text = "  "
        Me.Process_5_Timer_0_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_5_Timer_0_Value
        '
        Me.Process_5_Timer_0_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_5_Timer_0_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_Timer_0_Value.Location = New System.Drawing.Point(152, 322)
        Me.Process_5_Timer_0_Value.Name = "Process_5_Timer_0_Value"
        Me.Process_5_Timer_0_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_5_Timer_0_Value.TabIndex = 0
        Me.Process_5_Timer_0_Value.Text = "00:00:00"
        Me.Process_5_Timer_0_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_5_Timer_1_Value
        '
        Me.Process_5_Timer_1_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_5_Timer_1_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_Timer_1_Value.Location = New System.Drawing.Point(152, 351)
        Me.Process_5_Timer_1_Value.Name = "Process_5_Timer_1_Value"
        Me.Process_5_Timer_1_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_5_Timer_1_Value.TabIndex = 0
        Me.Process_5_Timer_1_Value.Text = "00:00:00"
        Me.Process_5_Timer_1_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_5_Timer_1_Label
        '
        Me.Process_5_Timer_1_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_5_Timer_1_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_Timer_1_Label.Location = New System.Drawing.Point(7, 351)
        Me.Process_5_Timer_1_Label.Name = "Process_5_Timer_1_Label"
        Me.Process_5_Timer_1_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_5_Timer_1_Label.TabIndex = 0
        Me.Process_5_Timer_1_Label.Tag = "162"
        Me.Process_5_Timer_1_Label.Text = "  "
        Me.Process_5_Timer_1_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_5_Timer_2_Value
        '
        Me.Process_5_Timer_2_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_5_Timer_2_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_Timer_2_Value.Location = New System.Drawing.Point(152, 380)
        Me.Process_5_Timer_2_Value.Name = "Process_5_Timer_2_Value"
        Me.Process_5_Timer_2_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_5_Timer_2_Value.TabIndex = 0
        Me.Process_5_Timer_2_Value.Text = "00:00:00"
        Me.Process_5_Timer_2_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_5_Timer_2_Label
        '
        Me.Process_5_Timer_2_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_5_Timer_2_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_Timer_2_Label.Location = New System.Drawing.Point(7, 380)
        Me.Process_5_Timer_2_Label.Name = "Process_5_Timer_2_Label"
        Me.Process_5_Timer_2_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_5_Timer_2_Label.TabIndex = 0
        Me.Process_5_Timer_2_Label.Tag = "163"
        Me.Process_5_Timer_2_Label.Text = "  "
        Me.Process_5_Timer_2_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_5_Timer_3_Value
        '
        Me.Process_5_Timer_3_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_5_Timer_3_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_Timer_3_Value.Location = New System.Drawing.Point(152, 409)
        Me.Process_5_Timer_3_Value.Name = "Process_5_Timer_3_Value"
        Me.Process_5_Timer_3_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_5_Timer_3_Value.TabIndex = 0
        Me.Process_5_Timer_3_Value.Text = "00:00:00"
        Me.Process_5_Timer_3_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_5_Timer_3_Label
        '
        Me.Process_5_Timer_3_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_5_Timer_3_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_Timer_3_Label.Location = New System.Drawing.Point(7, 409)
        Me.Process_5_Timer_3_Label.Name = "Process_5_Timer_3_Label"
        Me.Process_5_Timer_3_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_5_Timer_3_Label.TabIndex = 0
        Me.Process_5_Timer_3_Label.Tag = "164"
        Me.Process_5_Timer_3_Label.Text = "  "
        Me.Process_5_Timer_3_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_5_Pause
        '
        Me.Process_5_Pause.AccessibleName = "Process_5_Pause,{""paused"": false}"
        Me.Process_5_Pause.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Process_5_Pause.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_Pause.Location = New System.Drawing.Point(165, 14)
        Me.Process_5_Pause.Name = "Process_5_Pause"
        Me.Process_5_Pause.Size = New System.Drawing.Size(60, 34)
        Me.Process_5_Pause.TabIndex = 0
        Me.Process_5_Pause.TabStop = False
        Me.Process_5_Pause.Tag = "5"
        Me.Process_5_Pause.Text = "Pause"
        Me.Process_5_Pause.UseVisualStyleBackColor = False
        '
        'Process_5_State_7
        '
        Me.Process_5_State_7.AccessibleName = "Process_5_State_7"
        Me.Process_5_State_7.BackColor = System.Drawing.SystemColors.Control
        Me.Process_5_State_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_State_7.Location = New System.Drawing.Point(5, 286)
        Me.Process_5_State_7.Name = "Process_5_State_7"
        Me.Process_5_State_7.Size = New System.Drawing.Size(220, 34)
        Me.Process_5_State_7.TabIndex = 0
        Me.Process_5_State_7.TabStop = False
        Me.Process_5_State_7.Tag = "124"
        Me.Process_5_State_7.Text = "  S7: "
        Me.Process_5_State_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_5_State_7.UseVisualStyleBackColor = False
        '
        'Process_5_State_2
        '
        Me.Process_5_State_2.AccessibleName = "Process_5_State_2"
        Me.Process_5_State_2.BackColor = System.Drawing.SystemColors.Control
        Me.Process_5_State_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_State_2.Location = New System.Drawing.Point(5, 116)
        Me.Process_5_State_2.Name = "Process_5_State_2"
        Me.Process_5_State_2.Size = New System.Drawing.Size(220, 34)
        Me.Process_5_State_2.TabIndex = 0
        Me.Process_5_State_2.TabStop = False
        Me.Process_5_State_2.Tag = "119"
        Me.Process_5_State_2.Text = "  S2:    "
        Me.Process_5_State_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_5_State_2.UseVisualStyleBackColor = False
        '
        'Process_5_State_3
        '
        Me.Process_5_State_3.AccessibleName = "Process_5_State_3"
        Me.Process_5_State_3.BackColor = System.Drawing.SystemColors.Control
        Me.Process_5_State_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_State_3.Location = New System.Drawing.Point(5, 150)
        Me.Process_5_State_3.Name = "Process_5_State_3"
        Me.Process_5_State_3.Size = New System.Drawing.Size(220, 34)
        Me.Process_5_State_3.TabIndex = 0
        Me.Process_5_State_3.TabStop = False
        Me.Process_5_State_3.Tag = "120"
        Me.Process_5_State_3.Text = "  S3:    "
        Me.Process_5_State_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_5_State_3.UseVisualStyleBackColor = False
        '
        'Process_5_State_4
        '
        Me.Process_5_State_4.AccessibleName = "Process_5_State_4"
        Me.Process_5_State_4.BackColor = System.Drawing.SystemColors.Control
        Me.Process_5_State_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_State_4.Location = New System.Drawing.Point(5, 184)
        Me.Process_5_State_4.Name = "Process_5_State_4"
        Me.Process_5_State_4.Size = New System.Drawing.Size(220, 34)
        Me.Process_5_State_4.TabIndex = 0
        Me.Process_5_State_4.TabStop = False
        Me.Process_5_State_4.Tag = "121"
        Me.Process_5_State_4.Text = "  S4:    "
        Me.Process_5_State_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_5_State_4.UseVisualStyleBackColor = False
        '
        'Process_5_State_5
        '
        Me.Process_5_State_5.AccessibleName = "Process_5_State_5"
        Me.Process_5_State_5.BackColor = System.Drawing.SystemColors.Control
        Me.Process_5_State_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_State_5.Location = New System.Drawing.Point(5, 218)
        Me.Process_5_State_5.Name = "Process_5_State_5"
        Me.Process_5_State_5.Size = New System.Drawing.Size(220, 34)
        Me.Process_5_State_5.TabIndex = 0
        Me.Process_5_State_5.TabStop = False
        Me.Process_5_State_5.Tag = "122"
        Me.Process_5_State_5.Text = "  S5:    "
        Me.Process_5_State_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_5_State_5.UseVisualStyleBackColor = False
        '
        'Process_5_State_6
        '
        Me.Process_5_State_6.AccessibleName = "Process_5_State_6"
        Me.Process_5_State_6.BackColor = System.Drawing.SystemColors.Control
        Me.Process_5_State_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_State_6.Location = New System.Drawing.Point(5, 252)
        Me.Process_5_State_6.Name = "Process_5_State_6"
        Me.Process_5_State_6.Size = New System.Drawing.Size(220, 34)
        Me.Process_5_State_6.TabIndex = 0
        Me.Process_5_State_6.TabStop = False
        Me.Process_5_State_6.Tag = "123"
        Me.Process_5_State_6.Text = "  S6: "
        Me.Process_5_State_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_5_State_6.UseVisualStyleBackColor = False
        '
        'Process_5_State_0
        '
        Me.Process_5_State_0.AccessibleName = "Process_5_State_0"
        Me.Process_5_State_0.BackColor = System.Drawing.SystemColors.Control
        Me.Process_5_State_0.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_State_0.Location = New System.Drawing.Point(5, 48)
        Me.Process_5_State_0.Name = "Process_5_State_0"
        Me.Process_5_State_0.Size = New System.Drawing.Size(220, 34)
        Me.Process_5_State_0.TabIndex = 0
        Me.Process_5_State_0.TabStop = False
        Me.Process_5_State_0.Tag = "117"
        Me.Process_5_State_0.Text = "  S0:    "
        Me.Process_5_State_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_5_State_0.UseVisualStyleBackColor = False
        '
        'Process_5_State_1
        '
        Me.Process_5_State_1.AccessibleName = "Process_5_State_1"
        Me.Process_5_State_1.BackColor = System.Drawing.SystemColors.Control
        Me.Process_5_State_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_State_1.Location = New System.Drawing.Point(5, 82)
        Me.Process_5_State_1.Name = "Process_5_State_1"
        Me.Process_5_State_1.Size = New System.Drawing.Size(220, 34)
        Me.Process_5_State_1.TabIndex = 0
        Me.Process_5_State_1.TabStop = False
        Me.Process_5_State_1.Tag = "118"
        Me.Process_5_State_1.Text = "  S1:    "
        Me.Process_5_State_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_5_State_1.UseVisualStyleBackColor = False
        '
        'Process_5_Run
        '
        Me.Process_5_Run.AccessibleName = "Process_5_Run,{""running"": false}"
        Me.Process_5_Run.BackColor = System.Drawing.Color.Red
        Me.Process_5_Run.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_5_Run.Location = New System.Drawing.Point(5, 14)
        Me.Process_5_Run.Name = "Process_5_Run"
        Me.Process_5_Run.Size = New System.Drawing.Size(160, 34)
        Me.Process_5_Run.TabIndex = 0
        Me.Process_5_Run.TabStop = False
        Me.Process_5_Run.Tag = "106"
        Me.Process_5_Run.UseVisualStyleBackColor = False
        '
        'Process_4_Group
        '
        Me.Process_4_Group.AccessibleName = "Process_4_Group"
        Me.Process_4_Group.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Process_4_Group.Controls.Add(Me.Process_4_Timer_0_Label)
        Me.Process_4_Group.Controls.Add(Me.Process_4_Timer_0_Value)
        Me.Process_4_Group.Controls.Add(Me.Process_4_Timer_1_Value)
        Me.Process_4_Group.Controls.Add(Me.Process_4_Timer_1_Label)
        Me.Process_4_Group.Controls.Add(Me.Process_4_Timer_2_Value)
        Me.Process_4_Group.Controls.Add(Me.Process_4_Timer_2_Label)
        Me.Process_4_Group.Controls.Add(Me.Process_4_Timer_3_Value)
        Me.Process_4_Group.Controls.Add(Me.Process_4_Timer_3_Label)
        Me.Process_4_Group.Controls.Add(Me.Process_4_Pause)
        Me.Process_4_Group.Controls.Add(Me.Process_4_State_7)
        Me.Process_4_Group.Controls.Add(Me.Process_4_State_2)
        Me.Process_4_Group.Controls.Add(Me.Process_4_State_3)
        Me.Process_4_Group.Controls.Add(Me.Process_4_State_4)
        Me.Process_4_Group.Controls.Add(Me.Process_4_State_5)
        Me.Process_4_Group.Controls.Add(Me.Process_4_State_6)
        Me.Process_4_Group.Controls.Add(Me.Process_4_State_0)
        Me.Process_4_Group.Controls.Add(Me.Process_4_State_1)
        Me.Process_4_Group.Controls.Add(Me.Process_4_Run)
        Me.Process_4_Group.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_Group.Location = New System.Drawing.Point(938, 255)
        Me.Process_4_Group.Name = "Process_4_Group"
        Me.Process_4_Group.Size = New System.Drawing.Size(230, 445)
        Me.Process_4_Group.TabIndex = 0
        Me.Process_4_Group.TabStop = False
        Me.Process_4_Group.Text = "  Process 4  "
        '
        'Process_4_Timer_0_Label
        '
        Me.Process_4_Timer_0_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_4_Timer_0_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_Timer_0_Label.Location = New System.Drawing.Point(7, 322)
        Me.Process_4_Timer_0_Label.Name = "Process_4_Timer_0_Label"
        Me.Process_4_Timer_0_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_4_Timer_0_Label.TabIndex = 0
        Me.Process_4_Timer_0_Label.Tag = "157"
        Me.Process_4_Timer_0_Label.Text = "  "
        Me.Process_4_Timer_0_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_4_Timer_0_Value
        '
        Me.Process_4_Timer_0_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_4_Timer_0_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_Timer_0_Value.Location = New System.Drawing.Point(152, 322)
        Me.Process_4_Timer_0_Value.Name = "Process_4_Timer_0_Value"
        Me.Process_4_Timer_0_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_4_Timer_0_Value.TabIndex = 0
        Me.Process_4_Timer_0_Value.Text = "00:00:00"
        Me.Process_4_Timer_0_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_4_Timer_1_Value
        '
        Me.Process_4_Timer_1_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_4_Timer_1_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_Timer_1_Value.Location = New System.Drawing.Point(152, 351)
        Me.Process_4_Timer_1_Value.Name = "Process_4_Timer_1_Value"
        Me.Process_4_Timer_1_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_4_Timer_1_Value.TabIndex = 0
        Me.Process_4_Timer_1_Value.Text = "00:00:00"
        Me.Process_4_Timer_1_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_4_Timer_1_Label
        '
        Me.Process_4_Timer_1_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_4_Timer_1_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_Timer_1_Label.Location = New System.Drawing.Point(7, 351)
        Me.Process_4_Timer_1_Label.Name = "Process_4_Timer_1_Label"
        Me.Process_4_Timer_1_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_4_Timer_1_Label.TabIndex = 0
        Me.Process_4_Timer_1_Label.Tag = "158"
        Me.Process_4_Timer_1_Label.Text = "  "
        Me.Process_4_Timer_1_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_4_Timer_2_Value
        '
        Me.Process_4_Timer_2_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_4_Timer_2_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_Timer_2_Value.Location = New System.Drawing.Point(152, 380)
        Me.Process_4_Timer_2_Value.Name = "Process_4_Timer_2_Value"
        Me.Process_4_Timer_2_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_4_Timer_2_Value.TabIndex = 0
        Me.Process_4_Timer_2_Value.Text = "00:00:00"
        Me.Process_4_Timer_2_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_4_Timer_2_Label
        '
        Me.Process_4_Timer_2_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_4_Timer_2_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_Timer_2_Label.Location = New System.Drawing.Point(7, 380)
        Me.Process_4_Timer_2_Label.Name = "Process_4_Timer_2_Label"
        Me.Process_4_Timer_2_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_4_Timer_2_Label.TabIndex = 0
        Me.Process_4_Timer_2_Label.Tag = "159"
        Me.Process_4_Timer_2_Label.Text = "  "
        Me.Process_4_Timer_2_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_4_Timer_3_Value
        '
        Me.Process_4_Timer_3_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_4_Timer_3_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_Timer_3_Value.Location = New System.Drawing.Point(152, 409)
        Me.Process_4_Timer_3_Value.Name = "Process_4_Timer_3_Value"
        Me.Process_4_Timer_3_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_4_Timer_3_Value.TabIndex = 0
        Me.Process_4_Timer_3_Value.Text = "00:00:00"
        Me.Process_4_Timer_3_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_4_Timer_3_Label
        '
        Me.Process_4_Timer_3_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_4_Timer_3_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_4_Timer_3_Label.Location = New System.Drawing.Point(7, 409)
        Me.Process_4_Timer_3_Label.Name = "Process_4_Timer_3_Label"
        Me.Process_4_Timer_3_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_4_Timer_3_Label.TabIndex = 0
        Me.Process_4_Timer_3_Label.Tag = "160"
        Me.Process_4_Timer_3_Label.Text = "  "
        Me.Process_4_Timer_3_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_4_Pause
        '
        Me.Process_4_Pause.AccessibleName = "Process_4_Pause,{""paused"": false}"
        Me.Process_4_Pause.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Process_4_Pause.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
