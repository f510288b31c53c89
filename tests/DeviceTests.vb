Imports System.Xml
Imports Newtonsoft.Json.Linq
Imports FenratraStandIn

''' <summary>The dashboard and its commands against the controller stand-in.</summary>
<TestFixture>
Public Class DeviceTests

    Private Device As Controller
    Private Main As Global.GarvoNex.GarvoNex

    <SetUp>
    Public Sub StartBoth()
        Device = StartDevice()
        Main = ShowMain(WriteFiles("", "<control><Obj_Name>Btn_Finder</Obj_Name><User_Desc>Run Finder</User_Desc><Visible>True</Visible></control>",
                                   "<setting><id>broadcast_address</id><value>127.0.0.2</value></setting>"))
        Main.TextBox_IP_Address.Text = Device.Address
    End Sub

    <TearDown>
    Public Sub StopBoth()
        ' This runs after every test: the form closes first, then Stop closes the HttpListener and
        ' the UDP socket so the next SetUp can listen on them again.
        CloseMain()
        Device.Stop()
    End Sub

    ''' <summary>
    ''' Pump's result is asserted, so a condition not met within the limit, 10 seconds by default,
    ''' fails the test with "timed out".
    ''' </summary>
    Private Sub Until(condition As Func(Of Boolean), Optional seconds As Integer = 10)
        Assert.IsTrue(Pump(condition, seconds), "timed out")
    End Sub

    <Test>
    Public Sub PollPaintsTheDashboard()
        Until(Function() Main.Temperature_0_Value.Text = "152.3 F")
        Assert.AreEqual("------", Main.Temperature_2_Value.Text)
        Assert.AreEqual("155.0 F", Main.Setpoint_0_Value.Text)
        Assert.AreEqual("------", Main.Setpoint_2_Value.Text)
        Assert.AreEqual(Color.CornflowerBlue, Main.Din_3_Button.BackColor)
        Assert.AreEqual(Color.WhiteSmoke, Main.Din_1_Button.BackColor)
        Assert.AreEqual(Color.CornflowerBlue, Main.Out_0_Button.BackColor)
        Assert.AreEqual(Color.WhiteSmoke, Main.Out_1_Button.BackColor)
        Assert.AreEqual(Color.MediumSeaGreen, Main.Process_0_Run.BackColor)
        Assert.IsTrue(Main.Process_0_Pause.Visible)
        Assert.AreEqual("Pause", Main.Process_0_Pause.Text)
        Assert.AreEqual(Color.CornflowerBlue, Main.Process_0_State_1.BackColor)
        Assert.AreEqual(Color.WhiteSmoke, Main.Process_0_State_0.BackColor)
        Assert.AreEqual(Color.Red, Main.Process_1_Run.BackColor)
        Assert.IsFalse(Main.Process_1_Pause.Visible)
        StringAssert.StartsWith("Refreshed in: ", Main.StatusBarPanel_Right.Text)
        StringAssert.StartsWith(" Outstanding API Requests: ", Main.StatusBarPanel_Left.Text)
        ' Each Answer call first runs CountTimers, which adds the tenths of a second gone by to
        ' the timers of running, unpaused processes, so this waits until a poll shows that growth.
        Until(Function() Main.Process_0_Timer_0_Value.Text <> "00:00:00")
        Until(Function() Main.Alarm_Button.BackColor = Color.Red)
        Until(Function() Main.Alarm_Button.BackColor = Color.WhiteSmoke)
    End Sub

    <Test>
    Public Sub NoReplyForFiveSecondsShowsNotConnected()
        Until(Function() Main.StatusBarPanel_Right.Text.StartsWith("Refreshed in"))
        Device.Stop()
        Until(Function() Main.StatusBarPanel_Right.Text = "FENRATRA not connected!")
        Until(Function() Dialogs.Contains("Communications Error"))
    End Sub

    <Test>
    Public Sub OutputAlarmAndEStopButtonsChangeTheDevice()
        ' Waiting until TEMP0 is replaced makes sure a poll has painted the dashboard before any
        ' button is clicked.
        Until(Function() Main.Temperature_0_Value.Text <> "TEMP0")
        Main.Out_1_Button.PerformClick()
        Until(Function() CInt(Device.State("output")(1)) = 1 AndAlso Main.Out_1_Button.BackColor = Color.CornflowerBlue)
        Main.Out_1_Button.PerformClick()
        Until(Function() CInt(Device.State("output")(1)) = 0 AndAlso Main.Out_1_Button.BackColor = Color.WhiteSmoke)
        Main.Alarm_Button.PerformClick()
        Until(Function() Not CBool(Device.State("alarm")))
        Pump(Function() False, 1)
        Assert.AreEqual(Color.WhiteSmoke, Main.Alarm_Button.BackColor)
        Main.Estop_Button.PerformClick()
        ' An estop POST with estop true clears running and paused on every process and zeroes
        ' every output; with estop false, Answer returns Nothing.
        Until(Function() Main.Process_0_Run.BackColor = Color.Red AndAlso Main.Out_0_Button.BackColor = Color.WhiteSmoke)
        Assert.IsFalse(CBool(Device.State("process")(0)("running")))
    End Sub

    <Test>
    Public Sub ProcessButtonsRunPauseAndStep()
        ' The token is the live object inside State, so the later asserts read what the process
        ' POST writes through p(change.Name).
        Dim process As JToken = Device.State("process")(2)
        Until(Function() Main.Process_2_Run.BackColor = Color.Red)
        Main.Process_2_Run.PerformClick()
        Until(Function() Main.Process_2_Run.BackColor = Color.MediumSeaGreen AndAlso Main.Process_2_Pause.Visible)
        ' A process POST may carry only running, paused and current_state; any other key makes
        ' Answer return Nothing.
        Main.Process_2_State_3.PerformClick()
        Until(Function() Main.Process_2_State_3.BackColor = Color.CornflowerBlue)
        Assert.AreEqual(3, CInt(process("current_state")))
        Main.Process_2_Pause.PerformClick()
        Until(Function() Main.Process_2_Pause.Text = "Resume" AndAlso Main.Process_2_Pause.BackColor = Color.Yellow)
        Main.Process_2_Pause.PerformClick()
        Until(Function() Main.Process_2_Pause.Text = "Pause")
        Main.Process_2_Run.PerformClick()
        Until(Function() Main.Process_2_Run.BackColor = Color.Red AndAlso Not Main.Process_2_Pause.Visible)
        Assert.IsFalse(CBool(process("running")))
    End Sub

    <Test>
    Public Sub GetFenratraFetchesTheNames()
        Device.State("system")("require_auth") = True
        Main.TabControl1.SelectTab(Main.Tab_Setup)
        Main.Btn_Refresh_Names.PerformClick()
        ' The name fetch goes through per-index GET paths (process, process/timer, temp, din,
        ' output), hence the 60 second limit.
        Until(Function() Main.Btn_Refresh_Names.Enabled, 60)
        Assert.AreEqual("FENRATRA-462", Main.Device_Type.Text)
        Assert.AreEqual("2.1", Main.Device_Version.Text)
        Assert.AreEqual("417", Main.Device_Build.Text)
        Assert.AreEqual("Stand-in", Main.Device_Name.Text)
        Assert.AreEqual("Whirlpool", Main.Process_7_Run.Text)
        Assert.AreEqual("Mash step 7", Main.Process_0_State_7.Text)
        ' The process/n/timer reply wraps each entry of timer_names as {"name": ...}.
        Assert.AreEqual("Chill T3", Main.Process_3_Timer_3_Label.Text)
        Assert.AreEqual("Probe 5", Main.Temperature_5_Label.Text)
        ' One temp name fills both the temperature and the setpoint label.
        Assert.AreEqual("Probe 5", Main.Setpoint_5_Label.Text)
        Assert.AreEqual("Input 6", Main.Din_6_Button.Text)
        Assert.AreEqual("Relay 17", Main.Out_17_Button.Text)
        Assert.AreEqual("True", SettingInFile(Main.sSettings, "celcius"))
        Assert.AreEqual("True", SettingInFile(Main.sSettings, "require_auth"))
        Dim layout As New DataSet
        layout.ReadXml(Main.sLayoutFile)
        ' Names are also written into the layout file's FENRATRA_Desc column.
        Assert.AreEqual("Relay 17", layout.Tables(0).Select("Obj_Name = 'Out_17_Button'")(0)("FENRATRA_Desc"))
    End Sub

    <Test>
    Public Sub CommsLogAppendsEachParsedReply()
        Dim log As String = Path.Combine(Main.sAppPath, "commslog.txt")
        File.Delete(log)
        Main.CommsLogging = True
        Until(Function() File.Exists(log))
        Until(Function() Main.Temperature_0_Value.Text <> "TEMP0")
        Main.CommsLogging = False
        ' Each log entry starts with the request path, then "*", then the JSON reply, the same
        ' form as the canned replies below.
        StringAssert.StartsWith("/api/poll*{", File.ReadAllText(log))
    End Sub

    <Test>
    Public Sub ChannelsAndOutputsPastTheFirstOnlyForA462()
        Until(Function() Main.Temperature_0_Value.Text = "152.3 F")
        Assert.AreEqual("TEMP4", Main.Temperature_4_Value.Text)
        Assert.AreEqual("Din4", Main.Din_4_Button.Text)
        Main.Out_7_Button.PerformClick()
        Assert.IsFalse(Main.StatusBarPanel_Center.Text.Contains("Output #7"))

        Main.Device_Type.Text = "FENRATRA-462"
        Device.State("temp")(0) = 1524
        Until(Function() Main.Temperature_4_Value.Text = "100.0 F")
        Assert.AreEqual("------", Main.Temperature_7_Value.Text)
        Main.Out_7_Button.PerformClick()
        Until(Function() CInt(Device.State("output")(7)) = 1)
    End Sub

    <Test>
    Public Sub TimersCountHoursPastADay()
        ' Paused, so CountTimers leaves these timers fixed. Timers are tenths of a second: 900000
        ' is 90000 s, shown as 25:00:00; 3661 is 366.1 s, shown as 00:06:06 with the tenth
        ' dropped; 864005 is 86400.5 s, shown as 24:00:00.
        Device.State("process")(0)("paused") = True
        Device.State("process")(0)("timers") = New JArray(900000, 3661, 0, 864005)
        Until(Function() Main.Process_0_Timer_0_Value.Text = "25:00:00")
        Assert.AreEqual("00:06:06", Main.Process_0_Timer_1_Value.Text)
        Assert.AreEqual("24:00:00", Main.Process_0_Timer_3_Value.Text)
    End Sub

    <Test>
    Public Sub RepliesThatDoNotParseChangeNothing()
        Main.TextBox_IP_Address.Text = ""
        Pump(Function() False, 1)
        Dim before As Integer = Main.Async_Req_Cnt
        ' Each string has the path*body form: malformed JSON, a poll body that is not an object,
        ' and a device body that is an array.
        For Each reply As String In {"/api/poll*{not json", "/api/poll*False", "/api/device*[1]"}
            ' The delegate ignores its arguments and returns the canned reply; BeginInvoke runs it
            ' on a pool thread and hands the result to Callback_FENRATRA_Data.
            Dim answer As New Global.GarvoNex.GarvoNex.WRequestDelegate(Function(u, m, p) reply)
            answer.BeginInvoke("", "GET", "", AddressOf Main.Callback_FENRATRA_Data, Nothing)
        Next
        ' The count is expected to drop by one for each of the three replies, even though none of
        ' them parses.
        Until(Function() Main.Async_Req_Cnt = before - 3)
        Assert.AreEqual("", Main.FENRATRA_Poll_Data)
        Assert.AreEqual("Device_Type", Main.Device_Type.Text)
    End Sub

    <Test>
    Public Sub FinderDiscoversTheDevice()
        Dim printed As New StringWriter
        Dim console0 As TextWriter = Console.Out
        ' Synchronized guards the captured writer, since the line may be written from a thread
        ' other than the test's; Finally puts the console back even when the wait fails.
        Console.SetOut(TextWriter.Synchronized(printed))
        Try
            Main.TabControl1.SelectTab(Main.Tab_Setup)
            Main.Btn_Finder.PerformClick()
            ' This is the default instance, the same one Btn_Finder_Click opens with
            ' FrmFinder.Show().
            Dim finder As Global.GarvoNex.FrmFinder = Global.GarvoNex.My.MyProject.Forms.FrmFinder
            Assert.IsTrue(finder.Visible)
            finder.Btn_Find.PerformClick()
            Until(Function() printed.ToString().Contains("received: FENRATRA-462 Stand-in"))
            finder.Close()
        Finally
            Console.SetOut(console0)
        End Try
    End Sub

End Class
