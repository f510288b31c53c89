' Main window logic that runs in one of two modes chosen by CB_EnableObjectCustomization. In
' normal mode, the output, alarm and E-Stop buttons build a JSON body and hand it to WRequest
' through a delegate's BeginInvoke, so the click returns without waiting for the request. In
' customization mode, clicking or dragging a control makes it SelectedControl. Before the switch,
' the previous selection's current properties are written to its dv_layout row with
' Save_Custom_Data, and then the new control's row is shown in FrmCustom with Load_Custom_Data.
' Unticking the box either writes ds_layout to the layout XML file or queues a restart. Shared
' state is SelectedControl, Me.Tag (the drag record) and the Disable_FrmCustom_Events flag, which
' is raised around programmatic writes to FrmCustom fields.
Partial Public Class GarvoNex
    Inherits System.Windows.Forms.Form

    Private Sub Btn_Output_Click(sender As Object, e As EventArgs) Handles Out_9_Button.Click, Out_6_Button.Click, Out_12_Button.Click, Out_7_Button.Click, Out_10_Button.Click, Out_13_Button.Click, Out_14_Button.Click, Out_8_Button.Click, Out_11_Button.Click, Out_5_Button.Click, Out_4_Button.Click, Out_3_Button.Click, Out_17_Button.Click, Out_16_Button.Click, Out_15_Button.Click, Out_0_Button.Click, Out_1_Button.Click, Out_2_Button.Click
        ' Save must come before the reassignment: Save_Custom_Data copies User_Desc and ImageFile
        ' from FrmCustom's text boxes, which still hold the old selection's values until
        ' Load_Custom_Data overwrites them.
        If CB_EnableObjectCustomization.Checked = True Then
            Save_Custom_Data(SelectedControl)
            SelectedControl = sender
            Load_Custom_Data(SelectedControl)
        Else
            Dim t_ctrl As Control = CType(sender, Control)
            ' Tag is converted implicitly to Integer, so every handled button needs a numeric Tag.
            Dim t_tag As Integer = t_ctrl.Tag
            Dim col_num As Integer
            Dim sOutData As String = ""
            Dim sOutURL As String = ""

            'col_num is the column number (0-based) and to index into parameter table
            Select Case t_tag
                ' Tags fall into two runs: 37..42 map to outputs 0..5 and 93..104 map to outputs
                ' 6..17. For example, Tag 95 gives col_num 8 and the URL "/api/output/8".
                Case 37 : col_num = 0
                Case 38 : col_num = 1
                Case 39 : col_num = 2
                Case 40 : col_num = 3
                Case 41 : col_num = 4
                Case 42 : col_num = 5
                Case 93 : col_num = 6
                Case 94 : col_num = 7
                Case 95 : col_num = 8
                Case 96 : col_num = 9
                Case 97 : col_num = 10
                Case 98 : col_num = 11
                Case 99 : col_num = 12
                Case 100 : col_num = 13
                Case 101 : col_num = 14
                Case 102 : col_num = 15
                Case 103 : col_num = 16
                Case 104 : col_num = 17
            End Select

            'If Device type is not FENRATRA-462 then only process outputs #0..#5
            If (Device_Type.Text <> "FENRATRA-462") And (col_num > 5) Then Exit Sub

            sOutURL = "/api/output/" & col_num.ToString

            ' The button's colour serves as its on/off state: WhiteSmoke is treated as off, so the
            ' click asks for ON, and any other colour asks for OFF. The button is not recoloured
            ' here.
            If t_ctrl.BackColor = Color.WhiteSmoke Then
                sOutData = "{""on"": true}"
                SetStatusBarCenter("Output #" & col_num.ToString & " has been requested to ON.")

            Else
                sOutData = "{""on"": false}"
                SetStatusBarCenter("Output #" & col_num.ToString & " has been requested to OFF.")

            End If

            DebugLog("Output Request: URL=" & sOutURL & ",  data=" & sOutData)
            Device_Name.Select()
            ' BeginInvoke runs WRequest on a thread-pool thread with no callback, so the handler
            ' returns at once and no result comes back to this method.
            Dim UpdateDelegate As New WRequestDelegate(AddressOf WRequest)
            UpdateDelegate.BeginInvoke(sOutURL, "POST", sOutData, Nothing, Nothing)
        End If
    End Sub

    Private Sub Btn_Alarm_Click(sender As Object, e As EventArgs) Handles Alarm_Button.Click
        ' In customization mode this button is inert, so clicking it while arranging the layout
        ' sends nothing to the device.
        If CB_EnableObjectCustomization.Checked = True Then
            'Do nothing if Customization is enabled
        Else
            Dim sURL As String = "/api/alarm"
            Dim sData As String = "{""on"": false}"
            Device_Name.Select()

            DebugLog("Alarm Cancel Request: URL=" & sURL & ",  data=" & sData)
            SetStatusBarCenter("Alarm cancel request sent to FENRATRA")
            Dim UpdateDelegate As New WRequestDelegate(AddressOf WRequest)
            UpdateDelegate.BeginInvoke(sURL, "POST", sData, Nothing, Nothing)
        End If
    End Sub


    Private Sub Estop_Button_Click(sender As Object, e As EventArgs) Handles Estop_Button.Click
        ' E-Stop follows the same pattern as the alarm cancel: nothing is sent in customization
        ' mode, and otherwise the request is posted asynchronously through WRequest.
        If CB_EnableObjectCustomization.Checked = True Then
            'Do nothing if Customization is enabled
        Else
            Dim sURL As String = "/api/estop"
            Dim sData As String = "{""estop"": true}"
            Device_Name.Select()

            DebugLog("E-Stop Request: URL=" & sURL & ",  data=" & sData)
            SetStatusBarCenter("E-Stop request sent to FENRATRA")
            Dim UpdateDelegate As New WRequestDelegate(AddressOf WRequest)
            UpdateDelegate.BeginInvoke(sURL, "POST", sData, Nothing, Nothing)
        End If
    End Sub

    Private Sub Custom_Label_Focus_Click(sender As Object, e As EventArgs) Handles Process_0_Timer_3_Value.Click, Process_0_Timer_3_Label.Click, Process_0_Timer_2_Value.Click, Process_0_Timer_1_Value.Click, Process_0_Timer_2_Label.Click, Process_0_Timer_1_Label.Click, Process_0_Timer_0_Value.Click, Process_0_Timer_0_Label.Click, Process_1_Timer_3_Value.Click, Process_1_Timer_3_Label.Click, Process_1_Timer_2_Value.Click, Process_1_Timer_0_Label.Click, Process_1_Timer_0_Value.Click, Process_1_Timer_1_Value.Click, Process_1_Timer_1_Label.Click, Process_1_Timer_2_Label.Click, Process_2_Timer_3_Value.Click, Process_2_Timer_3_Label.Click, Process_2_Timer_2_Value.Click, Process_2_Timer_0_Label.Click, Process_2_Timer_0_Value.Click, Process_2_Timer_1_Value.Click, Process_2_Timer_1_Label.Click, Process_2_Timer_2_Label.Click, Process_3_Timer_3_Value.Click, Process_3_Timer_3_Label.Click, Process_3_Timer_2_Value.Click, Process_3_Timer_0_Label.Click, Process_3_Timer_0_Value.Click, Process_3_Timer_1_Value.Click, Process_3_Timer_1_Label.Click, Process_3_Timer_2_Label.Click, Process_4_Timer_3_Value.Click, Process_4_Timer_3_Label.Click, Process_4_Timer_2_Value.Click, Process_4_Timer_0_Label.Click, Process_4_Timer_0_Value.Click, Process_4_Timer_1_Value.Click, Process_4_Timer_1_Label.Click, Process_4_Timer_2_Label.Click, Temperature_0_Label.Click, Temperature_0_Value.Click, Setpoint_0_Label.Click, Setpoint_0_Value.Click, Temperature_1_Label.Click, Temperature_1_Value.Click, Temperature_2_Label.Click, Temperature_2_Value.Click, Setpoint_1_Label.Click, Setpoint_1_Value.Click, Temperature_3_Label.Click, Temperature_3_Value.Click, Process_5_Timer_0_Label.Click, Process_5_Timer_0_Value.Click, Process_5_Timer_1_Value.Click, Process_5_Timer_1_Label.Click, Process_5_Timer_2_Value.Click, Process_5_Timer_2_Label.Click, Process_5_Timer_3_Value.Click, Process_5_Timer_3_Label.Click, Process_7_Timer_0_Label.Click, Process_7_Timer_0_Value.Click, Process_7_Timer_1_Value.Click, Process_7_Timer_1_Label.Click, Process_7_Timer_2_Value.Click, Process_7_Timer_2_Label.Click, Process_7_Timer_3_Value.Click, Process_7_Timer_3_Label.Click, Process_6_Timer_0_Label.Click, Process_6_Timer_0_Value.Click, Process_6_Timer_1_Value.Click, Process_6_Timer_1_Label.Click, Process_6_Timer_2_Value.Click, Process_6_Timer_2_Label.Click, Process_6_Timer_3_Value.Click, Process_6_Timer_3_Label.Click, Setpoint_4_Label.Click, Setpoint_4_Value.Click, Setpoint_3_Label.Click, Setpoint_3_Value.Click, Setpoint_2_Label.Click, Setpoint_2_Value.Click, Setpoint_6_Label.Click, Setpoint_6_Value.Click, Setpoint_7_Label.Click, Setpoint_7_Value.Click, Setpoint_5_Label.Click, Setpoint_5_Value.Click, Temperature_7_Value.Click, Temperature_7_Label.Click, Temperature_6_Value.Click, Temperature_6_Label.Click, Temperature_5_Value.Click, Temperature_5_Label.Click, Temperature_4_Value.Click, Temperature_4_Label.Click
        ' Labels and value fields only react in customization mode, using the same save-then-load
        ' order as the output buttons so that edits to the previous selection are not lost.
        If CB_EnableObjectCustomization.Checked = True Then
            Save_Custom_Data(SelectedControl)
            SelectedControl = sender
            Load_Custom_Data(SelectedControl)
        Else
            'Do nothing if Customization is disabled...
        End If
    End Sub

    Private Function Get_FENRATRA_Time(sTime As String) As String
        'Controller TIME returns incrementing time in 1/10 seconds.
        'This translates to the total 1/10 seconds since the FENRATRA has been powered on and operational.
        Dim fTime As Double, ts As TimeSpan
        Dim sHours As String

        ' The count is in tenths of a second. For example, "36125" gives 3612.5 s, which formats
        ' as "01:00:12" because TimeSpan.Seconds drops the half second.
        fTime = CInt(sTime) / 10 ' converts string to double

        ts = TimeSpan.FromSeconds(fTime)
        ' Days are folded into the hour field, so the hours can exceed 23, for example 30 hours
        ' shows as "30:00:00". PadLeft only guarantees at least two digits.
        sHours = CStr(ts.Days * 24 + ts.Hours).PadLeft(2, "0")
        Dim sMinutes As String = ts.Minutes.ToString.PadLeft(2, "0")
        Dim sSeconds As String = ts.Seconds.ToString.PadLeft(2, "0")
        Get_FENRATRA_Time = sHours & ":" & sMinutes & ":" & sSeconds
    End Function

    Private Sub SetControlText(ctl As Control, Txt As String)
        If ctl Is Nothing Then Exit Sub
        If ctl.InvokeRequired Then
            ' When called off the UI thread, the method queues itself onto the control's thread
            ' with BeginInvoke and returns without waiting. The queued call then takes the direct
            ' branch.
            ctl.BeginInvoke(New Action(Of Control, String)(AddressOf SetControlText), ctl, Txt)
        Else
            ctl.Text = Txt
        End If
    End Sub

    ''' <summary>
    ''' Reads the string from its last character to its first and adds digit × 2^position. For
    ''' example, "1011" gives 1 + 2 + 0 + 8 = 11. Every character must convert with CInt, and an
    ''' empty string yields 0.
    ''' </summary>
    Private Function StrBin2Dec(bString) As Long
        Dim strTemp As String, intTemp As Long
        Dim i As Long, j As Integer

        i = 0
        intTemp = 0
        j = Len(bString)
        While j >= 1
            strTemp = Mid(bString, j, 1)
            intTemp = intTemp + (CInt(strTemp) * 2 ^ i)
            i = i + 1
            j = j - 1
        End While
        StrBin2Dec = intTemp
    End Function


    ''' <summary>
    ''' Because this member is on the class, unqualified StrReverse calls inside GarvoNex resolve
    ''' here rather than to the VB runtime function.
    ''' </summary>
    Function StrReverse(ByVal value As String) As String
        Dim ch() As Char
        ch = value.ToCharArray()
        Array.Reverse(ch)              'code here reverses individual chars
        Return New String(ch)          'code here returns a string
    End Function

    Private Sub MakeDraggable(ByVal Control As Control)
        ' Each lambda captures the Control parameter and ignores sender. Calling this twice on the
        ' same control attaches a second set of handlers.
        AddHandler Control.MouseDown, Sub(sender As Object, e As MouseEventArgs) StartDrag(Control)
        AddHandler Control.MouseMove, Sub(sender As Object, e As MouseEventArgs) Drag(Control)
        AddHandler Control.MouseUp, Sub(sender As Object, e As MouseEventArgs) StopDrag(Control)
    End Sub

    Private Sub StartDrag(Control As Control)
        If CB_EnableObjectCustomization.Checked = False Then Exit Sub

        ' Stores the mouse position and control location at press time in Me.Tag. Drag moves the
        ' control only while this DragInfo is present, and StopDrag clears it.
        Me.Tag = New DragInfo(
                    MousePosition, Control.Location
                    )

        'Enable properties to be extracted from the selected control and displayed on FrmCustom
        Save_Custom_Data(SelectedControl)
        SelectedControl = Control
        Load_Custom_Data(SelectedControl)

        ' SelectNewControl is called after Load_Custom_Data has filled FrmCustom's fields for the
        ' new selection.
        FrmCustom.SelectNewControl()
    End Sub
    ''' <summary>
    ''' Runs on every MouseMove of a draggable control, button held or not. Without a DragInfo in
    ''' Me.Tag the position is left alone, but the FrmCustom location fields are still refreshed.
    ''' </summary>
    Private Sub Drag(Control As Control)
        If CB_EnableObjectCustomization.Checked = False Then Exit Sub

        If Me.Tag IsNot Nothing AndAlso TypeOf Me.Tag Is DragInfo Then

            Dim click As DragInfo = CType(Me.Tag, DragInfo)
            Dim p As Point = click.NewLocation(MousePosition)
            Dim frmRect As Rectangle = ClientRectangle
            Dim ctlRect As New Rectangle(p, Control.Size)
            ' The move is applied only if the whole control rectangle stays inside the form's
            ' client area. A position that would push any edge outside is dropped, and the control
            ' stays where it was.
            If frmRect.Contains(ctlRect) Then
                Control.Location = p
            End If
        End If

        If SelectedControl.Name = Control.Name Then
            Disable_FrmCustom_Events = True
            ' The X fields take Top and the Y fields take Left, the same pairing that
            ' Save_Custom_Data and Load_Custom_Data use for Loc_X and Loc_Y.
            FrmCustom.TB_Obj_Loc_X.Text = (Control.Top).ToString
            FrmCustom.TB_Obj_Loc_Y.Text = (Control.Left).ToString
            FrmCustom.TB_Obj_Loc_X.Value = Control.Top
            FrmCustom.TB_Obj_Loc_Y.Value = Control.Left
            Disable_FrmCustom_Events = False
        End If
    End Sub
    Private Sub StopDrag(Control As Control)
        ' Clearing Me.Tag ends the drag, so later MouseMove events stop moving the control.
        Me.Tag = Nothing
    End Sub

    ''' <summary>
    ''' Resizing the form in customization mode selects the form itself. StartDrag saves the
    ''' previous selection and loads the form's row, and StopDrag clears the drag record so that no
    ''' later mouse movement drags anything.
    ''' </summary>
    Private Sub FrmMain_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        If CB_EnableObjectCustomization.Checked = False Then Exit Sub

        Disable_FrmCustom_Events = True
        StartDrag(Me)
        StopDrag(Me)

        'Record current form data
        FrmCustom.TB_Obj_Loc_X.Text = (Me.Top).ToString
        FrmCustom.TB_Obj_Loc_X.Value = Me.Top
        FrmCustom.TB_Obj_Loc_Y.Text = (Me.Left).ToString
        FrmCustom.TB_Obj_Loc_Y.Value = Me.Left
        FrmCustom.TB_Obj_Size_H.Text = Me.Height
        FrmCustom.TB_Obj_Size_H.Value = Me.Height
        FrmCustom.TB_Obj_Size_W.Text = Me.Width
        FrmCustom.TB_Obj_Size_W.Value = Me.Width

        ' sender is the form, so this updates the form's own layout row with its new position and
        ' size.
        Save_Custom_Data(sender) 'Save current (form) attributes
        Disable_FrmCustom_Events = False
    End Sub

    Public Sub Save_Controllers_XML()
        With ds_controllers
            ' WriteSchema embeds the table schema in the file so that column types survive when it
            ' is read back. The file at sControllers is overwritten.
            .WriteXml(sControllers, XmlWriteMode.WriteSchema)
        End With
    End Sub

    Public Sub Save_Settings_XML()
        With ds_settings
            .WriteXml(sSettings, XmlWriteMode.WriteSchema)
        End With
    End Sub

    Public Sub Save_Layout_XML()
        With ds_layout
            ' This is the only place in this file that persists ds_layout. It is called when
            ' customization is turned off and the user answers Yes.
            .WriteXml(sLayoutFile, XmlWriteMode.WriteSchema)
        End With
    End Sub

    Public Sub Load_Custom_Data(sender As Object)
        Dim TControl As Control = CType(sender, Control)
        Dim i_array As Integer

        ' Find works on the view's sort key, so the sort is set to Obj_Name before each lookup.
        ' Find returns the row's position in the view, or -1 if no row matches.
        dv_layout.Sort = "Obj_Name"
        i_array = dv_layout.Find(TControl.Name)

        ' A control with no row gets one built from its live properties, and the second Find
        ' locates the new row at its sorted position.
        If i_array = -1 Then
            'no object record. Create one for this control...
            Save_Custom_Data(TControl)
            i_array = dv_layout.Find(TControl.Name)
        End If

        Disable_FrmCustom_Events = True
        FrmCustom.CB_Obj_Name.Text = TControl.Name
        ' A DBNull column is shown as a default: "" for text, 0 for location and size, and "True"
        ' for visibility. IIf evaluates both branches, but each branch only reads the row.
        FrmCustom.TB_FENRATRA_Description.Text = IIf(Convert.IsDBNull(dv_layout(i_array)("FENRATRA_Desc")) = True, "", dv_layout(i_array)("FENRATRA_Desc"))
        FrmCustom.TB_User_Description.Text = IIf(Convert.IsDBNull(dv_layout(i_array)("User_Desc")) = True, "", dv_layout(i_array)("User_Desc"))
        FrmCustom.TB_Obj_Type.Text = IIf(Convert.IsDBNull(dv_layout(i_array)("Obj_Type")) = True, "", dv_layout(i_array)("Obj_Type"))
        FrmCustom.TB_FENRATRA_Type.Text = IIf(Convert.IsDBNull(dv_layout(i_array)("FENRATRA_Type")) = True, "", dv_layout(i_array)("FENRATRA_Type"))
        ' The numeric fields are set twice, as Text and as Value with CInt, so the stored value
        ' must be numeric or the Value assignment fails.
        FrmCustom.TB_Obj_Loc_X.Text = IIf(Convert.IsDBNull(dv_layout(i_array)("Loc_X")) = True, 0, dv_layout(i_array)("Loc_X"))
        FrmCustom.TB_Obj_Loc_X.Value = CInt(IIf(Convert.IsDBNull(dv_layout(i_array)("Loc_X")) = True, 0, dv_layout(i_array)("Loc_X")))
        FrmCustom.TB_Obj_Loc_Y.Text = IIf(Convert.IsDBNull(dv_layout(i_array)("Loc_Y")) = True, 0, dv_layout(i_array)("Loc_Y"))
        FrmCustom.TB_Obj_Loc_Y.Value = CInt(IIf(Convert.IsDBNull(dv_layout(i_array)("Loc_Y")) = True, 0, dv_layout(i_array)("Loc_Y")))
        FrmCustom.TB_Obj_Size_W.Text = IIf(Convert.IsDBNull(dv_layout(i_array)("Size_W")) = True, 0, dv_layout(i_array)("Size_W"))
        FrmCustom.TB_Obj_Size_W.Value = CInt(IIf(Convert.IsDBNull(dv_layout(i_array)("Size_W")) = True, 0, dv_layout(i_array)("Size_W")))
        FrmCustom.TB_Obj_Size_H.Text = IIf(Convert.IsDBNull(dv_layout(i_array)("Size_H")) = True, 0, dv_layout(i_array)("Size_H"))
        FrmCustom.TB_Obj_Size_H.Value = CInt(IIf(Convert.IsDBNull(dv_layout(i_array)("Size_H")) = True, 0, dv_layout(i_array)("Size_H")))
        FrmCustom.TB_Forecolor.Text = IIf(Convert.IsDBNull(dv_layout(i_array)("Forecolor")) = True, "", dv_layout(i_array)("Forecolor"))
        FrmCustom.TB_Backcolor.Text = IIf(Convert.IsDBNull(dv_layout(i_array)("Backcolor")) = True, "", dv_layout(i_array)("Backcolor"))
        FrmCustom.TB_Font.Text = IIf(Convert.IsDBNull(dv_layout(i_array)("Font")) = True, "", dv_layout(i_array)("Font"))
        FrmCustom.TB_ImageFile.Text = IIf(Convert.IsDBNull(dv_layout(i_array)("ImageFile")) = True, "", dv_layout(i_array)("ImageFile"))
        FrmCustom.CB_Visibility.Text = IIf(Convert.IsDBNull(dv_layout(i_array)("Visible")) = True, "True", dv_layout(i_array)("Visible"))
        Disable_FrmCustom_Events = False

    End Sub

    Public Sub Save_Custom_Data(sender As Object)
        Dim TControl As Control = CType(sender, Control)
        Dim i_array As Integer

        dv_layout.Sort = "Obj_Name"
        i_array = dv_layout.Find(TControl.Name)

        ' A new row takes its values from the control alone. The text fields start empty, Visible
        ' starts as "True", and the colours are stored as ARGB integers.
        If i_array = -1 Then
            'object not found in layout table. Add one and get index
            Dim dvRow As DataRowView
            dvRow = dv_layout.AddNew
            dvRow("Obj_Name") = TControl.Name
            dvRow("Obj_Type") = TControl.GetType.ToString
            dvRow("Tag") = TControl.Tag
            ' FENRATRA_Name falls back to the control name when no AccessibleName is set.
            If TControl.AccessibleName = "" Then
                dvRow("FENRATRA_Name") = TControl.Name
            Else
                dvRow("FENRATRA_Name") = TControl.AccessibleName
            End If
            dvRow("FENRATRA_Type") = ""
            dvRow("FENRATRA_Desc") = ""
            dvRow("User_Desc") = ""
            dvRow("Loc_X") = (TControl.Top).ToString
            dvRow("Loc_Y") = (TControl.Left).ToString
            dvRow("Size_W") = (TControl.Size.Width).ToString
            dvRow("Size_H") = (TControl.Size.Height).ToString
            dvRow("Forecolor") = TControl.ForeColor.ToArgb
            dvRow("Backcolor") = TControl.BackColor.ToArgb
            dvRow("Font") = TControl.Font
            dvRow("Visible") = "True"
            dvRow("ImageFile") = ""
            dvRow("Zorder") = ""
            ' EndEdit commits the DataRowView created by AddNew, and only then does the row become
            ' visible to dv_layout.Find.
            dvRow.EndEdit()

        Else
            'Object already exists in layout table. Save current scaling...
            dv_layout(i_array)("User_Desc") = FrmCustom.TB_User_Description.Text
            dv_layout(i_array)("Loc_X") = (TControl.Top).ToString
            dv_layout(i_array)("Loc_Y") = (TControl.Left).ToString
            dv_layout(i_array)("Size_W") = (TControl.Size.Width).ToString
            dv_layout(i_array)("Size_H") = (TControl.Size.Height).ToString
            dv_layout(i_array)("Forecolor") = TControl.ForeColor.ToArgb
            dv_layout(i_array)("Backcolor") = TControl.BackColor.ToArgb
            dv_layout(i_array)("Font") = TControl.Font
            dv_layout(i_array)("ImageFile") = FrmCustom.TB_ImageFile.Text

            'Make TabControl visible necessary for debugging
            If Tab_Control.Visible = True Then
                dv_layout(i_array)("Visible") = TControl.Visible.ToString
            End If
            'Note: we want to save the layout file with all objects visible so we can continue working
            'However, as a result, that file will show all tabs when started normally and it will also have
            'the Tab_Control bolder visible, so we'll want to hide both of those. This has to be done after the
            'application starts ot does no good to hide here because the save isn't done until after the
            'app completes. Hiding will be done on the Form_Load() and Show_Main_Screen() subs
            'so everything get set properly.
            '
            'So, we need to detect the form and do special handling to allow the form visible property
            'to be saved since layout is always run with it invisible
            If TControl Is FindControlByName("FrmMain") Then
                dv_layout(i_array)("Visible") = "False"
            End If

            'This sets the zorder based on the controls current index in the Tab_Control's control collection
            If TControl.Parent Is FindControlByName("Tab_Control") Then
                ' GetChildIndex gives the control's position in Tab_Control.Controls, where 0 is
                ' the front of the z-order. Only direct children of Tab_Control get a z-order
                ' saved.
                dv_layout(i_array)("zorder") = Tab_Control.Controls.GetChildIndex(TControl)
            End If

        End If
    End Sub

    Private Sub CB_EnableObjectCustomization_CheckedChanged(sender As Object, e As EventArgs) Handles CB_EnableObjectCustomization.CheckedChanged
        If CB_EnableObjectCustomization.Checked = True Then
            ' A Size of 0×0 for MinimumSize and MaximumSize removes both limits, so the form can
            ' be resized freely while customizing.
            Dim keepsize As Size = Me.Size
            keepsize.Width = 0
            keepsize.Height = 0
            Me.MinimumSize = keepsize
            Me.MaximumSize = keepsize
            ' Load_Custom_Data creates the form's layout row if it is missing, and then the
            ' location fields are overwritten with the form's current Top and Left.
            Load_Custom_Data(Me) 'Write initial form properties (user can change)
            FrmCustom.TB_Obj_Loc_X.Text = (Me.Top).ToString
            FrmCustom.TB_Obj_Loc_X.Value = Me.Top
            FrmCustom.TB_Obj_Loc_Y.Text = (Me.Left).ToString
            FrmCustom.TB_Obj_Loc_Y.Value = Me.Left
            SelectedControl = Me
            TabControl1.SelectTab(0)
            FrmCustom.Show()
            FrmCustom.CB_Obj_Name.Select()
        Else
            'Do application cleanup/reload...
            Me.MinimumSize = Me.Size
            Me.MaximumSize = Me.Size
            FrmCustom.Hide()
            Dim yn As DialogResult = MessageBox.Show("Do you want to save your customizations?" & vbNewLine & "(Not saving will force an application restart to reload your data.)",
                                     "Save Customizations", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' Only Yes writes the file. The last selection is saved first, so edits still shown in
            ' FrmCustom are included.
            If yn = Windows.Forms.DialogResult.Yes Then
                ' The selected control's last edits go into ds_layout, which is then written over
                ' sLayoutFile.
                Save_Custom_Data(SelectedControl)
                Save_Layout_XML()
            ElseIf yn = Windows.Forms.DialogResult.No Then
                'Flag an immediate restart and cause a Timer event with "*Restart*" text
                ListBox_Msg_Queue.Items.Add("*Restart*")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Parses text in the Font.ToString form, such as "[Font: Name=Arial, Size=26, Units=3,
    ''' GdiCharSet=1, GdiVerticalFont=False]". The first and last characters are removed, "Font:" is
    ''' dropped, and the rest is split into key=value pairs. That example yields Arial 26 with unit
    ''' 3 (GraphicsUnit.Point), character set 1 and no vertical font. The style is always Regular
    ''' because the string carries no style.
    ''' </summary>
    Private Function GetFontByString(ByVal sFont As String) As Font
        '       <Setting Name="KV_Image_Font" Serialize_As="Font">
        '            <value>Font: Name=Arial, Size=26, Units=3, GdiCharSet=1, GdiVerticalFont=False</value>
        '        </Setting>

        Dim fontString As String = sFont.Substring(1, sFont.Length - 2)
        fontString = Replace(fontString, "Font:", vbNullString)
        Dim fArgs As String() = Split(fontString, ",")
        Dim fName As String = ""
        Dim fSize As Single
        Dim fStyle As FontStyle = FontStyle.Regular
        Dim fUnit As GraphicsUnit = GraphicsUnit.Point
        Dim fGCS As Byte
        Dim fGVF As Boolean
        Dim fParam As String()
        For Each keyval As String In fArgs
            keyval = Trim(keyval)
            fParam = Split(keyval, "=")
            ' Pieces without an "=" are skipped. Keys are matched exactly, except Name, which
            ' matches any key containing "Name". Keys that are not recognised leave their defaults
            ' in place.
            If fParam.GetUpperBound(0) > 0 Then
                If fParam(0).IndexOf("Name") <> -1 Then
                    fName = fParam(1)
                ElseIf fParam(0) = "Size" Then
                    fSize = fParam(1)
                ElseIf fParam(0) = "Units" Then
                    fUnit = CInt(fParam(1))
                ElseIf fParam(0) = "GdiCharSet" Then
                    fGCS = CByte(fParam(1))
                ElseIf fParam(0) = "GdiVerticalFont" Then
                    fGVF = CBool(fParam(1))
                End If
            End If
        Next

        Return New Font(fName, fSize, fStyle, fUnit, fGCS, fGVF)
    End Function

    Public Function Get_Associated_Controls(sControl As String) As String
        Dim sAssociatedControls As String = ""
        dv_layout.Sort = "Obj_Name"
        Dim i_array As Integer = dv_layout.Find(sControl)
        If i_array = -1 Then

        End If
        Return sAssociatedControls
    End Function

    Public Function FindControlByName(sControl As String) As Control
        ' Both "FrmMain" and "GarvoNex" resolve to this form itself, because the form is not
        ' inside its own Controls collection.
        If Trim(sControl) = "FrmMain" Then Return Me
        If Trim(sControl) = "GarvoNex" Then Return Me

        ' Passing True makes Find search the whole control tree, not just the form's direct
        ' children. Surrounding spaces in the name are trimmed first.
        Dim ctls As Control() = Me.Controls.Find(Trim(sControl), True)

        If ctls Is Nothing OrElse ctls.Length = 0 Then
            Return Nothing
        Else
            ' When several controls share the name, the first match is returned.
            Return ctls(0)
        End If
    End Function


    Private Sub Btn_Save_Zorder_Click(sender As Object, e As EventArgs)
        ' Each direct child of Tab_Control goes through Save_Custom_Data, which creates missing
        ' rows and, because the parent is Tab_Control, records each child's current z-order index.
        For Each ctl As Object In Tab_Control.Controls
            Save_Custom_Data(ctl)
            SetStatusBarCenter("Object properties saved.")
        Next
    End Sub
End Class
