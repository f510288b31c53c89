<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmElements
    Inherits System.Windows.Forms.Form

    'Form ersetzt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox_Process0 = New System.Windows.Forms.GroupBox()
        Me.Lbl_Val_Timer_P0_T0 = New System.Windows.Forms.Label()
        Me.Lbl_Txt_Timer_P0_T0 = New System.Windows.Forms.Label()
        Me.Lbl_Val_Timer_P0_T1 = New System.Windows.Forms.Label()
        Me.Lbl_Txt_Timer_P0_T1 = New System.Windows.Forms.Label()
        Me.Lbl_Txt_Timer_P0_T2 = New System.Windows.Forms.Label()
        Me.Lbl_Val_Timer_P0_T2 = New System.Windows.Forms.Label()
        Me.Lbl_Val_Timer_P0_T3 = New System.Windows.Forms.Label()
        Me.Lbl_Txt_Timer_P0_T3 = New System.Windows.Forms.Label()
        Me.Btn_P0_Pause = New System.Windows.Forms.Button()
        Me.Btn_P0_S7 = New System.Windows.Forms.Button()
        Me.Btn_P0_S2 = New System.Windows.Forms.Button()
        Me.Btn_P0_S3 = New System.Windows.Forms.Button()
        Me.Btn_P0_S4 = New System.Windows.Forms.Button()
        Me.Btn_P0_S5 = New System.Windows.Forms.Button()
        Me.Btn_P0_S6 = New System.Windows.Forms.Button()
        Me.Btn_P0_S0 = New System.Windows.Forms.Button()
        Me.Btn_P0_S1 = New System.Windows.Forms.Button()
        Me.Btn_P0_Run = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.GroupBox_Process0.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox_Process0
        '
        Me.GroupBox_Process0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Process0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.GroupBox_Process0.Controls.Add(Me.Lbl_Val_Timer_P0_T0)
        Me.GroupBox_Process0.Controls.Add(Me.Lbl_Txt_Timer_P0_T0)
        Me.GroupBox_Process0.Controls.Add(Me.Lbl_Val_Timer_P0_T1)
        Me.GroupBox_Process0.Controls.Add(Me.Lbl_Txt_Timer_P0_T1)
        Me.GroupBox_Process0.Controls.Add(Me.Lbl_Txt_Timer_P0_T2)
        Me.GroupBox_Process0.Controls.Add(Me.Lbl_Val_Timer_P0_T2)
        Me.GroupBox_Process0.Controls.Add(Me.Lbl_Val_Timer_P0_T3)
        Me.GroupBox_Process0.Controls.Add(Me.Lbl_Txt_Timer_P0_T3)
        Me.GroupBox_Process0.Controls.Add(Me.Btn_P0_Pause)
        Me.GroupBox_Process0.Controls.Add(Me.Btn_P0_S7)
        Me.GroupBox_Process0.Controls.Add(Me.Btn_P0_S2)
        Me.GroupBox_Process0.Controls.Add(Me.Btn_P0_S3)
        Me.GroupBox_Process0.Controls.Add(Me.Btn_P0_S4)
        Me.GroupBox_Process0.Controls.Add(Me.Btn_P0_S5)
        Me.GroupBox_Process0.Controls.Add(Me.Btn_P0_S6)
        Me.GroupBox_Process0.Controls.Add(Me.Btn_P0_S0)
        Me.GroupBox_Process0.Controls.Add(Me.Btn_P0_S1)
        Me.GroupBox_Process0.Controls.Add(Me.Btn_P0_Run)
        Me.GroupBox_Process0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Process0.Location = New System.Drawing.Point(501, 12)
        Me.GroupBox_Process0.Name = "GroupBox_Process0"
        Me.GroupBox_Process0.Size = New System.Drawing.Size(190, 370)
        Me.GroupBox_Process0.TabIndex = 1
        Me.GroupBox_Process0.TabStop = False
        Me.GroupBox_Process0.Text = "  Process 0  "
        Me.GroupBox_Process0.Visible = False
        '
        'Lbl_Val_Timer_P0_T0
        '
        Me.Lbl_Val_Timer_P0_T0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_Val_Timer_P0_T0.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Lbl_Val_Timer_P0_T0.Location = New System.Drawing.Point(130, 262)
        Me.Lbl_Val_Timer_P0_T0.Name = "Lbl_Val_Timer_P0_T0"
        Me.Lbl_Val_Timer_P0_T0.Size = New System.Drawing.Size(55, 24)
        Me.Lbl_Val_Timer_P0_T0.TabIndex = 11
        Me.Lbl_Val_Timer_P0_T0.Text = "00:00:00"
        Me.Lbl_Val_Timer_P0_T0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_Txt_Timer_P0_T0
        '
        Me.Lbl_Txt_Timer_P0_T0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_Txt_Timer_P0_T0.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Txt_Timer_P0_T0.Location = New System.Drawing.Point(7, 262)
        Me.Lbl_Txt_Timer_P0_T0.Name = "Lbl_Txt_Timer_P0_T0"
        Me.Lbl_Txt_Timer_P0_T0.Size = New System.Drawing.Size(120, 24)
        Me.Lbl_Txt_Timer_P0_T0.TabIndex = 10
        Me.Lbl_Txt_Timer_P0_T0.Tag = "67"
        Me.Lbl_Txt_Timer_P0_T0.Text = "  "
        Me.Lbl_Txt_Timer_P0_T0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Val_Timer_P0_T1
        '
        Me.Lbl_Val_Timer_P0_T1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Lbl_Val_Timer_P0_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_Val_Timer_P0_T1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Lbl_Val_Timer_P0_T1.Location = New System.Drawing.Point(130, 288)
        Me.Lbl_Val_Timer_P0_T1.Name = "Lbl_Val_Timer_P0_T1"
        Me.Lbl_Val_Timer_P0_T1.Size = New System.Drawing.Size(55, 24)
        Me.Lbl_Val_Timer_P0_T1.TabIndex = 13
        Me.Lbl_Val_Timer_P0_T1.Text = "00:00:00"
        Me.Lbl_Val_Timer_P0_T1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_Txt_Timer_P0_T1
        '
        Me.Lbl_Txt_Timer_P0_T1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_Txt_Timer_P0_T1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Txt_Timer_P0_T1.Location = New System.Drawing.Point(7, 288)
        Me.Lbl_Txt_Timer_P0_T1.Name = "Lbl_Txt_Timer_P0_T1"
        Me.Lbl_Txt_Timer_P0_T1.Size = New System.Drawing.Size(120, 24)
        Me.Lbl_Txt_Timer_P0_T1.TabIndex = 12
        Me.Lbl_Txt_Timer_P0_T1.Tag = "68"
        Me.Lbl_Txt_Timer_P0_T1.Text = "  "
        Me.Lbl_Txt_Timer_P0_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Txt_Timer_P0_T2
        '
        Me.Lbl_Txt_Timer_P0_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_Txt_Timer_P0_T2.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Txt_Timer_P0_T2.Location = New System.Drawing.Point(7, 314)
        Me.Lbl_Txt_Timer_P0_T2.Name = "Lbl_Txt_Timer_P0_T2"
        Me.Lbl_Txt_Timer_P0_T2.Size = New System.Drawing.Size(120, 24)
        Me.Lbl_Txt_Timer_P0_T2.TabIndex = 14
        Me.Lbl_Txt_Timer_P0_T2.Tag = "69"
        Me.Lbl_Txt_Timer_P0_T2.Text = "  "
        Me.Lbl_Txt_Timer_P0_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Val_Timer_P0_T2
        '
        Me.Lbl_Val_Timer_P0_T2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Lbl_Val_Timer_P0_T2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_Val_Timer_P0_T2.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Lbl_Val_Timer_P0_T2.Location = New System.Drawing.Point(130, 314)
        Me.Lbl_Val_Timer_P0_T2.Name = "Lbl_Val_Timer_P0_T2"
        Me.Lbl_Val_Timer_P0_T2.Size = New System.Drawing.Size(55, 24)
        Me.Lbl_Val_Timer_P0_T2.TabIndex = 15
        Me.Lbl_Val_Timer_P0_T2.Text = "00:00:00"
        Me.Lbl_Val_Timer_P0_T2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_Val_Timer_P0_T3
        '
        Me.Lbl_Val_Timer_P0_T3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Lbl_Val_Timer_P0_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_Val_Timer_P0_T3.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Lbl_Val_Timer_P0_T3.Location = New System.Drawing.Point(130, 340)
        Me.Lbl_Val_Timer_P0_T3.Name = "Lbl_Val_Timer_P0_T3"
        Me.Lbl_Val_Timer_P0_T3.Size = New System.Drawing.Size(55, 24)
        Me.Lbl_Val_Timer_P0_T3.TabIndex = 17
        Me.Lbl_Val_Timer_P0_T3.Text = "00:00:00"
        Me.Lbl_Val_Timer_P0_T3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_Txt_Timer_P0_T3
        '
        Me.Lbl_Txt_Timer_P0_T3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_Txt_Timer_P0_T3.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Txt_Timer_P0_T3.Location = New System.Drawing.Point(7, 340)
        Me.Lbl_Txt_Timer_P0_T3.Name = "Lbl_Txt_Timer_P0_T3"
        Me.Lbl_Txt_Timer_P0_T3.Size = New System.Drawing.Size(120, 24)
        Me.Lbl_Txt_Timer_P0_T3.TabIndex = 16
        Me.Lbl_Txt_Timer_P0_T3.Tag = "70"
        Me.Lbl_Txt_Timer_P0_T3.Text = "  "
        Me.Lbl_Txt_Timer_P0_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_P0_Pause
        '
        Me.Btn_P0_Pause.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn_P0_Pause.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_P0_Pause.Location = New System.Drawing.Point(135, 16)
        Me.Btn_P0_Pause.Name = "Btn_P0_Pause"
        Me.Btn_P0_Pause.Size = New System.Drawing.Size(50, 27)
        Me.Btn_P0_Pause.TabIndex = 9
        Me.Btn_P0_Pause.Tag = "0"
        Me.Btn_P0_Pause.Text = "Pause"
        Me.Btn_P0_Pause.UseVisualStyleBackColor = False
        '
        'Btn_P0_S7
        '
        Me.Btn_P0_S7.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_P0_S7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_P0_S7.Location = New System.Drawing.Point(5, 232)
        Me.Btn_P0_S7.Name = "Btn_P0_S7"
        Me.Btn_P0_S7.Size = New System.Drawing.Size(180, 27)
        Me.Btn_P0_S7.TabIndex = 8
        Me.Btn_P0_S7.Tag = "12"
        Me.Btn_P0_S7.Text = "  S7:    "
        Me.Btn_P0_S7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_P0_S7.UseVisualStyleBackColor = False
        '
        'Btn_P0_S2
        '
        Me.Btn_P0_S2.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_P0_S2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_P0_S2.Location = New System.Drawing.Point(4, 97)
        Me.Btn_P0_S2.Name = "Btn_P0_S2"
        Me.Btn_P0_S2.Size = New System.Drawing.Size(180, 27)
        Me.Btn_P0_S2.TabIndex = 7
        Me.Btn_P0_S2.Tag = "7"
        Me.Btn_P0_S2.Text = "  S2:    "
        Me.Btn_P0_S2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_P0_S2.UseVisualStyleBackColor = False
        '
        'Btn_P0_S3
        '
        Me.Btn_P0_S3.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_P0_S3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_P0_S3.Location = New System.Drawing.Point(4, 124)
        Me.Btn_P0_S3.Name = "Btn_P0_S3"
        Me.Btn_P0_S3.Size = New System.Drawing.Size(180, 27)
        Me.Btn_P0_S3.TabIndex = 6
        Me.Btn_P0_S3.Tag = "8"
        Me.Btn_P0_S3.Text = "  S3:    "
        Me.Btn_P0_S3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_P0_S3.UseVisualStyleBackColor = False
        '
        'Btn_P0_S4
        '
        Me.Btn_P0_S4.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_P0_S4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_P0_S4.Location = New System.Drawing.Point(4, 151)
        Me.Btn_P0_S4.Name = "Btn_P0_S4"
        Me.Btn_P0_S4.Size = New System.Drawing.Size(180, 27)
        Me.Btn_P0_S4.TabIndex = 5
        Me.Btn_P0_S4.Tag = "9"
        Me.Btn_P0_S4.Text = "  S4:    "
        Me.Btn_P0_S4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_P0_S4.UseVisualStyleBackColor = False
        '
        'Btn_P0_S5
        '
        Me.Btn_P0_S5.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_P0_S5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_P0_S5.Location = New System.Drawing.Point(5, 178)
        Me.Btn_P0_S5.Name = "Btn_P0_S5"
        Me.Btn_P0_S5.Size = New System.Drawing.Size(180, 27)
        Me.Btn_P0_S5.TabIndex = 4
        Me.Btn_P0_S5.Tag = "10"
        Me.Btn_P0_S5.Text = "  S5:    "
        Me.Btn_P0_S5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_P0_S5.UseVisualStyleBackColor = False
        '
        'Btn_P0_S6
        '
        Me.Btn_P0_S6.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_P0_S6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_P0_S6.Location = New System.Drawing.Point(5, 205)
        Me.Btn_P0_S6.Name = "Btn_P0_S6"
        Me.Btn_P0_S6.Size = New System.Drawing.Size(180, 27)
        Me.Btn_P0_S6.TabIndex = 3
        Me.Btn_P0_S6.Tag = "11"
        Me.Btn_P0_S6.Text = "  S6: "
        Me.Btn_P0_S6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_P0_S6.UseVisualStyleBackColor = False
        '
        'Btn_P0_S0
        '
        Me.Btn_P0_S0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn_P0_S0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_P0_S0.ForeColor = System.Drawing.Color.Black
        Me.Btn_P0_S0.Location = New System.Drawing.Point(5, 43)
        Me.Btn_P0_S0.Name = "Btn_P0_S0"
        Me.Btn_P0_S0.Size = New System.Drawing.Size(180, 27)
        Me.Btn_P0_S0.TabIndex = 2
        Me.Btn_P0_S0.Tag = "5"
        Me.Btn_P0_S0.Text = "  S0:    0000000000000000"
        Me.Btn_P0_S0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_P0_S0.UseVisualStyleBackColor = False
        '
        'Btn_P0_S1
        '
        Me.Btn_P0_S1.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_P0_S1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_P0_S1.Location = New System.Drawing.Point(5, 70)
        Me.Btn_P0_S1.Name = "Btn_P0_S1"
        Me.Btn_P0_S1.Size = New System.Drawing.Size(180, 27)
        Me.Btn_P0_S1.TabIndex = 1
        Me.Btn_P0_S1.Tag = "6"
        Me.Btn_P0_S1.Text = "  S1:    "
        Me.Btn_P0_S1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_P0_S1.UseVisualStyleBackColor = False
        '
        'Btn_P0_Run
        '
        Me.Btn_P0_Run.BackColor = System.Drawing.Color.Red
        Me.Btn_P0_Run.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_P0_Run.Location = New System.Drawing.Point(5, 16)
        Me.Btn_P0_Run.Name = "Btn_P0_Run"
        Me.Btn_P0_Run.Size = New System.Drawing.Size(130, 27)
        Me.Btn_P0_Run.TabIndex = 0
        Me.Btn_P0_Run.Tag = "1"
        Me.Btn_P0_Run.Text = "9999999999999999"
        Me.Btn_P0_Run.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Controls.Add(Me.Button12)
        Me.GroupBox2.Controls.Add(Me.Button13)
        Me.GroupBox2.Controls.Add(Me.Button14)
        Me.GroupBox2.Controls.Add(Me.Button15)
        Me.GroupBox2.Controls.Add(Me.Button16)
        Me.GroupBox2.Controls.Add(Me.Button17)
        Me.GroupBox2.Controls.Add(Me.Button18)
        Me.GroupBox2.Controls.Add(Me.Button19)
        Me.GroupBox2.Controls.Add(Me.Button20)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(230, 460)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "  Process 0  "
        Me.GroupBox2.Visible = False
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(152, 332)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 30)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "00:00:00"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(7, 332)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(144, 30)
        Me.Label10.TabIndex = 10
        Me.Label10.Tag = "67"
        Me.Label10.Text = "  "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(152, 362)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 31)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "00:00:00"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(7, 362)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(144, 30)
        Me.Label12.TabIndex = 12
        Me.Label12.Tag = "68"
        Me.Label12.Text = "  "
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 392)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(144, 30)
        Me.Label13.TabIndex = 14
        Me.Label13.Tag = "69"
        Me.Label13.Text = "  "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(152, 392)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 30)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "00:00:00"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(152, 422)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 30)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "00:00:00"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(7, 422)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(144, 30)
        Me.Label16.TabIndex = 16
        Me.Label16.Tag = "70"
        Me.Label16.Text = "  "
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button11
        '
        Me.Button11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(165, 13)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(60, 36)
        Me.Button11.TabIndex = 9
        Me.Button11.Tag = "0"
        Me.Button11.Text = "Pause"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button12.BackColor = System.Drawing.SystemColors.Control
        Me.Button12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(5, 293)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(220, 36)
        Me.Button12.TabIndex = 8
        Me.Button12.Tag = "12"
        Me.Button12.Text = "  S7:    "
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button13.BackColor = System.Drawing.SystemColors.Control
        Me.Button13.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(5, 118)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(220, 34)
        Me.Button13.TabIndex = 7
        Me.Button13.Tag = "7"
        Me.Button13.Text = "  S2:    "
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button14.BackColor = System.Drawing.SystemColors.Control
        Me.Button14.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(5, 153)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(220, 36)
        Me.Button14.TabIndex = 6
        Me.Button14.Tag = "8"
        Me.Button14.Text = "  S3:    "
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button15.BackColor = System.Drawing.SystemColors.Control
        Me.Button15.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(5, 188)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(220, 36)
        Me.Button15.TabIndex = 5
        Me.Button15.Tag = "9"
        Me.Button15.Text = "  S4:    "
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button16.BackColor = System.Drawing.SystemColors.Control
        Me.Button16.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(5, 223)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(220, 36)
        Me.Button16.TabIndex = 4
        Me.Button16.Tag = "10"
        Me.Button16.Text = "  S5:    "
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(5, 258)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(220, 36)
        Me.Button17.TabIndex = 3
        Me.Button17.Tag = "11"
        Me.Button17.Text = "  S6: "
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button18.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.Black
        Me.Button18.Location = New System.Drawing.Point(5, 48)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(220, 36)
        Me.Button18.TabIndex = 2
        Me.Button18.Tag = "5"
        Me.Button18.Text = "  S0:    "
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button19.BackColor = System.Drawing.SystemColors.Control
        Me.Button19.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(5, 83)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(220, 36)
        Me.Button19.TabIndex = 1
        Me.Button19.Tag = "6"
        Me.Button19.Text = "  S1:    "
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button20.BackColor = System.Drawing.Color.Red
        Me.Button20.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(5, 13)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(160, 36)
        Me.Button20.TabIndex = 0
        Me.Button20.Tag = "1"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Button21)
        Me.GroupBox3.Controls.Add(Me.Button22)
        Me.GroupBox3.Controls.Add(Me.Button23)
        Me.GroupBox3.Controls.Add(Me.Button24)
        Me.GroupBox3.Controls.Add(Me.Button25)
        Me.GroupBox3.Controls.Add(Me.Button26)
        Me.GroupBox3.Controls.Add(Me.Button27)
        Me.GroupBox3.Controls.Add(Me.Button28)
        Me.GroupBox3.Controls.Add(Me.Button29)
        Me.GroupBox3.Controls.Add(Me.Button30)
        Me.GroupBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(269, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(210, 405)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "  Process 0  "
        Me.GroupBox3.Visible = False
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label17.Location = New System.Drawing.Point(149, 279)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(55, 28)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "00:00:00"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label18.Location = New System.Drawing.Point(8, 279)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(138, 28)
        Me.Label18.TabIndex = 10
        Me.Label18.Tag = "67"
        Me.Label18.Text = "  "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label19.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(149, 309)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 28)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "00:00:00"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label20.Location = New System.Drawing.Point(8, 309)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(138, 28)
        Me.Label20.TabIndex = 12
        Me.Label20.Tag = "68"
        Me.Label20.Text = "  "
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label21.Location = New System.Drawing.Point(8, 339)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(138, 28)
        Me.Label21.TabIndex = 14
        Me.Label21.Tag = "69"
        Me.Label21.Text = "  "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label22.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label22.Location = New System.Drawing.Point(149, 339)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 28)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "00:00:00"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label23.Location = New System.Drawing.Point(149, 369)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(55, 28)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "00:00:00"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label24.Location = New System.Drawing.Point(8, 369)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(138, 28)
        Me.Label24.TabIndex = 16
        Me.Label24.Tag = "70"
        Me.Label24.Text = "  "
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button21
        '
        Me.Button21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button21.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Button21.Location = New System.Drawing.Point(156, 14)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(50, 30)
        Me.Button21.TabIndex = 9
        Me.Button21.Tag = "0"
        Me.Button21.Text = "Pause"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button22.BackColor = System.Drawing.SystemColors.Control
        Me.Button22.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button22.Location = New System.Drawing.Point(5, 246)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(200, 30)
        Me.Button22.TabIndex = 8
        Me.Button22.Tag = "12"
        Me.Button22.Text = "  S7:    "
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button23.BackColor = System.Drawing.SystemColors.Control
        Me.Button23.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button23.Location = New System.Drawing.Point(5, 101)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(200, 30)
        Me.Button23.TabIndex = 7
        Me.Button23.Tag = "7"
        Me.Button23.Text = "  S2:    "
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button24.BackColor = System.Drawing.SystemColors.Control
        Me.Button24.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button24.Location = New System.Drawing.Point(5, 130)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(200, 30)
        Me.Button24.TabIndex = 6
        Me.Button24.Tag = "8"
        Me.Button24.Text = "  S3:    "
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button25.BackColor = System.Drawing.SystemColors.Control
        Me.Button25.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button25.Location = New System.Drawing.Point(5, 159)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(200, 30)
        Me.Button25.TabIndex = 5
        Me.Button25.Tag = "9"
        Me.Button25.Text = "  S4:    "
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button26.BackColor = System.Drawing.SystemColors.Control
        Me.Button26.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button26.Location = New System.Drawing.Point(5, 188)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(200, 30)
        Me.Button26.TabIndex = 4
        Me.Button26.Tag = "10"
        Me.Button26.Text = "  S5:    "
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button27.BackColor = System.Drawing.SystemColors.Control
        Me.Button27.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button27.Location = New System.Drawing.Point(5, 217)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(200, 30)
        Me.Button27.TabIndex = 3
        Me.Button27.Tag = "11"
        Me.Button27.Text = "  S6: "
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button28.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button28.ForeColor = System.Drawing.Color.Black
        Me.Button28.Location = New System.Drawing.Point(5, 43)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(200, 30)
        Me.Button28.TabIndex = 2
        Me.Button28.Tag = "5"
        Me.Button28.Text = "  S0:    "
        Me.Button28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button29.BackColor = System.Drawing.SystemColors.Control
        Me.Button29.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button29.Location = New System.Drawing.Point(5, 72)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(200, 30)
        Me.Button29.TabIndex = 1
        Me.Button29.Tag = "6"
        Me.Button29.Text = "  S1:    "
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button30.BackColor = System.Drawing.Color.Red
        Me.Button30.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button30.Location = New System.Drawing.Point(5, 14)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(150, 30)
        Me.Button30.TabIndex = 0
        Me.Button30.Tag = "1"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'FrmElements
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1193, 626)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox_Process0)
        Me.Name = "FrmElements"
        Me.Text = "FrmElements"
        Me.GroupBox_Process0.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox_Process0 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Val_Timer_P0_T0 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt_Timer_P0_T0 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Val_Timer_P0_T1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt_Timer_P0_T1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt_Timer_P0_T2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Val_Timer_P0_T2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Val_Timer_P0_T3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Txt_Timer_P0_T3 As System.Windows.Forms.Label
    Friend WithEvents Btn_P0_Pause As System.Windows.Forms.Button
    Friend WithEvents Btn_P0_S7 As System.Windows.Forms.Button
    Friend WithEvents Btn_P0_S2 As System.Windows.Forms.Button
    Friend WithEvents Btn_P0_S3 As System.Windows.Forms.Button
    Friend WithEvents Btn_P0_S4 As System.Windows.Forms.Button
    Friend WithEvents Btn_P0_S5 As System.Windows.Forms.Button
    Friend WithEvents Btn_P0_S6 As System.Windows.Forms.Button
    Friend WithEvents Btn_P0_S0 As System.Windows.Forms.Button
    Friend WithEvents Btn_P0_S1 As System.Windows.Forms.Button
    Friend WithEvents Btn_P0_Run As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
End Class
