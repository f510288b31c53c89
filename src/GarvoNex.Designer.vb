Partial Class GarvoNex
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Process_0_Group = New System.Windows.Forms.GroupBox()
        Me.Process_0_Timer_0_Value = New System.Windows.Forms.Label()
        Me.Process_0_Timer_0_Label = New System.Windows.Forms.Label()
        Me.Process_0_Timer_1_Value = New System.Windows.Forms.Label()
        Me.Process_0_Timer_1_Label = New System.Windows.Forms.Label()
        Me.Process_0_Timer_2_Label = New System.Windows.Forms.Label()
        Me.Process_0_Timer_2_Value = New System.Windows.Forms.Label()
        Me.Process_0_Timer_3_Value = New System.Windows.Forms.Label()
        Me.Process_0_Timer_3_Label = New System.Windows.Forms.Label()
        Me.Process_0_Pause = New System.Windows.Forms.Button()
        Me.Process_0_State_7 = New System.Windows.Forms.Button()
        Me.Process_0_State_2 = New System.Windows.Forms.Button()
        Me.Process_0_State_3 = New System.Windows.Forms.Button()
        Me.Process_0_State_4 = New System.Windows.Forms.Button()
        Me.Process_0_State_5 = New System.Windows.Forms.Button()
        Me.Process_0_State_6 = New System.Windows.Forms.Button()
        Me.Process_0_State_0 = New System.Windows.Forms.Button()
        Me.Process_0_State_1 = New System.Windows.Forms.Button()
        Me.Process_0_Run = New System.Windows.Forms.Button()
        Me.Process_1_Group = New System.Windows.Forms.GroupBox()
        Me.Process_1_Timer_0_Label = New System.Windows.Forms.Label()
        Me.Process_1_Timer_0_Value = New System.Windows.Forms.Label()
        Me.Process_1_Timer_1_Value = New System.Windows.Forms.Label()
        Me.Process_1_Timer_1_Label = New System.Windows.Forms.Label()
        Me.Process_1_Timer_2_Label = New System.Windows.Forms.Label()
        Me.Process_1_Timer_2_Value = New System.Windows.Forms.Label()
        Me.Process_1_Timer_3_Value = New System.Windows.Forms.Label()
        Me.Process_1_Timer_3_Label = New System.Windows.Forms.Label()
        Me.Process_1_Pause = New System.Windows.Forms.Button()
        Me.Process_1_State_7 = New System.Windows.Forms.Button()
        Me.Process_1_State_2 = New System.Windows.Forms.Button()
        Me.Process_1_State_3 = New System.Windows.Forms.Button()
        Me.Process_1_State_4 = New System.Windows.Forms.Button()
        Me.Process_1_State_5 = New System.Windows.Forms.Button()
        Me.Process_1_State_6 = New System.Windows.Forms.Button()
        Me.Process_1_State_0 = New System.Windows.Forms.Button()
        Me.Process_1_State_1 = New System.Windows.Forms.Button()
        Me.Process_1_Run = New System.Windows.Forms.Button()
        Me.Process_2_Group = New System.Windows.Forms.GroupBox()
        Me.Process_2_Timer_0_Label = New System.Windows.Forms.Label()
        Me.Process_2_Timer_0_Value = New System.Windows.Forms.Label()
        Me.Process_2_Timer_1_Value = New System.Windows.Forms.Label()
        Me.Process_2_Timer_1_Label = New System.Windows.Forms.Label()
        Me.Process_2_Timer_2_Label = New System.Windows.Forms.Label()
        Me.Process_2_Timer_2_Value = New System.Windows.Forms.Label()
        Me.Process_2_Timer_3_Value = New System.Windows.Forms.Label()
        Me.Process_2_Timer_3_Label = New System.Windows.Forms.Label()
        Me.Process_2_Pause = New System.Windows.Forms.Button()
        Me.Process_2_State_7 = New System.Windows.Forms.Button()
        Me.Process_2_State_2 = New System.Windows.Forms.Button()
        Me.Process_2_State_3 = New System.Windows.Forms.Button()
        Me.Process_2_State_4 = New System.Windows.Forms.Button()
        Me.Process_2_State_5 = New System.Windows.Forms.Button()
        Me.Process_2_State_6 = New System.Windows.Forms.Button()
        Me.Process_2_State_0 = New System.Windows.Forms.Button()
        Me.Process_2_State_1 = New System.Windows.Forms.Button()
        Me.Process_2_Run = New System.Windows.Forms.Button()
        Me.Process_3_Group = New System.Windows.Forms.GroupBox()
        Me.Process_3_Timer_0_Label = New System.Windows.Forms.Label()
        Me.Process_3_Timer_0_Value = New System.Windows.Forms.Label()
        Me.Process_3_Timer_1_Value = New System.Windows.Forms.Label()
        Me.Process_3_Timer_1_Label = New System.Windows.Forms.Label()
        Me.Process_3_Timer_2_Label = New System.Windows.Forms.Label()
        Me.Process_3_Timer_2_Value = New System.Windows.Forms.Label()
        Me.Process_3_Timer_3_Value = New System.Windows.Forms.Label()
        Me.Process_3_Timer_3_Label = New System.Windows.Forms.Label()
        Me.Process_3_Pause = New System.Windows.Forms.Button()
        Me.Process_3_State_7 = New System.Windows.Forms.Button()
        Me.Process_3_State_2 = New System.Windows.Forms.Button()
        Me.Process_3_State_3 = New System.Windows.Forms.Button()
        Me.Process_3_State_4 = New System.Windows.Forms.Button()
        Me.Process_3_State_5 = New System.Windows.Forms.Button()
        Me.Process_3_State_6 = New System.Windows.Forms.Button()
        Me.Process_3_State_0 = New System.Windows.Forms.Button()
        Me.Process_3_State_1 = New System.Windows.Forms.Button()
        Me.Process_3_Run = New System.Windows.Forms.Button()
        Me.Process_5_Group = New System.Windows.Forms.GroupBox()
        Me.Process_5_Timer_0_Label = New System.Windows.Forms.Label()
        Me.Process_5_Timer_0_Value = New System.Windows.Forms.Label()
        Me.Process_5_Timer_1_Value = New System.Windows.Forms.Label()
        Me.Process_5_Timer_1_Label = New System.Windows.Forms.Label()
        Me.Process_5_Timer_2_Value = New System.Windows.Forms.Label()
        Me.Process_5_Timer_2_Label = New System.Windows.Forms.Label()
        Me.Process_5_Timer_3_Value = New System.Windows.Forms.Label()
        Me.Process_5_Timer_3_Label = New System.Windows.Forms.Label()
        Me.Process_5_Pause = New System.Windows.Forms.Button()
        Me.Process_5_State_7 = New System.Windows.Forms.Button()
        Me.Process_5_State_2 = New System.Windows.Forms.Button()
        Me.Process_5_State_3 = New System.Windows.Forms.Button()
        Me.Process_5_State_4 = New System.Windows.Forms.Button()
        Me.Process_5_State_5 = New System.Windows.Forms.Button()
        Me.Process_5_State_6 = New System.Windows.Forms.Button()
        Me.Process_5_State_0 = New System.Windows.Forms.Button()
        Me.Process_5_State_1 = New System.Windows.Forms.Button()
        Me.Process_5_Run = New System.Windows.Forms.Button()
        Me.Process_4_Group = New System.Windows.Forms.GroupBox()
        Me.Process_4_Timer_0_Label = New System.Windows.Forms.Label()
        Me.Process_4_Timer_0_Value = New System.Windows.Forms.Label()
        Me.Process_4_Timer_1_Value = New System.Windows.Forms.Label()
        Me.Process_4_Timer_1_Label = New System.Windows.Forms.Label()
        Me.Process_4_Timer_2_Value = New System.Windows.Forms.Label()
        Me.Process_4_Timer_2_Label = New System.Windows.Forms.Label()
        Me.Process_4_Timer_3_Value = New System.Windows.Forms.Label()
        Me.Process_4_Timer_3_Label = New System.Windows.Forms.Label()
        Me.Process_4_Pause = New System.Windows.Forms.Button()
        Me.Process_4_State_7 = New System.Windows.Forms.Button()
        Me.Process_4_State_2 = New System.Windows.Forms.Button()
        Me.Process_4_State_3 = New System.Windows.Forms.Button()
        Me.Process_4_State_4 = New System.Windows.Forms.Button()
        Me.Process_4_State_5 = New System.Windows.Forms.Button()
        Me.Process_4_State_6 = New System.Windows.Forms.Button()
        Me.Process_4_State_0 = New System.Windows.Forms.Button()
        Me.Process_4_State_1 = New System.Windows.Forms.Button()
        Me.Process_4_Run = New System.Windows.Forms.Button()
        Me.Out_9_Button = New System.Windows.Forms.Button()
        Me.Out_6_Button = New System.Windows.Forms.Button()
        Me.Out_12_Button = New System.Windows.Forms.Button()
        Me.Out_7_Button = New System.Windows.Forms.Button()
        Me.Out_10_Button = New System.Windows.Forms.Button()
        Me.Out_13_Button = New System.Windows.Forms.Button()
        Me.Out_14_Button = New System.Windows.Forms.Button()
        Me.Out_8_Button = New System.Windows.Forms.Button()
        Me.Out_11_Button = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Tab_Control = New System.Windows.Forms.TabPage()
        Me.Out_0_Button = New System.Windows.Forms.Button()
        Me.Out_1_Button = New System.Windows.Forms.Button()
        Me.Out_2_Button = New System.Windows.Forms.Button()
        Me.Device_Build = New System.Windows.Forms.Label()
        Me.Device_Version = New System.Windows.Forms.Label()
        Me.Device_Type = New System.Windows.Forms.Label()
        Me.Din_7_Button = New System.Windows.Forms.Button()
        Me.Din_6_Button = New System.Windows.Forms.Button()
        Me.Din_5_Button = New System.Windows.Forms.Button()
        Me.Din_4_Button = New System.Windows.Forms.Button()
        Me.Din_3_Button = New System.Windows.Forms.Button()
        Me.Din_2_Button = New System.Windows.Forms.Button()
        Me.Din_1_Button = New System.Windows.Forms.Button()
        Me.Din_0_Button = New System.Windows.Forms.Button()
        Me.Alarm_Button = New System.Windows.Forms.Button()
        Me.Setpoint_4_Panel = New System.Windows.Forms.Panel()
        Me.Setpoint_4_Label = New System.Windows.Forms.Label()
        Me.Setpoint_4_Value = New System.Windows.Forms.Label()
        Me.Setpoint_3_Panel = New System.Windows.Forms.Panel()
        Me.Setpoint_3_Label = New System.Windows.Forms.Label()
        Me.Setpoint_3_Value = New System.Windows.Forms.Label()
        Me.Setpoint_2_Panel = New System.Windows.Forms.Panel()
        Me.Setpoint_2_Label = New System.Windows.Forms.Label()
        Me.Setpoint_2_Value = New System.Windows.Forms.Label()
        Me.Setpoint_6_Panel = New System.Windows.Forms.Panel()
        Me.Setpoint_6_Label = New System.Windows.Forms.Label()
        Me.Setpoint_6_Value = New System.Windows.Forms.Label()
        Me.Setpoint_7_Panel = New System.Windows.Forms.Panel()
        Me.Setpoint_7_Label = New System.Windows.Forms.Label()
        Me.Setpoint_7_Value = New System.Windows.Forms.Label()
        Me.Setpoint_5_Panel = New System.Windows.Forms.Panel()
        Me.Setpoint_5_Label = New System.Windows.Forms.Label()
        Me.Setpoint_5_Value = New System.Windows.Forms.Label()
        Me.Temperature_7_Panel = New System.Windows.Forms.Panel()
        Me.Temperature_7_Label = New System.Windows.Forms.Label()
        Me.Temperature_7_Value = New System.Windows.Forms.Label()
        Me.Temperature_6_Panel = New System.Windows.Forms.Panel()
        Me.Temperature_6_Label = New System.Windows.Forms.Label()
        Me.Temperature_6_Value = New System.Windows.Forms.Label()
        Me.Temperature_5_Panel = New System.Windows.Forms.Panel()
        Me.Temperature_5_Label = New System.Windows.Forms.Label()
        Me.Temperature_5_Value = New System.Windows.Forms.Label()
        Me.Temperature_4_Panel = New System.Windows.Forms.Panel()
        Me.Temperature_4_Label = New System.Windows.Forms.Label()
        Me.Temperature_4_Value = New System.Windows.Forms.Label()
        Me.Out_16_Button = New System.Windows.Forms.Button()
        Me.Out_15_Button = New System.Windows.Forms.Button()
        Me.Temperature_3_Panel = New System.Windows.Forms.Panel()
        Me.Temperature_3_Label = New System.Windows.Forms.Label()
        Me.Temperature_3_Value = New System.Windows.Forms.Label()
        Me.Temperature_2_Panel = New System.Windows.Forms.Panel()
        Me.Temperature_2_Label = New System.Windows.Forms.Label()
        Me.Temperature_2_Value = New System.Windows.Forms.Label()
        Me.Process_7_Group = New System.Windows.Forms.GroupBox()
        Me.Process_7_Timer_0_Label = New System.Windows.Forms.Label()
        Me.Process_7_Timer_0_Value = New System.Windows.Forms.Label()
        Me.Process_7_Timer_1_Value = New System.Windows.Forms.Label()
        Me.Process_7_Timer_1_Label = New System.Windows.Forms.Label()
        Me.Process_7_Timer_2_Value = New System.Windows.Forms.Label()
        Me.Process_7_Timer_2_Label = New System.Windows.Forms.Label()
        Me.Process_7_Timer_3_Value = New System.Windows.Forms.Label()
        Me.Process_7_Timer_3_Label = New System.Windows.Forms.Label()
        Me.Process_7_Pause = New System.Windows.Forms.Button()
        Me.Process_7_State_7 = New System.Windows.Forms.Button()
        Me.Process_7_State_2 = New System.Windows.Forms.Button()
        Me.Process_7_State_3 = New System.Windows.Forms.Button()
        Me.Process_7_State_4 = New System.Windows.Forms.Button()
        Me.Process_7_State_5 = New System.Windows.Forms.Button()
        Me.Process_7_State_6 = New System.Windows.Forms.Button()
        Me.Process_7_State_0 = New System.Windows.Forms.Button()
        Me.Process_7_State_1 = New System.Windows.Forms.Button()
        Me.Process_7_Run = New System.Windows.Forms.Button()
        Me.Process_6_Group = New System.Windows.Forms.GroupBox()
        Me.Process_6_Timer_0_Label = New System.Windows.Forms.Label()
        Me.Process_6_Timer_0_Value = New System.Windows.Forms.Label()
        Me.Process_6_Timer_1_Value = New System.Windows.Forms.Label()
        Me.Process_6_Timer_1_Label = New System.Windows.Forms.Label()
        Me.Process_6_Timer_2_Value = New System.Windows.Forms.Label()
        Me.Process_6_Timer_2_Label = New System.Windows.Forms.Label()
        Me.Process_6_Timer_3_Value = New System.Windows.Forms.Label()
        Me.Process_6_Timer_3_Label = New System.Windows.Forms.Label()
        Me.Process_6_Pause = New System.Windows.Forms.Button()
        Me.Process_6_State_7 = New System.Windows.Forms.Button()
        Me.Process_6_State_2 = New System.Windows.Forms.Button()
        Me.Process_6_State_3 = New System.Windows.Forms.Button()
        Me.Process_6_State_4 = New System.Windows.Forms.Button()
        Me.Process_6_State_5 = New System.Windows.Forms.Button()
        Me.Process_6_State_6 = New System.Windows.Forms.Button()
        Me.Process_6_State_0 = New System.Windows.Forms.Button()
        Me.Process_6_State_1 = New System.Windows.Forms.Button()
        Me.Process_6_Run = New System.Windows.Forms.Button()
        Me.Setpoint_1_Panel = New System.Windows.Forms.Panel()
        Me.Setpoint_1_Label = New System.Windows.Forms.Label()
        Me.Setpoint_1_Value = New System.Windows.Forms.Label()
        Me.Temperature_1_Panel = New System.Windows.Forms.Panel()
        Me.Temperature_1_Label = New System.Windows.Forms.Label()
        Me.Temperature_1_Value = New System.Windows.Forms.Label()
        Me.Setpoint_0_Panel = New System.Windows.Forms.Panel()
        Me.Setpoint_0_Label = New System.Windows.Forms.Label()
        Me.Setpoint_0_Value = New System.Windows.Forms.Label()
        Me.Temperature_0_Panel = New System.Windows.Forms.Panel()
        Me.Temperature_0_Label = New System.Windows.Forms.Label()
        Me.Temperature_0_Value = New System.Windows.Forms.Label()
        Me.Out_17_Button = New System.Windows.Forms.Button()
        Me.Out_5_Button = New System.Windows.Forms.Button()
        Me.Out_4_Button = New System.Windows.Forms.Button()
        Me.Out_3_Button = New System.Windows.Forms.Button()
        Me.Device_Name = New System.Windows.Forms.Label()
        Me.Image_1_Button = New System.Windows.Forms.Button()
        Me.Image_2_Button = New System.Windows.Forms.Button()
        Me.Image_3_Button = New System.Windows.Forms.Button()
        Me.Tab_Setup = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Btn_About = New System.Windows.Forms.Button()
        Me.DataGridView_Settings = New System.Windows.Forms.DataGridView()
        Me.Lbl_Password = New System.Windows.Forms.Label()
        Me.Lbl_Username = New System.Windows.Forms.Label()
        Me.Btn_Finder = New System.Windows.Forms.Button()
        Me.Lbl_IP_Address = New System.Windows.Forms.Label()
        Me.CB_EnableObjectCustomization = New System.Windows.Forms.CheckBox()
        Me.TextBox_Password = New System.Windows.Forms.TextBox()
        Me.TextBox_Username = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_IP_Address = New System.Windows.Forms.TextBox()
        Me.Btn_Refresh_Names = New System.Windows.Forms.Button()
        Me.NumUpDn_Poll_Interval = New System.Windows.Forms.NumericUpDown()
        Me.ListBox_Msg_Queue = New System.Windows.Forms.ListBox()
        Me.GroupBox_FENRATRA_Info = New System.Windows.Forms.GroupBox()
        Me.DataGridView_Controllers = New System.Windows.Forms.DataGridView()
        Me.Unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitEnabled = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IP_Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Version = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Build = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Port = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Username = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Password = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Probes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Inputs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Outputs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lbl_LayoutFile = New System.Windows.Forms.Label()
        Me.TB_XML_File = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Btn_XML_File = New System.Windows.Forms.Button()
        Me.Tab_Data = New System.Windows.Forms.TabPage()
        Me.DataGridView_Layout = New System.Windows.Forms.DataGridView()
        Me.Obj_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Obj_Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sTag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FENRATRA_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FENRATRA_Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FENRATRA_Desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.User_Desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sVisible = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Loc_X = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Loc_Y = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Size_W = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Size_H = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sForeColor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sBackColor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sFont = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImageFile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Zorder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel_Left = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel_Center = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel_Right = New System.Windows.Forms.StatusBarPanel()
        Me.Timer_Msg_Queue = New System.Timers.Timer()
        Me.Timer_UI_Update = New System.Timers.Timer()
        Me.Timer_Load_Layout = New System.Windows.Forms.Timer(Me.components)
        Me.Open_XML_Layout = New System.Windows.Forms.OpenFileDialog()
        Me.Timer_Watchdog = New System.Timers.Timer()
        Me.Timer_StatusBar = New System.Windows.Forms.Timer(Me.components)
        Me.Estop_Button = New System.Windows.Forms.Button()
        Me.Process_0_Group.SuspendLayout()
        Me.Process_1_Group.SuspendLayout()
        Me.Process_2_Group.SuspendLayout()
        Me.Process_3_Group.SuspendLayout()
        Me.Process_5_Group.SuspendLayout()
        Me.Process_4_Group.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Tab_Control.SuspendLayout()
        Me.Setpoint_4_Panel.SuspendLayout()
        Me.Setpoint_3_Panel.SuspendLayout()
        Me.Setpoint_2_Panel.SuspendLayout()
        Me.Setpoint_6_Panel.SuspendLayout()
        Me.Setpoint_7_Panel.SuspendLayout()
        Me.Setpoint_5_Panel.SuspendLayout()
        Me.Temperature_7_Panel.SuspendLayout()
        Me.Temperature_6_Panel.SuspendLayout()
        Me.Temperature_5_Panel.SuspendLayout()
        Me.Temperature_4_Panel.SuspendLayout()
        Me.Temperature_3_Panel.SuspendLayout()
        Me.Temperature_2_Panel.SuspendLayout()
        Me.Process_7_Group.SuspendLayout()
        Me.Process_6_Group.SuspendLayout()
        Me.Setpoint_1_Panel.SuspendLayout()
        Me.Temperature_1_Panel.SuspendLayout()
        Me.Setpoint_0_Panel.SuspendLayout()
        Me.Temperature_0_Panel.SuspendLayout()
        Me.Tab_Setup.SuspendLayout()
        CType(Me.DataGridView_Settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUpDn_Poll_Interval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_FENRATRA_Info.SuspendLayout()
        CType(Me.DataGridView_Controllers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Data.SuspendLayout()
        CType(Me.DataGridView_Layout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel_Left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel_Center, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel_Right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Timer_Msg_Queue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Timer_UI_Update, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Timer_Watchdog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Process_0_Group
        '
        Me.Process_0_Group.AccessibleName = "Process_0_Group"
        Me.Process_0_Group.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Process_0_Group.Controls.Add(Me.Process_0_Timer_0_Value)
        Me.Process_0_Group.Controls.Add(Me.Process_0_Timer_0_Label)
        Me.Process_0_Group.Controls.Add(Me.Process_0_Timer_1_Value)
        Me.Process_0_Group.Controls.Add(Me.Process_0_Timer_1_Label)
        Me.Process_0_Group.Controls.Add(Me.Process_0_Timer_2_Label)
        Me.Process_0_Group.Controls.Add(Me.Process_0_Timer_2_Value)
        Me.Process_0_Group.Controls.Add(Me.Process_0_Timer_3_Value)
        Me.Process_0_Group.Controls.Add(Me.Process_0_Timer_3_Label)
        Me.Process_0_Group.Controls.Add(Me.Process_0_Pause)
        Me.Process_0_Group.Controls.Add(Me.Process_0_State_7)
        Me.Process_0_Group.Controls.Add(Me.Process_0_State_2)
        Me.Process_0_Group.Controls.Add(Me.Process_0_State_3)
        Me.Process_0_Group.Controls.Add(Me.Process_0_State_4)
        Me.Process_0_Group.Controls.Add(Me.Process_0_State_5)
        Me.Process_0_Group.Controls.Add(Me.Process_0_State_6)
        Me.Process_0_Group.Controls.Add(Me.Process_0_State_0)
        Me.Process_0_Group.Controls.Add(Me.Process_0_State_1)
        Me.Process_0_Group.Controls.Add(Me.Process_0_Run)
        Me.Process_0_Group.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Process_0_Group.Location = New System.Drawing.Point(2, 255)
        Me.Process_0_Group.Name = "Process_0_Group"
        Me.Process_0_Group.Size = New System.Drawing.Size(230, 445)
        Me.Process_0_Group.TabIndex = 0
        Me.Process_0_Group.TabStop = False
        Me.Process_0_Group.Text = "  Process 0  "
        '
        'Process_0_Timer_0_Value
        '
        Me.Process_0_Timer_0_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_0_Timer_0_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_Timer_0_Value.Location = New System.Drawing.Point(152, 322)
        Me.Process_0_Timer_0_Value.Name = "Process_0_Timer_0_Value"
        Me.Process_0_Timer_0_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_0_Timer_0_Value.TabIndex = 0
        Me.Process_0_Timer_0_Value.Text = "00:00:00"
        Me.Process_0_Timer_0_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_0_Timer_0_Label
        '
        Me.Process_0_Timer_0_Label.AccessibleName = "Process_0_Timer_0_Label"
        Me.Process_0_Timer_0_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_0_Timer_0_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_Timer_0_Label.Location = New System.Drawing.Point(7, 322)
        Me.Process_0_Timer_0_Label.Name = "Process_0_Timer_0_Label"
        Me.Process_0_Timer_0_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_0_Timer_0_Label.TabIndex = 0
        Me.Process_0_Timer_0_Label.Tag = "67"
        Me.Process_0_Timer_0_Label.Text = "  "
        Me.Process_0_Timer_0_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_0_Timer_1_Value
        '
        Me.Process_0_Timer_1_Value.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Process_0_Timer_1_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_0_Timer_1_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_Timer_1_Value.Location = New System.Drawing.Point(152, 351)
        Me.Process_0_Timer_1_Value.Name = "Process_0_Timer_1_Value"
        Me.Process_0_Timer_1_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_0_Timer_1_Value.TabIndex = 0
        Me.Process_0_Timer_1_Value.Text = "00:00:00"
        Me.Process_0_Timer_1_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_0_Timer_1_Label
        '
        Me.Process_0_Timer_1_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_0_Timer_1_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_Timer_1_Label.Location = New System.Drawing.Point(7, 351)
        Me.Process_0_Timer_1_Label.Name = "Process_0_Timer_1_Label"
        Me.Process_0_Timer_1_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_0_Timer_1_Label.TabIndex = 0
        Me.Process_0_Timer_1_Label.Tag = "68"
        Me.Process_0_Timer_1_Label.Text = "  "
        Me.Process_0_Timer_1_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_0_Timer_2_Label
        '
        Me.Process_0_Timer_2_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_0_Timer_2_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_Timer_2_Label.Location = New System.Drawing.Point(7, 380)
        Me.Process_0_Timer_2_Label.Name = "Process_0_Timer_2_Label"
        Me.Process_0_Timer_2_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_0_Timer_2_Label.TabIndex = 0
        Me.Process_0_Timer_2_Label.Tag = "69"
        Me.Process_0_Timer_2_Label.Text = "  "
        Me.Process_0_Timer_2_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_0_Timer_2_Value
        '
        Me.Process_0_Timer_2_Value.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Process_0_Timer_2_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_0_Timer_2_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_Timer_2_Value.Location = New System.Drawing.Point(152, 380)
        Me.Process_0_Timer_2_Value.Name = "Process_0_Timer_2_Value"
        Me.Process_0_Timer_2_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_0_Timer_2_Value.TabIndex = 0
        Me.Process_0_Timer_2_Value.Text = "00:00:00"
        Me.Process_0_Timer_2_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_0_Timer_3_Value
        '
        Me.Process_0_Timer_3_Value.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Process_0_Timer_3_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_0_Timer_3_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_Timer_3_Value.Location = New System.Drawing.Point(152, 409)
        Me.Process_0_Timer_3_Value.Name = "Process_0_Timer_3_Value"
        Me.Process_0_Timer_3_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_0_Timer_3_Value.TabIndex = 0
        Me.Process_0_Timer_3_Value.Text = "00:00:00"
        Me.Process_0_Timer_3_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_0_Timer_3_Label
        '
        Me.Process_0_Timer_3_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_0_Timer_3_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_Timer_3_Label.Location = New System.Drawing.Point(7, 409)
        Me.Process_0_Timer_3_Label.Name = "Process_0_Timer_3_Label"
        Me.Process_0_Timer_3_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_0_Timer_3_Label.TabIndex = 0
        Me.Process_0_Timer_3_Label.Tag = "70"
        Me.Process_0_Timer_3_Label.Text = "  "
        Me.Process_0_Timer_3_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_0_Pause
        '
        Me.Process_0_Pause.AccessibleName = "Process_0_Pause,{""paused"": false}"
        Me.Process_0_Pause.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Process_0_Pause.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_Pause.Location = New System.Drawing.Point(165, 14)
        Me.Process_0_Pause.Name = "Process_0_Pause"
        Me.Process_0_Pause.Size = New System.Drawing.Size(60, 34)
        Me.Process_0_Pause.TabIndex = 0
        Me.Process_0_Pause.TabStop = False
        Me.Process_0_Pause.Tag = "0"
        Me.Process_0_Pause.Text = "Pause"
        Me.Process_0_Pause.UseVisualStyleBackColor = False
        '
        'Process_0_State_7
        '
        Me.Process_0_State_7.AccessibleName = "Process_0_State_7"
        Me.Process_0_State_7.BackColor = System.Drawing.SystemColors.Control
        Me.Process_0_State_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_State_7.Location = New System.Drawing.Point(5, 286)
        Me.Process_0_State_7.Name = "Process_0_State_7"
        Me.Process_0_State_7.Size = New System.Drawing.Size(220, 34)
        Me.Process_0_State_7.TabIndex = 0
        Me.Process_0_State_7.TabStop = False
        Me.Process_0_State_7.Tag = "12"
        Me.Process_0_State_7.Text = "  S7:    "
        Me.Process_0_State_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_0_State_7.UseVisualStyleBackColor = False
        '
        'Process_0_State_2
        '
        Me.Process_0_State_2.AccessibleName = "Process_0_State_2"
        Me.Process_0_State_2.BackColor = System.Drawing.SystemColors.Control
        Me.Process_0_State_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_State_2.Location = New System.Drawing.Point(5, 116)
        Me.Process_0_State_2.Name = "Process_0_State_2"
        Me.Process_0_State_2.Size = New System.Drawing.Size(220, 34)
        Me.Process_0_State_2.TabIndex = 0
        Me.Process_0_State_2.TabStop = False
        Me.Process_0_State_2.Tag = "7"
        Me.Process_0_State_2.Text = "  S2:    "
        Me.Process_0_State_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_0_State_2.UseVisualStyleBackColor = False
        '
        'Process_0_State_3
        '
        Me.Process_0_State_3.AccessibleName = "Process_0_State_3"
        Me.Process_0_State_3.BackColor = System.Drawing.SystemColors.Control
        Me.Process_0_State_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_State_3.Location = New System.Drawing.Point(5, 150)
        Me.Process_0_State_3.Name = "Process_0_State_3"
        Me.Process_0_State_3.Size = New System.Drawing.Size(220, 34)
        Me.Process_0_State_3.TabIndex = 0
        Me.Process_0_State_3.TabStop = False
        Me.Process_0_State_3.Tag = "8"
        Me.Process_0_State_3.Text = "  S3:    "
        Me.Process_0_State_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_0_State_3.UseVisualStyleBackColor = False
        '
        'Process_0_State_4
        '
        Me.Process_0_State_4.AccessibleName = "Process_0_State_4"
        Me.Process_0_State_4.BackColor = System.Drawing.SystemColors.Control
        Me.Process_0_State_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_State_4.Location = New System.Drawing.Point(5, 184)
        Me.Process_0_State_4.Name = "Process_0_State_4"
        Me.Process_0_State_4.Size = New System.Drawing.Size(220, 34)
        Me.Process_0_State_4.TabIndex = 0
        Me.Process_0_State_4.TabStop = False
        Me.Process_0_State_4.Tag = "9"
        Me.Process_0_State_4.Text = "  S4:    "
        Me.Process_0_State_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_0_State_4.UseVisualStyleBackColor = False
        '
        'Process_0_State_5
        '
        Me.Process_0_State_5.AccessibleName = "Process_0_State_5"
        Me.Process_0_State_5.BackColor = System.Drawing.SystemColors.Control
        Me.Process_0_State_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_State_5.Location = New System.Drawing.Point(5, 218)
        Me.Process_0_State_5.Name = "Process_0_State_5"
        Me.Process_0_State_5.Size = New System.Drawing.Size(220, 34)
        Me.Process_0_State_5.TabIndex = 0
        Me.Process_0_State_5.TabStop = False
        Me.Process_0_State_5.Tag = "10"
        Me.Process_0_State_5.Text = "  S5:    "
        Me.Process_0_State_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_0_State_5.UseVisualStyleBackColor = False
        '
        'Process_0_State_6
        '
        Me.Process_0_State_6.AccessibleName = "Process_0_State_6"
        Me.Process_0_State_6.BackColor = System.Drawing.SystemColors.Control
        Me.Process_0_State_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_State_6.Location = New System.Drawing.Point(5, 252)
        Me.Process_0_State_6.Name = "Process_0_State_6"
        Me.Process_0_State_6.Size = New System.Drawing.Size(220, 34)
        Me.Process_0_State_6.TabIndex = 0
        Me.Process_0_State_6.TabStop = False
        Me.Process_0_State_6.Tag = "11"
        Me.Process_0_State_6.Text = "  S6: "
        Me.Process_0_State_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_0_State_6.UseVisualStyleBackColor = False
        '
        'Process_0_State_0
        '
        Me.Process_0_State_0.AccessibleName = "Process_0_State_0"
        Me.Process_0_State_0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Process_0_State_0.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_State_0.ForeColor = System.Drawing.Color.Black
        Me.Process_0_State_0.Location = New System.Drawing.Point(5, 48)
        Me.Process_0_State_0.Margin = New System.Windows.Forms.Padding(0)
        Me.Process_0_State_0.Name = "Process_0_State_0"
        Me.Process_0_State_0.Size = New System.Drawing.Size(220, 34)
        Me.Process_0_State_0.TabIndex = 0
        Me.Process_0_State_0.TabStop = False
        Me.Process_0_State_0.Tag = "5"
        Me.Process_0_State_0.Text = "  S0:    "
        Me.Process_0_State_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Process_0_State_0.UseVisualStyleBackColor = False
        '
        'Process_0_State_1
        '
        Me.Process_0_State_1.AccessibleName = "Process_0_State_1"
        Me.Process_0_State_1.BackColor = System.Drawing.SystemColors.Control
        Me.Process_0_State_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_State_1.Location = New System.Drawing.Point(5, 82)
        Me.Process_0_State_1.Name = "Process_0_State_1"
        Me.Process_0_State_1.Size = New System.Drawing.Size(220, 34)
        Me.Process_0_State_1.TabIndex = 0
        Me.Process_0_State_1.TabStop = False
        Me.Process_0_State_1.Tag = "6"
        Me.Process_0_State_1.Text = "  S1:    "
        Me.Process_0_State_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_0_State_1.UseVisualStyleBackColor = False
        '
        'Process_0_Run
        '
        Me.Process_0_Run.AccessibleName = "Process_0_Run,{""running"": false}"
        Me.Process_0_Run.BackColor = System.Drawing.Color.Red
        Me.Process_0_Run.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Process_0_Run.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_0_Run.Location = New System.Drawing.Point(5, 14)
        Me.Process_0_Run.Name = "Process_0_Run"
        Me.Process_0_Run.Size = New System.Drawing.Size(160, 34)
        Me.Process_0_Run.TabIndex = 0
        Me.Process_0_Run.TabStop = False
        Me.Process_0_Run.Tag = "1"
        Me.Process_0_Run.UseVisualStyleBackColor = False
        '
        'Process_1_Group
        '
        Me.Process_1_Group.AccessibleName = "Process_1_Group"
        Me.Process_1_Group.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Process_1_Group.Controls.Add(Me.Process_1_Timer_0_Label)
        Me.Process_1_Group.Controls.Add(Me.Process_1_Timer_0_Value)
        Me.Process_1_Group.Controls.Add(Me.Process_1_Timer_1_Value)
        Me.Process_1_Group.Controls.Add(Me.Process_1_Timer_1_Label)
        Me.Process_1_Group.Controls.Add(Me.Process_1_Timer_2_Label)
        Me.Process_1_Group.Controls.Add(Me.Process_1_Timer_2_Value)
        Me.Process_1_Group.Controls.Add(Me.Process_1_Timer_3_Value)
        Me.Process_1_Group.Controls.Add(Me.Process_1_Timer_3_Label)
        Me.Process_1_Group.Controls.Add(Me.Process_1_Pause)
        Me.Process_1_Group.Controls.Add(Me.Process_1_State_7)
        Me.Process_1_Group.Controls.Add(Me.Process_1_State_2)
        Me.Process_1_Group.Controls.Add(Me.Process_1_State_3)
        Me.Process_1_Group.Controls.Add(Me.Process_1_State_4)
        Me.Process_1_Group.Controls.Add(Me.Process_1_State_5)
        Me.Process_1_Group.Controls.Add(Me.Process_1_State_6)
        Me.Process_1_Group.Controls.Add(Me.Process_1_State_0)
        Me.Process_1_Group.Controls.Add(Me.Process_1_State_1)
        Me.Process_1_Group.Controls.Add(Me.Process_1_Run)
        Me.Process_1_Group.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_Group.Location = New System.Drawing.Point(236, 255)
        Me.Process_1_Group.Name = "Process_1_Group"
        Me.Process_1_Group.Size = New System.Drawing.Size(230, 445)
        Me.Process_1_Group.TabIndex = 0
        Me.Process_1_Group.TabStop = False
        Me.Process_1_Group.Text = "  Process 1  "
        '
        'Process_1_Timer_0_Label
        '
        Me.Process_1_Timer_0_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_1_Timer_0_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_Timer_0_Label.Location = New System.Drawing.Point(7, 322)
        Me.Process_1_Timer_0_Label.Name = "Process_1_Timer_0_Label"
        Me.Process_1_Timer_0_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_1_Timer_0_Label.TabIndex = 0
        Me.Process_1_Timer_0_Label.Tag = "71"
        Me.Process_1_Timer_0_Label.Text = "  "
        Me.Process_1_Timer_0_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_1_Timer_0_Value
        '
        Me.Process_1_Timer_0_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_1_Timer_0_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_Timer_0_Value.Location = New System.Drawing.Point(152, 322)
        Me.Process_1_Timer_0_Value.Name = "Process_1_Timer_0_Value"
        Me.Process_1_Timer_0_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_1_Timer_0_Value.TabIndex = 0
        Me.Process_1_Timer_0_Value.Text = "00:00:00"
        Me.Process_1_Timer_0_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_1_Timer_1_Value
        '
        Me.Process_1_Timer_1_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_1_Timer_1_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_Timer_1_Value.Location = New System.Drawing.Point(152, 351)
        Me.Process_1_Timer_1_Value.Name = "Process_1_Timer_1_Value"
        Me.Process_1_Timer_1_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_1_Timer_1_Value.TabIndex = 0
        Me.Process_1_Timer_1_Value.Text = "00:00:00"
        Me.Process_1_Timer_1_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_1_Timer_1_Label
        '
        Me.Process_1_Timer_1_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_1_Timer_1_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_Timer_1_Label.Location = New System.Drawing.Point(7, 351)
        Me.Process_1_Timer_1_Label.Name = "Process_1_Timer_1_Label"
        Me.Process_1_Timer_1_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_1_Timer_1_Label.TabIndex = 0
        Me.Process_1_Timer_1_Label.Tag = "72"
        Me.Process_1_Timer_1_Label.Text = "  "
        Me.Process_1_Timer_1_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_1_Timer_2_Label
        '
        Me.Process_1_Timer_2_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_1_Timer_2_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_Timer_2_Label.Location = New System.Drawing.Point(7, 380)
        Me.Process_1_Timer_2_Label.Name = "Process_1_Timer_2_Label"
        Me.Process_1_Timer_2_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_1_Timer_2_Label.TabIndex = 0
        Me.Process_1_Timer_2_Label.Tag = "73"
        Me.Process_1_Timer_2_Label.Text = "  "
        Me.Process_1_Timer_2_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_1_Timer_2_Value
        '
        Me.Process_1_Timer_2_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_1_Timer_2_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_Timer_2_Value.Location = New System.Drawing.Point(152, 380)
        Me.Process_1_Timer_2_Value.Name = "Process_1_Timer_2_Value"
        Me.Process_1_Timer_2_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_1_Timer_2_Value.TabIndex = 0
        Me.Process_1_Timer_2_Value.Text = "00:00:00"
        Me.Process_1_Timer_2_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_1_Timer_3_Value
        '
        Me.Process_1_Timer_3_Value.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Process_1_Timer_3_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_1_Timer_3_Value.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_Timer_3_Value.Location = New System.Drawing.Point(152, 409)
        Me.Process_1_Timer_3_Value.Name = "Process_1_Timer_3_Value"
        Me.Process_1_Timer_3_Value.Size = New System.Drawing.Size(70, 28)
        Me.Process_1_Timer_3_Value.TabIndex = 0
        Me.Process_1_Timer_3_Value.Text = "00:00:00"
        Me.Process_1_Timer_3_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_1_Timer_3_Label
        '
        Me.Process_1_Timer_3_Label.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Process_1_Timer_3_Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Process_1_Timer_3_Label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_Timer_3_Label.Location = New System.Drawing.Point(7, 409)
        Me.Process_1_Timer_3_Label.Name = "Process_1_Timer_3_Label"
        Me.Process_1_Timer_3_Label.Size = New System.Drawing.Size(144, 28)
        Me.Process_1_Timer_3_Label.TabIndex = 0
        Me.Process_1_Timer_3_Label.Tag = "74"
        Me.Process_1_Timer_3_Label.Text = "  "
        Me.Process_1_Timer_3_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Process_1_Pause
        '
        Me.Process_1_Pause.AccessibleName = "Process_1_Pause,{""paused"": false}"
        Me.Process_1_Pause.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Process_1_Pause.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_Pause.Location = New System.Drawing.Point(165, 14)
        Me.Process_1_Pause.Name = "Process_1_Pause"
        Me.Process_1_Pause.Size = New System.Drawing.Size(60, 34)
        Me.Process_1_Pause.TabIndex = 0
        Me.Process_1_Pause.TabStop = False
        Me.Process_1_Pause.Tag = "1"
        Me.Process_1_Pause.Text = "Pause"
        Me.Process_1_Pause.UseVisualStyleBackColor = False
        '
        'Process_1_State_7
        '
        Me.Process_1_State_7.AccessibleName = "Process_1_State_7"
        Me.Process_1_State_7.BackColor = System.Drawing.SystemColors.Control
        Me.Process_1_State_7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_State_7.Location = New System.Drawing.Point(5, 286)
        Me.Process_1_State_7.Name = "Process_1_State_7"
        Me.Process_1_State_7.Size = New System.Drawing.Size(220, 34)
        Me.Process_1_State_7.TabIndex = 0
        Me.Process_1_State_7.TabStop = False
        Me.Process_1_State_7.Tag = "20"
        Me.Process_1_State_7.Text = "  S7:    "
        Me.Process_1_State_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_1_State_7.UseVisualStyleBackColor = False
        '
        'Process_1_State_2
        '
        Me.Process_1_State_2.AccessibleName = "Process_1_State_2"
        Me.Process_1_State_2.BackColor = System.Drawing.SystemColors.Control
        Me.Process_1_State_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_State_2.Location = New System.Drawing.Point(5, 116)
        Me.Process_1_State_2.Name = "Process_1_State_2"
        Me.Process_1_State_2.Size = New System.Drawing.Size(220, 34)
        Me.Process_1_State_2.TabIndex = 0
        Me.Process_1_State_2.TabStop = False
        Me.Process_1_State_2.Tag = "15"
        Me.Process_1_State_2.Text = "  S2:   "
        Me.Process_1_State_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_1_State_2.UseVisualStyleBackColor = False
        '
        'Process_1_State_3
        '
        Me.Process_1_State_3.AccessibleName = "Process_1_State_3"
        Me.Process_1_State_3.BackColor = System.Drawing.SystemColors.Control
        Me.Process_1_State_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_State_3.Location = New System.Drawing.Point(5, 150)
        Me.Process_1_State_3.Name = "Process_1_State_3"
        Me.Process_1_State_3.Size = New System.Drawing.Size(220, 34)
        Me.Process_1_State_3.TabIndex = 0
        Me.Process_1_State_3.TabStop = False
        Me.Process_1_State_3.Tag = "16"
        Me.Process_1_State_3.Text = "  S3:    "
        Me.Process_1_State_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_1_State_3.UseVisualStyleBackColor = False
        '
        'Process_1_State_4
        '
        Me.Process_1_State_4.AccessibleName = "Process_1_State_4"
        Me.Process_1_State_4.BackColor = System.Drawing.SystemColors.Control
        Me.Process_1_State_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_State_4.Location = New System.Drawing.Point(5, 184)
        Me.Process_1_State_4.Name = "Process_1_State_4"
        Me.Process_1_State_4.Size = New System.Drawing.Size(220, 34)
        Me.Process_1_State_4.TabIndex = 0
        Me.Process_1_State_4.TabStop = False
        Me.Process_1_State_4.Tag = "17"
        Me.Process_1_State_4.Text = "  S4:    "
        Me.Process_1_State_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_1_State_4.UseVisualStyleBackColor = False
        '
        'Process_1_State_5
        '
        Me.Process_1_State_5.AccessibleName = "Process_1_State_5"
        Me.Process_1_State_5.BackColor = System.Drawing.SystemColors.Control
        Me.Process_1_State_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_State_5.Location = New System.Drawing.Point(5, 218)
        Me.Process_1_State_5.Name = "Process_1_State_5"
        Me.Process_1_State_5.Size = New System.Drawing.Size(220, 34)
        Me.Process_1_State_5.TabIndex = 0
        Me.Process_1_State_5.TabStop = False
        Me.Process_1_State_5.Tag = "18"
        Me.Process_1_State_5.Text = "  S5:    "
        Me.Process_1_State_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_1_State_5.UseVisualStyleBackColor = False
        '
        'Process_1_State_6
        '
        Me.Process_1_State_6.AccessibleName = "Process_1_State_6"
        Me.Process_1_State_6.BackColor = System.Drawing.SystemColors.Control
        Me.Process_1_State_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_State_6.Location = New System.Drawing.Point(5, 252)
        Me.Process_1_State_6.Name = "Process_1_State_6"
        Me.Process_1_State_6.Size = New System.Drawing.Size(220, 34)
        Me.Process_1_State_6.TabIndex = 0
        Me.Process_1_State_6.TabStop = False
        Me.Process_1_State_6.Tag = "19"
        Me.Process_1_State_6.Text = "  S6: "
        Me.Process_1_State_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_1_State_6.UseVisualStyleBackColor = False
        '
        'Process_1_State_0
        '
        Me.Process_1_State_0.AccessibleName = "Process_1_State_0"
        Me.Process_1_State_0.BackColor = System.Drawing.SystemColors.Control
        Me.Process_1_State_0.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_State_0.Location = New System.Drawing.Point(5, 48)
        Me.Process_1_State_0.Name = "Process_1_State_0"
        Me.Process_1_State_0.Size = New System.Drawing.Size(220, 34)
        Me.Process_1_State_0.TabIndex = 0
        Me.Process_1_State_0.TabStop = False
        Me.Process_1_State_0.Tag = "13"
        Me.Process_1_State_0.Text = "  S0:    "
        Me.Process_1_State_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_1_State_0.UseVisualStyleBackColor = False
        '
        'Process_1_State_1
        '
        Me.Process_1_State_1.AccessibleName = "Process_1_State_1"
        Me.Process_1_State_1.BackColor = System.Drawing.SystemColors.Control
        Me.Process_1_State_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_State_1.Location = New System.Drawing.Point(5, 82)
        Me.Process_1_State_1.Name = "Process_1_State_1"
        Me.Process_1_State_1.Size = New System.Drawing.Size(220, 34)
        Me.Process_1_State_1.TabIndex = 0
        Me.Process_1_State_1.TabStop = False
        Me.Process_1_State_1.Tag = "14"
        Me.Process_1_State_1.Text = "  S1:    "
        Me.Process_1_State_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Process_1_State_1.UseVisualStyleBackColor = False
        '
        'Process_1_Run
        '
        Me.Process_1_Run.AccessibleName = "Process_1_Run,{""running"": false}"
        Me.Process_1_Run.BackColor = System.Drawing.Color.Red
        Me.Process_1_Run.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_1_Run.Location = New System.Drawing.Point(5, 14)
        Me.Process_1_Run.Name = "Process_1_Run"
        Me.Process_1_Run.Size = New System.Drawing.Size(160, 34)
        Me.Process_1_Run.TabIndex = 0
        Me.Process_1_Run.TabStop = False
        Me.Process_1_Run.Tag = "2"
        Me.Process_1_Run.UseVisualStyleBackColor = False
        '
        'Process_2_Group
        '
        Me.Process_2_Group.AccessibleName = "Process_2_Group"
        Me.Process_2_Group.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Process_2_Group.Controls.Add(Me.Process_2_Timer_0_Label)
        Me.Process_2_Group.Controls.Add(Me.Process_2_Timer_0_Value)
        Me.Process_2_Group.Controls.Add(Me.Process_2_Timer_1_Value)
        Me.Process_2_Group.Controls.Add(Me.Process_2_Timer_1_Label)
        Me.Process_2_Group.Controls.Add(Me.Process_2_Timer_2_Label)
        Me.Process_2_Group.Controls.Add(Me.Process_2_Timer_2_Value)
        Me.Process_2_Group.Controls.Add(Me.Process_2_Timer_3_Value)
        Me.Process_2_Group.Controls.Add(Me.Process_2_Timer_3_Label)
        Me.Process_2_Group.Controls.Add(Me.Process_2_Pause)
        Me.Process_2_Group.Controls.Add(Me.Process_2_State_7)
        Me.Process_2_Group.Controls.Add(Me.Process_2_State_2)
        Me.Process_2_Group.Controls.Add(Me.Process_2_State_3)
        Me.Process_2_Group.Controls.Add(Me.Process_2_State_4)
        Me.Process_2_Group.Controls.Add(Me.Process_2_State_5)
        Me.Process_2_Group.Controls.Add(Me.Process_2_State_6)
        Me.Process_2_Group.Controls.Add(Me.Process_2_State_0)
        Me.Process_2_Group.Controls.Add(Me.Process_2_State_1)
        Me.Process_2_Group.Controls.Add(Me.Process_2_Run)
        Me.Process_2_Group.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_2_Group.Location = New System.Drawing.Point(470, 255)
        Me.Process_2_Group.Name = "Process_2_Group"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
