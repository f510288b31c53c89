''' <summary>The Setup tab's edits, the layout file chooser, customization and About.</summary>
<TestFixture>
Public Class SetupTests

    <TearDown>
    Public Sub TearDown()
        ' CloseMain stops the form's timers and drops the default GarvoNex, FrmCustom and
        ' SplashScreen instances, so the next ShowMain builds new ones.
        CloseMain()
    End Sub

    <Test>
    Public Sub AboutShowsTheSplashAsADialogThatItsXButtonHides()
        Dim f = ShowMain(WriteFiles("", "<control><Obj_Name>Btn_About</Obj_Name><User_Desc>About</User_Desc><Visible>True</Visible></control>"))
        f.TabControl1.SelectTab(f.Tab_Setup)
        Dim splash As Global.GarvoNex.SplashScreen = Global.GarvoNex.My.MyProject.Forms.SplashScreen
        Dim seen As String = Nothing
        ' Btn_About shows the splash modally, so PerformClick below returns only once the splash
        ' closes. Harness's closer skips SplashScreen, so this timer fires inside that modal loop,
        ' records the message only while the splash is modal and visible, then presses its close
        ' button.
        Dim closer As New Timer With {.Interval = 300}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    seen = If(splash.Modal AndAlso splash.Visible, splash.StartupMessage.Text, "")
                                    splash.Btn_Close.PerformClick()
                                End Sub
        closer.Start()
        f.Btn_About.PerformClick()
        Assert.AreEqual("Support at:  http://forum.vendor.example/", seen)
        Assert.IsFalse(splash.Visible)
    End Sub

    <Test>
    Public Sub LeavingTheSetupBoxesWritesTheSettingsFile()
        Dim f = ShowMain(WriteFiles(""))
        f.TabControl1.SelectTab(f.Tab_Setup)
        Dim boxes As Control() = {f.TextBox_IP_Address, f.TextBox_Username, f.TextBox_Password, f.TB_XML_File}
        Dim values As String() = {"127.0.0.5:81", "brewer", "secret", "config-layout-2.xml"}
        For i As Integer = 0 To 3
            ' Selecting each box before filling it means the next Select moves focus away from it,
            ' and leaving a box is what the assertions expect to write the settings file. The
            ' fourth box is left when the interval is selected.
            boxes(i).Select()
            boxes(i).Text = values(i)
        Next
        f.NumUpDn_Poll_Interval.Select()
        ' The interval control is never left, so the assertions expect the change itself to reach
        ' both refresh_rate in the file and Timer_Msg_Queue.Interval.
        f.NumUpDn_Poll_Interval.Value = 450

        Dim ids As String() = {"ip", "username", "password", "default_layout"}
        For i As Integer = 0 To 3
            Assert.AreEqual(values(i), SettingInFile(f.sSettings, ids(i)))
        Next
        Assert.AreEqual("450", SettingInFile(f.sSettings, "refresh_rate"))
        Assert.AreEqual(450.0, f.Timer_Msg_Queue.Interval)
    End Sub

    <Test>
    Public Sub ChosenLayoutFileRestartsTheProgramOnlyWhenAnsweredYes()
        Dim f = ShowMain(WriteFiles(""))
        ' Stopping Timer_Msg_Queue keeps that timer idle while the test reads ListBox_Msg_Queue.
        f.Timer_Msg_Queue.Stop()
        f.TabControl1.SelectTab(f.Tab_Setup)
        For Each name As String In {"config-layout-2.xml", "config-layout-3.xml"}
            File.Copy(Path.Combine(Folder, "config-layout.xml"), Path.Combine(Folder, name))
        Next

        ' The file dialog gets the name typed in and Open, the question after it the reply.
        Dim chosen As String = "config-layout-2.xml", reply As String = "Yes"
        ' Closer_Tick calls OnDialog before it picks a button by Answer. Setting Answer here
        ' therefore sends Open to the file dialog, whose name box is its DropDown-style combo, and
        ' sends reply to the question that follows.
        OnDialog = Sub(d)
                       Answer = If(d.Text = "Open", "Open", reply)
                       If d.Text = "Open" Then d.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Path.Combine(Folder, chosen)
                   End Sub
        f.Btn_XML_File.PerformClick()
        Assert.AreEqual("config-layout-2.xml", f.TB_XML_File.Text)
        Assert.AreEqual("config-layout-2.xml", SettingInFile(f.sSettings, "default_layout"))
        ' Yes stores the chosen name and queues *Restart*. The second round answers No, so
        ' config-layout-2.xml stays in both the box and the file, and nothing is queued.
        Assert.AreEqual("*Restart*", f.ListBox_Msg_Queue.Items(0))

        f.ListBox_Msg_Queue.Items.Clear()
        chosen = "config-layout-3.xml"
        reply = "No"
        f.Btn_XML_File.PerformClick()
        Assert.AreEqual("config-layout-2.xml", f.TB_XML_File.Text)
        Assert.AreEqual("config-layout-2.xml", SettingInFile(f.sSettings, "default_layout"))
        Assert.AreEqual(0, f.ListBox_Msg_Queue.Items.Count)
    End Sub

    <Test>
    Public Sub CustomizationDialogEditsTheSelectedControl()
        Dim f = ShowMain(WriteFiles(""))
        f.CB_EnableObjectCustomization.Checked = True
        Dim custom As Global.GarvoNex.FrmCustom = Global.GarvoNex.My.MyProject.Forms.FrmCustom
        Assert.IsTrue(custom.Visible)
        custom.CB_Obj_Name.Text = "Device_Name"
        Assert.AreSame(f.Device_Name, f.SelectedControl)

        custom.TB_User_Description.Text = "Kettle"
        custom.TB_Obj_Loc_X.Value = 40
        custom.TB_Obj_Loc_Y.Value = 50
        custom.TB_Obj_Size_W.Value = 200
        custom.TB_Obj_Size_H.Value = 30
        Assert.AreEqual("Kettle", f.Device_Name.Text)
        ' Loc_X sets the vertical coordinate and Loc_Y the horizontal one. X 40 and Y 50 give Top
        ' 40 and Left 50, hence Rectangle(50, 40, 200, 30).
        Assert.AreEqual(New Rectangle(50, 40, 200, 30), f.Device_Name.Bounds)

        ' With Answer empty, Closer_Tick closes each colour or font dialog after OnDialog has set
        ' its value.
        OnDialog = Sub(d) custom.ColorDialog1.Color = Color.Orange
        custom.Btn_GetForecolor.PerformClick()
        OnDialog = Sub(d) custom.ColorDialog1.Color = Color.Navy
        custom.Btn_GetBackcolor.PerformClick()
        Dim serif As New Font(FontFamily.GenericSerif, 14)
        OnDialog = Sub(d) custom.FontDialog1.Font = serif
        custom.Btn_GetFont.PerformClick()
        Assert.AreEqual(Color.Orange.ToArgb(), f.Device_Name.ForeColor.ToArgb())
        Assert.AreEqual(Color.Navy.ToArgb(), f.Device_Name.BackColor.ToArgb())
        Assert.AreEqual(serif.Name, f.Device_Name.Font.Name)

        Dim image As String = Path.Combine(Folder, "dot.png")
        Using dot As New Bitmap(2, 2)
            dot.Save(image)
        End Using
        ' Focus leaves TB_ImageFile after the path is typed, which is when the image is expected
        ' to load.
        custom.TB_ImageFile.Select()
        custom.TB_ImageFile.Text = image
        custom.TB_User_Description.Select()
        Assert.IsNotNull(f.Device_Name.BackgroundImage)

        custom.Btn_SendToBack.PerformClick()
        ' Child index 0 is the front of the z-order and Count - 1 is the back.
        Assert.AreEqual(f.Tab_Control.Controls.Count - 1, f.Tab_Control.Controls.GetChildIndex(f.Device_Name))
        custom.Btn_BringToFront.PerformClick()
        Assert.AreEqual(0, f.Tab_Control.Controls.GetChildIndex(f.Device_Name))

        custom.CB_Visibility.SelectedItem = "False"
        Assert.IsFalse(f.Device_Name.Visible)
    End Sub

    <Test>
    Public Sub ClickingOrDraggingSelectsAndMovesAndResizingRecordsTheSize()
        Dim f = ShowMain(WriteFiles(""))
        f.Timer_Msg_Queue.Stop()
        f.CB_EnableObjectCustomization.Checked = True
        Dim custom As Global.GarvoNex.FrmCustom = Global.GarvoNex.My.MyProject.Forms.FrmCustom

        ' With customization on, a click selects the button and fills FrmCustom instead of queuing
        ' anything.
        f.Out_1_Button.PerformClick()
        Assert.AreSame(f.Out_1_Button, f.SelectedControl)
        Assert.AreEqual("Out_1_Button", custom.CB_Obj_Name.Text)
        Assert.AreEqual(0, f.ListBox_Msg_Queue.Items.Count)

        Dim start As Point = f.Out_0_Button.Location
        Dim mouse As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
        ' The drag is measured from Cursor.Position, not from the event's fixed 5,5 point. Moving
        ' from 400,400 to 430,420 shifts the button 30 across and 20 down, and TB_Obj_Loc_X shows
        ' the new Top.
        Cursor.Position = New Point(400, 400)
        Raise(f.Out_0_Button, "OnMouseDown", mouse)
        Cursor.Position = New Point(430, 420)
        Raise(f.Out_0_Button, "OnMouseMove", mouse)
        Raise(f.Out_0_Button, "OnMouseUp", mouse)
        Assert.AreSame(f.Out_0_Button, f.SelectedControl)
        Assert.AreEqual(New Point(start.X + 30, start.Y + 20), f.Out_0_Button.Location)
        Assert.AreEqual(start.Y + 20, custom.TB_Obj_Loc_X.Value)

        f.Size = New Size(1500, 700)
        Raise(f, "OnResizeEnd", EventArgs.Empty)
        ' DataView.Find searches on the sort key, so sorting by Obj_Name first lets it find the
        ' form's own GarvoNex row, where the resize end stores the size as strings.
        f.dv_layout.Sort = "Obj_Name"
        Dim row As DataRowView = f.dv_layout(f.dv_layout.Find("GarvoNex"))
        Assert.AreEqual("1500", row("Size_W"))
        Assert.AreEqual("700", row("Size_H"))
    End Sub

    <Test>
    Public Sub EndingCustomizationSavesTheLayoutOnYesAndRestartsOnNo()
        Dim settings As String = WriteFiles("")
        Dim f = ShowMain(settings)
        f.Timer_Msg_Queue.Stop()
        f.CB_EnableObjectCustomization.Checked = True
        Dim custom As Global.GarvoNex.FrmCustom = Global.GarvoNex.My.MyProject.Forms.FrmCustom
        custom.CB_Obj_Name.Text = "Device_Name"
        custom.TB_User_Description.Text = "Kettle"
        custom.TB_Obj_Loc_X.Value = 40
        ' Unchecking asks a question. Yes hides FrmCustom and queues nothing, and it writes the
        ' layout that the reload below reads back.
        Answer = "Yes"
        f.CB_EnableObjectCustomization.Checked = False
        Assert.IsFalse(custom.Visible)
        Assert.IsFalse(f.CB_EnableObjectCustomization.Checked)
        Assert.AreEqual(0, f.ListBox_Msg_Queue.Items.Count)

        CloseMain()
        f = ShowMain(settings)
        f.Timer_Msg_Queue.Stop()
        Assert.AreEqual("Kettle", f.Device_Name.Text)
        Assert.AreEqual(40, f.Device_Name.Top)

        f.CB_EnableObjectCustomization.Checked = True
        Answer = "No"
        ' Closing FrmCustom directly asks the same question, and No queues *Restart*.
        Global.GarvoNex.My.MyProject.Forms.FrmCustom.Close()
        Assert.AreEqual("*Restart*", f.ListBox_Msg_Queue.Items(0))
    End Sub

End Class
