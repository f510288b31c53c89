' Handles each finished asynchronous request. The callback ends the delegate call, normalizes the
' reply text, splits it at the first asterisk into a request path and a JSON body, and restarts
' the watchdog timer. It then parses the body into a JObject, optionally appends the reply to
' commslog.txt under CommsLogLock, and routes it by exact path. A poll reply goes to
' FENRATRA_Poll_Data for the UI update timer; other replies are saved as names and labels through
' Save_ConfigData or WriteSettingsValue. Replies on timer paths arrive as bare arrays and are
' wrapped into an object before parsing. Async_Req_Cnt, both timers and the poll field are form
' state shared with the rest of GarvoNex.
Imports System.Threading
Imports System.IO
Imports System.Net.Sockets
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Security.Cryptography

Partial Class GarvoNex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Per form instance, and in the code shown only this callback takes it, so it serializes just
    ''' the appends made here to commslog.txt.
    ''' </summary>
    Private ReadOnly CommsLogLock As New Object

    ''' <summary>
    ''' Meant to be the AsyncCallback of a WRequestDelegate BeginInvoke, so result must be the
    ''' remoting AsyncResult of that delegate call; any other IAsyncResult makes the CType below
    ''' throw InvalidCastException. An exception raised anywhere in the body, including a missing
    ''' JSON key further down, leaves this method unhandled.
    ''' </summary>
    Public Sub Callback_FENRATRA_Data(ByVal result As IAsyncResult)

        Dim data_received As String
        Dim path_received As String
        Dim return_data As String
        Dim path_index As Integer

        '--- get the async data returned ---
        Dim r As System.Runtime.Remoting.Messaging.AsyncResult = CType(result, System.Runtime.Remoting.Messaging.AsyncResult)
        ' The delegate that began the call is recovered from the AsyncResult because EndInvoke has
        ' to be called on that same delegate to collect the returned string.
        Dim mc As WRequestDelegate = CType(r.AsyncDelegate, WRequestDelegate)

        ' EndInvoke rethrows any exception raised by the request.
        data_received = mc.EndInvoke(result)

        ' The count drops only after EndInvoke has returned, so a request whose EndInvoke throws
        ' is never taken off Async_Req_Cnt.
        Async_Req_Cnt -= 1

        ' In VB "\b" is the two characters backslash and b, not an escape, so every such pair is
        ' removed anywhere in the text, inside strings too. This runs before nulls are quoted.
        ' Example: {"a":null,"b":"x\by"} becomes {"a":"null","b":"xy"}.
        data_received = data_received.Replace("\b", "")
        ' Every JSON null is quoted, so it becomes the string "null", and ToString below returns
        ' that text, which is what gets saved. String values are matched whole and kept as they are.
        data_received = System.Text.RegularExpressions.Regex.Replace(data_received, """(?:[^""\\]|\\.)*""|\bnull\b",
            Function(m) If(m.Value = "null", Chr(34) & "null" & Chr(34), m.Value))

        '--- determine the path returned ---
        path_index = data_received.IndexOf("*")

        ' path_index is the zero-based position of the first asterisk. A reply with no asterisk is
        ' dropped silently: nothing is logged, the watchdog is not restarted and nothing is saved.
        ' A reply that starts with an asterisk gives an empty path, which matches no case below.
        If path_index <> -1 Then
            '--- get the path of the data ---
            path_received = Mid(data_received, 1, path_index)
            ' Worked example for "/api/poll*{...}": the path "/api/poll" is 9 characters, so
            ' path_index is 9 and Mid from 1 takes those 9. Mid$ then starts at position 11
            ' (one-based), the first character after the asterisk. The requested length is one
            ' more than what remains, but Mid simply stops at the end. Any later asterisks stay in
            ' the body.
            return_data = Mid$(data_received, path_index + 2, (Len(data_received) - path_index))
            ' The comparison is against the body alone, so only a body of exactly False ends here.
            ' It does so before the watchdog restart below, so such a reply does not extend
            ' polling.
            If return_data = "False" Then
                DebugLog("**  Callback_FENRATRA_Data triggered, but no data received!")
                Exit Sub
            End If

            ' restart polling, watchdog in case of glitch
            Timer_Watchdog.Interval = 5000
            ' This runs before the JSON is parsed, so a reply with a path and an unparsable body
            ' still restarts the watchdog.
            Timer_Watchdog.Start()

            ' The search covers the whole reply, path included, so any path ending in /timer
            ' matches. Example: "/api/process/2/timer*[{...},{...}]" yields the body
            ' {"timers":[{...},{...}]}, which JObject.Parse accepts and the timer cases read back
            ' through Json_data("timers").
            If data_received.IndexOf("/timer*") <> -1 Then
                return_data = "{" & Chr(34) & "timers" & Chr(34) & ":" & return_data & "}"
                DebugLog("* Fixed /timer*: " & path_received & " * " & return_data)
            End If

            Dim Json_data As JObject
            Try
                ' JObject.Parse accepts only an object at the root, so an array, a scalar or
                ' malformed text all throw and take the exit below. In that case nothing is logged
                ' to the comms file and nothing is saved, and the exception text itself is not
                ' recorded.
                Json_data = JObject.Parse(return_data)
            Catch ex As Exception
                DebugLog("Callback_FENRATRA_Data encountered exception loading Json_Data")
                Exit Sub
            End Try


            ' log incoming commands if desired
            If CommsLogging = True Then
                ' The log lives beside the application in sAppPath, so every reply that gets this
                ' far appends to the same file.
                Dim myfile As String = Path.Combine(sAppPath, "commslog.txt")

                ' Append mode creates the file on first use. The line written is the reply after
                ' the edits above, not the text exactly as received, and only for replies that
                ' parsed.
                ' Replies complete on different pool threads, so one writer at a time opens the file.
                SyncLock CommsLogLock
                    Using outputFile As New StreamWriter(myfile, True)
                        ' The whole reply is written, path and asterisk included, for example
                        ' "/api/poll*{...}". For timer paths the log holds the bare array, because
                        ' the wrapping was applied only to return_data.
                        outputFile.WriteLine(data_received)
                    End Using
                End SyncLock
            End If

            ' fill specific variables 
            Select Case path_received
                Case "/api/poll"
                    ' The body is stored as text rather than as the parsed JObject. Enabling
                    ' Timer_UI_Update at 50 ms is how the poll result reaches the UI, after a
                    ' short delay and from the timer rather than from this pool thread.
                    FENRATRA_Poll_Data = return_data
                    Timer_UI_Update.Interval = 50
                    Timer_UI_Update.Enabled = True

                Case "/api/device"
                    ' Every key read here must be present: a missing key yields Nothing, and
                    ' ToString then throws NullReferenceException. Because the log text is built
                    ' before any save, a reply missing a key saves none of the four values.
                    DebugLog("Device_type: " & Json_data("type").ToString & vbCrLf & _
                                "Device_version: " & Json_data("version").ToString & vbCrLf & _
                                "Device_build: " & Json_data("build").ToString & vbCrLf & _
                                "Device_name: " & Json_data("name").ToString & vbCrLf)
                    Save_ConfigData("Device_Type", Json_data("type").ToString)
                    Save_ConfigData("Device_Version", Json_data("version").ToString)
                    Save_ConfigData("Device_Build", Json_data("build").ToString)
                    Save_ConfigData("Device_Name", Json_data("name").ToString)

                Case "/api/system"
                    DebugLog("celsius: " & Json_data("celsius").ToString & vbCrLf & _
                            "alarm_to_reg10: " & Json_data("alarm_to_reg10").ToString & vbCrLf & _
                            "enable_cors: " & Json_data("enable_cors").ToString & vbCrLf & _
                            "require_auth: " & Json_data("require_auth").ToString & vbCrLf & _
                            "four_channel_datalog: " & Json_data("four_channel_datalog").ToString & vbCrLf & _
                            "advanced_js: " & Json_data("advanced_js").ToString & vbCrLf & _
                            "background_url: " & Json_data("background_url").ToString & vbCrLf & _
                            "email_address: " & Json_data("email_address").ToString & vbCrLf & _
                            "led_display: " & Json_data("led_display").ToString & vbCrLf)

                    ' Nine fields are logged but only two are kept, through WriteSettingsValue
                    ' rather than Save_ConfigData, and the celsius value is stored under the key
                    ' spelled celcius.
                    WriteSettingsValue("celcius", Json_data("celsius").ToString)
                    WriteSettingsValue("require_auth", Json_data("require_auth").ToString)

                Case "/api/process/0"
                    ' The states array needs at least eight entries. A shorter array makes the
                    ' indexer throw while the log text is still being built, so nothing for
                    ' process 0 is saved. Only process 0 is logged this way.
                    DebugLog("Process_0_Run: " & Json_data("name").ToString & vbCrLf & _
                            "Process_0_State_0: " & Json_data("states")(0).ToString & vbCrLf & _
                            "Process_0_State_1: " & Json_data("states")(1).ToString & vbCrLf & _
                            "Process_0_State_2: " & Json_data("states")(2).ToString & vbCrLf & _
                            "Process_0_State_3: " & Json_data("states")(3).ToString & vbCrLf & _
                            "Process_0_State_4: " & Json_data("states")(4).ToString & vbCrLf & _
                            "Process_0_State_5: " & Json_data("states")(5).ToString & vbCrLf & _
                            "Process_0_State_6: " & Json_data("states")(6).ToString & vbCrLf & _
                            "Process_0_State_7: " & Json_data("states")(7).ToString & vbCrLf)

                    ' Keys follow the pattern Process_N_State_K, where K is the position in the
                    ' states array, and the name field is stored as Process_N_Run.
                    Save_ConfigData("Process_0_Run", Json_data("name").ToString)
                    Save_ConfigData("Process_0_State_0", Json_data("states")(0).ToString)
                    Save_ConfigData("Process_0_State_1", Json_data("states")(1).ToString)
                    Save_ConfigData("Process_0_State_2", Json_data("states")(2).ToString)
                    Save_ConfigData("Process_0_State_3", Json_data("states")(3).ToString)
                    Save_ConfigData("Process_0_State_4", Json_data("states")(4).ToString)
                    Save_ConfigData("Process_0_State_5", Json_data("states")(5).ToString)
                    Save_ConfigData("Process_0_State_6", Json_data("states")(6).ToString)
                    Save_ConfigData("Process_0_State_7", Json_data("states")(7).ToString)


                ' Processes 1 to 7 save the same keys without logging. A states array shorter than
                ' eight throws partway through, so the earlier states of that process hold the new
                ' values while the later ones keep whatever was saved before.
                Case "/api/process/1"
                    Save_ConfigData("Process_1_Run", Json_data("name").ToString)
                    Save_ConfigData("Process_1_State_0", Json_data("states")(0).ToString)
                    Save_ConfigData("Process_1_State_1", Json_data("states")(1).ToString)
                    Save_ConfigData("Process_1_State_2", Json_data("states")(2).ToString)
                    Save_ConfigData("Process_1_State_3", Json_data("states")(3).ToString)
                    Save_ConfigData("Process_1_State_4", Json_data("states")(4).ToString)
                    Save_ConfigData("Process_1_State_5", Json_data("states")(5).ToString)
                    Save_ConfigData("Process_1_State_6", Json_data("states")(6).ToString)
                    Save_ConfigData("Process_1_State_7", Json_data("states")(7).ToString)

                Case "/api/process/2"
                    Save_ConfigData("Process_2_Run", Json_data("name").ToString)
                    Save_ConfigData("Process_2_State_0", Json_data("states")(0).ToString)
                    Save_ConfigData("Process_2_State_1", Json_data("states")(1).ToString)
                    Save_ConfigData("Process_2_State_2", Json_data("states")(2).ToString)
                    Save_ConfigData("Process_2_State_3", Json_data("states")(3).ToString)
                    Save_ConfigData("Process_2_State_4", Json_data("states")(4).ToString)
                    Save_ConfigData("Process_2_State_5", Json_data("states")(5).ToString)
                    Save_ConfigData("Process_2_State_6", Json_data("states")(6).ToString)
                    Save_ConfigData("Process_2_State_7", Json_data("states")(7).ToString)

                Case "/api/process/3"
                    Save_ConfigData("Process_3_Run", Json_data("name").ToString)
                    Save_ConfigData("Process_3_State_0", Json_data("states")(0).ToString)
                    Save_ConfigData("Process_3_State_1", Json_data("states")(1).ToString)
                    Save_ConfigData("Process_3_State_2", Json_data("states")(2).ToString)
                    Save_ConfigData("Process_3_State_3", Json_data("states")(3).ToString)
                    Save_ConfigData("Process_3_State_4", Json_data("states")(4).ToString)
                    Save_ConfigData("Process_3_State_5", Json_data("states")(5).ToString)
                    Save_ConfigData("Process_3_State_6", Json_data("states")(6).ToString)
                    Save_ConfigData("Process_3_State_7", Json_data("states")(7).ToString)

                Case "/api/process/4"
                    Save_ConfigData("Process_4_Run", Json_data("name").ToString)
                    Save_ConfigData("Process_4_State_0", Json_data("states")(0).ToString)
                    Save_ConfigData("Process_4_State_1", Json_data("states")(1).ToString)
                    Save_ConfigData("Process_4_State_2", Json_data("states")(2).ToString)
                    Save_ConfigData("Process_4_State_3", Json_data("states")(3).ToString)
                    Save_ConfigData("Process_4_State_4", Json_data("states")(4).ToString)
                    Save_ConfigData("Process_4_State_5", Json_data("states")(5).ToString)
                    Save_ConfigData("Process_4_State_6", Json_data("states")(6).ToString)
                    Save_ConfigData("Process_4_State_7", Json_data("states")(7).ToString)

                Case "/api/process/5"
                    Save_ConfigData("Process_5_Run", Json_data("name").ToString)
                    Save_ConfigData("Process_5_State_0", Json_data("states")(0).ToString)
                    Save_ConfigData("Process_5_State_1", Json_data("states")(1).ToString)
                    Save_ConfigData("Process_5_State_2", Json_data("states")(2).ToString)
                    Save_ConfigData("Process_5_State_3", Json_data("states")(3).ToString)
                    Save_ConfigData("Process_5_State_4", Json_data("states")(4).ToString)
                    Save_ConfigData("Process_5_State_5", Json_data("states")(5).ToString)
                    Save_ConfigData("Process_5_State_6", Json_data("states")(6).ToString)
                    Save_ConfigData("Process_5_State_7", Json_data("states")(7).ToString)

                Case "/api/process/6"
                    Save_ConfigData("Process_6_Run", Json_data("name").ToString)
                    Save_ConfigData("Process_6_State_0", Json_data("states")(0).ToString)
                    Save_ConfigData("Process_6_State_1", Json_data("states")(1).ToString)
                    Save_ConfigData("Process_6_State_2", Json_data("states")(2).ToString)
                    Save_ConfigData("Process_6_State_3", Json_data("states")(3).ToString)
                    Save_ConfigData("Process_6_State_4", Json_data("states")(4).ToString)
                    Save_ConfigData("Process_6_State_5", Json_data("states")(5).ToString)
                    Save_ConfigData("Process_6_State_6", Json_data("states")(6).ToString)
                    Save_ConfigData("Process_6_State_7", Json_data("states")(7).ToString)

                Case "/api/process/7"
                    Save_ConfigData("Process_7_Run", Json_data("name").ToString)
                    Save_ConfigData("Process_7_State_0", Json_data("states")(0).ToString)
                    Save_ConfigData("Process_7_State_1", Json_data("states")(1).ToString)
                    Save_ConfigData("Process_7_State_2", Json_data("states")(2).ToString)
                    Save_ConfigData("Process_7_State_3", Json_data("states")(3).ToString)
                    Save_ConfigData("Process_7_State_4", Json_data("states")(4).ToString)
                    Save_ConfigData("Process_7_State_5", Json_data("states")(5).ToString)
                    Save_ConfigData("Process_7_State_6", Json_data("states")(6).ToString)
                    Save_ConfigData("Process_7_State_7", Json_data("states")(7).ToString)

                Case "/api/temp/0"
                    ' The same name is written to both the temperature label and the setpoint
                    ' label of that channel, so the two always show identical text after this
                    ' reply.
                    Save_ConfigData("Temperature_0_Label", Json_data("name").ToString)
                    Save_ConfigData("Setpoint_0_Label", Json_data("name").ToString)

                Case "/api/temp/1"
                    Save_ConfigData("Temperature_1_Label", Json_data("name").ToString)
                    Save_ConfigData("Setpoint_1_Label", Json_data("name").ToString)

                Case "/api/temp/2"
                    Save_ConfigData("Temperature_2_Label", Json_data("name").ToString)
                    Save_ConfigData("Setpoint_2_Label", Json_data("name").ToString)

                Case "/api/temp/3"
                    Save_ConfigData("Temperature_3_Label", Json_data("name").ToString)
                    Save_ConfigData("Setpoint_3_Label", Json_data("name").ToString)

                Case "/api/temp/4"
                    Save_ConfigData("Temperature_4_Label", Json_data("name").ToString)
                    Save_ConfigData("Setpoint_4_Label", Json_data("name").ToString)

                Case "/api/temp/5"
                    Save_ConfigData("Temperature_5_Label", Json_data("name").ToString)
                    Save_ConfigData("Setpoint_5_Label", Json_data("name").ToString)

                Case "/api/temp/6"
                    Save_ConfigData("Temperature_6_Label", Json_data("name").ToString)
                    Save_ConfigData("Setpoint_6_Label", Json_data("name").ToString)

                Case "/api/temp/7"
                    Save_ConfigData("Temperature_7_Label", Json_data("name").ToString)
                    Save_ConfigData("Setpoint_7_Label", Json_data("name").ToString)

                Case "/api/din/0"
                    ' Digital inputs cover indexes 0 to 7, and each saves only its name under
                    ' Din_N_Button.
                    Save_ConfigData("Din_0_Button", Json_data("name").ToString)
                Case "/api/din/1"
                    Save_ConfigData("Din_1_Button", Json_data("name").ToString)
                Case "/api/din/2"
                    Save_ConfigData("Din_2_Button", Json_data("name").ToString)
                Case "/api/din/3"
                    Save_ConfigData("Din_3_Button", Json_data("name").ToString)
                Case "/api/din/4"
                    Save_ConfigData("Din_4_Button", Json_data("name").ToString)
                Case "/api/din/5"
                    Save_ConfigData("Din_5_Button", Json_data("name").ToString)
                Case "/api/din/6"
                    Save_ConfigData("Din_6_Button", Json_data("name").ToString)
                Case "/api/din/7"
                    Save_ConfigData("Din_7_Button", Json_data("name").ToString)

                    ' Outputs
                Case "/api/output/0"
                    ' Outputs cover indexes 0 to 17, eighteen cases, each saving only its name
                    ' under Out_N_Button. A path such as /api/output/18 matches no case and gets
                    ' only the watchdog and log steps above.
                    Save_ConfigData("Out_0_Button", Json_data("name").ToString)

                Case "/api/output/1"
                    Save_ConfigData("Out_1_Button", Json_data("name").ToString)

                Case "/api/output/2"
                    Save_ConfigData("Out_2_Button", Json_data("name").ToString)

                Case "/api/output/3"
                    Save_ConfigData("Out_3_Button", Json_data("name").ToString)

                Case "/api/output/4"
                    Save_ConfigData("Out_4_Button", Json_data("name").ToString)

                Case "/api/output/5"
                    Save_ConfigData("Out_5_Button", Json_data("name").ToString)

                Case "/api/output/6"
                    Save_ConfigData("Out_6_Button", Json_data("name").ToString)

                Case "/api/output/7"
                    Save_ConfigData("Out_7_Button", Json_data("name").ToString)

                Case "/api/output/8"
                    Save_ConfigData("Out_8_Button", Json_data("name").ToString)

                Case "/api/output/9"
                    Save_ConfigData("Out_9_Button", Json_data("name").ToString)

                Case "/api/output/10"
                    Save_ConfigData("Out_10_Button", Json_data("name").ToString)

                Case "/api/output/11"
                    Save_ConfigData("Out_11_Button", Json_data("name").ToString)

                Case "/api/output/12"
                    Save_ConfigData("Out_12_Button", Json_data("name").ToString)

                Case "/api/output/13"
                    Save_ConfigData("Out_13_Button", Json_data("name").ToString)

                Case "/api/output/14"
                    Save_ConfigData("Out_14_Button", Json_data("name").ToString)

                Case "/api/output/15"
                    Save_ConfigData("Out_15_Button", Json_data("name").ToString)

                Case "/api/output/16"
                    Save_ConfigData("Out_16_Button", Json_data("name").ToString)

                Case "/api/output/17"
                    Save_ConfigData("Out_17_Button", Json_data("name").ToString)

                    ' timers
                Case "/api/process/0/timer"
                    ' Each timer case reads the wrapped array built earlier, which must hold at
                    ' least four objects with a name field. The label index is the position in the
                    ' array, so for [{"name":"Mash"},...] the first label saved is
                    ' Process_0_Timer_0_Label = Mash.
                    Save_ConfigData("Process_0_Timer_0_Label", Json_data("timers")(0)("name").ToString)
                    Save_ConfigData("Process_0_Timer_1_Label", Json_data("timers")(1)("name").ToString)
                    Save_ConfigData("Process_0_Timer_2_Label", Json_data("timers")(2)("name").ToString)
                    Save_ConfigData("Process_0_Timer_3_Label", Json_data("timers")(3)("name").ToString)

                Case "/api/process/1/timer"
                    Save_ConfigData("Process_1_Timer_0_Label", Json_data("timers")(0)("name").ToString)
                    Save_ConfigData("Process_1_Timer_1_Label", Json_data("timers")(1)("name").ToString)
                    Save_ConfigData("Process_1_Timer_2_Label", Json_data("timers")(2)("name").ToString)
                    Save_ConfigData("Process_1_Timer_3_Label", Json_data("timers")(3)("name").ToString)

                Case "/api/process/2/timer"
                    Save_ConfigData("Process_2_Timer_0_Label", Json_data("timers")(0)("name").ToString)
                    Save_ConfigData("Process_2_Timer_1_Label", Json_data("timers")(1)("name").ToString)
                    Save_ConfigData("Process_2_Timer_2_Label", Json_data("timers")(2)("name").ToString)
                    Save_ConfigData("Process_2_Timer_3_Label", Json_data("timers")(3)("name").ToString)

                Case "/api/process/3/timer"
                    Save_ConfigData("Process_3_Timer_0_Label", Json_data("timers")(0)("name").ToString)
                    Save_ConfigData("Process_3_Timer_1_Label", Json_data("timers")(1)("name").ToString)
                    Save_ConfigData("Process_3_Timer_2_Label", Json_data("timers")(2)("name").ToString)
                    Save_ConfigData("Process_3_Timer_3_Label", Json_data("timers")(3)("name").ToString)

                Case "/api/process/4/timer"
                    Save_ConfigData("Process_4_Timer_0_Label", Json_data("timers")(0)("name").ToString)
                    Save_ConfigData("Process_4_Timer_1_Label", Json_data("timers")(1)("name").ToString)
                    Save_ConfigData("Process_4_Timer_2_Label", Json_data("timers")(2)("name").ToString)
                    Save_ConfigData("Process_4_Timer_3_Label", Json_data("timers")(3)("name").ToString)

                Case "/api/process/5/timer"
                    Save_ConfigData("Process_5_Timer_0_Label", Json_data("timers")(0)("name").ToString)
                    Save_ConfigData("Process_5_Timer_1_Label", Json_data("timers")(1)("name").ToString)
                    Save_ConfigData("Process_5_Timer_2_Label", Json_data("timers")(2)("name").ToString)
                    Save_ConfigData("Process_5_Timer_3_Label", Json_data("timers")(3)("name").ToString)

                Case "/api/process/6/timer"
                    Save_ConfigData("Process_6_Timer_0_Label", Json_data("timers")(0)("name").ToString)
                    Save_ConfigData("Process_6_Timer_1_Label", Json_data("timers")(1)("name").ToString)
                    Save_ConfigData("Process_6_Timer_2_Label", Json_data("timers")(2)("name").ToString)
                    Save_ConfigData("Process_6_Timer_3_Label", Json_data("timers")(3)("name").ToString)

                Case "/api/process/7/timer"
                    ' As with the states, a short timers array throws partway through, leaving the
                    ' earlier labels of process 7 updated and the later ones unchanged.
                    Save_ConfigData("Process_7_Timer_0_Label", Json_data("timers")(0)("name").ToString)
                    Save_ConfigData("Process_7_Timer_1_Label", Json_data("timers")(1)("name").ToString)
                    Save_ConfigData("Process_7_Timer_2_Label", Json_data("timers")(2)("name").ToString)
                    Save_ConfigData("Process_7_Timer_3_Label", Json_data("timers")(3)("name").ToString)

            End Select

        End If

    End Sub
End Class
