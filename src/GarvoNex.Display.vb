Imports System.IO.Ports
Imports System.Math
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Newtonsoft

Partial Public Class GarvoNex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for the refresh timer. Each pass turns the latest polled JSON text into control
    ''' states. Each section (temperatures, setpoints, inputs, outputs, and each of the eight
    ''' processes) is redrawn only when its serialized text differs from the copy saved at the end
    ''' of the previous successful pass.
    ''' </summary>
    Private Sub Timer_UI_Update_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer_UI_Update.Elapsed

        ' get FENRATRA data to elements
        If Trim(FENRATRA_Poll_Data) = "" Then Exit Sub

        ' Turned off before any decoding, so the timer raises no further Elapsed events over the
        ' same data.
        Timer_UI_Update.Enabled = False
        ' TimeDiff is the wall-clock gap between Now and the start time saved on the previous
        ' pass. Now follows the local clock, so a clock change between passes shows up in this
        ' reading. Int rounds down, so a gap of -3.5 ms would show as "-4 ms".
        Dim TimeDiff As TimeSpan
        ' This measures the time since the previous pass started, not how long this pass takes to
        ' draw.
        TimeDiff = Now - LastRefreshTime
        ' Int drops the fraction, so 1234.7 ms shows as "1234 ms".
        StatusBarPanel_Right.Text = "Refreshed in: " & Int(TimeDiff.TotalMilliseconds).ToString & " ms"
        ' The count shown is the value at the start of this pass, shown even if the rest of the
        ' pass fails.
        StatusBarPanel_Left.Text = " Outstanding API Requests: " & CStr(Async_Req_Cnt)

        ' Reset before parsing, so the next reading counts from here even when this pass fails.
        LastRefreshTime = Now

        ' Any exception below ends the pass in the empty Catch with no message. That includes a
        ' missing key, an array that is too short, or a failed conversion. Controls already drawn
        ' keep their new values, but the snapshots stay old, so those sections are compared
        ' against the older text next time.
        Try

            ' decode json string
            Dim FENRATRA_JSON As JObject = JObject.Parse(FENRATRA_Poll_Data)
            ' Cleared only after a successful parse, so later ticks do nothing until new poll text
            ' arrives. If Parse throws, the text stays in place and the same text is parsed again
            ' on the next pass.
            FENRATRA_Poll_Data = ""

            ' These whole-section strings exist only for the change checks below. Equality is on
            ' the full text, so one changed element redraws its whole group, and an unchanged
            ' group is skipped even if something else altered its controls.
            Dim FENRATRA_Din As String = FENRATRA_JSON("din").ToString
            ' Each section string comes from ToString on the parsed token, which writes the JSON
            ' out again. Poll texts that differ only in spacing or line breaks therefore give the
            ' same string and cause no redraw. A missing "output" key gives Nothing, so ToString
            ' throws here and the whole pass is skipped, alarm included.
            Dim FENRATRA_Output As String = FENRATRA_JSON("output").ToString
            ' The snapshot covers every entry in the array. On a device that draws only four
            ' channels, a change in entry 6 alone still redraws channels 0 to 3 with unchanged
            ' values.
            Dim FENRATRA_Temp As String = FENRATRA_JSON("temp").ToString
            ' Setpoints have their own snapshot, separate from temperatures, so a setpoint change
            ' never rewrites the temperature labels, and a temperature change never rewrites the
            ' setpoint labels.
            Dim FENRATRA_SetP As String = FENRATRA_JSON("setpoint").ToString
            ' The process array must hold at least eight entries. A shorter one throws here,
            ' before any control has been touched. A missing "process" key fails the same way.
            Dim FENRATRA_Proc0 As String = FENRATRA_JSON("process").Item(0).ToString
            ' Each process string is the whole object at that index, so a change to any field
            ' inside it counts as a change for that process alone.
            Dim FENRATRA_Proc1 As String = FENRATRA_JSON("process").Item(1).ToString
            Dim FENRATRA_Proc2 As String = FENRATRA_JSON("process").Item(2).ToString
            Dim FENRATRA_Proc3 As String = FENRATRA_JSON("process").Item(3).ToString
            ' The "process" key is looked up again for each index, and all eight lookups read the
            ' same parsed object. The eight strings therefore describe a single payload.
            Dim FENRATRA_Proc4 As String = FENRATRA_JSON("process").Item(4).ToString
            Dim FENRATRA_Proc5 As String = FENRATRA_JSON("process").Item(5).ToString
            Dim FENRATRA_Proc6 As String = FENRATRA_JSON("process").Item(6).ToString
            ' Index 7 is the highest one read, so eight entries is the minimum, and any entries
            ' beyond the eighth are never looked at.
            Dim FENRATRA_Proc7 As String = FENRATRA_JSON("process").Item(7).ToString

            ' FLASHING ALARM
            If CBool(FENRATRA_JSON("alarm").Item("on").ToString) Then
                ' update UI toggle if on
                Update_Toggle += 1
                ' Update_Toggle runs 1, 2, 0 while the alarm is on, and the colour flips only on
                ' 0, so the button changes every third pass. Starting from 0: passes 1 and 2 leave
                ' it, pass 3 turns it red, pass 6 turns it back to WhiteSmoke. A full flash cycle
                ' is six passes.
                If Update_Toggle > 2 Then Update_Toggle = 0
                ' The next colour depends on the current one, so any colour other than Red turns
                ' Red on the next flip, including a starting colour set elsewhere. IIf evaluates
                ' both arms and returns an Object, which is converted to a Color on assignment.
                If Update_Toggle = 0 Then Alarm_Button.BackColor = IIf(Alarm_Button.BackColor = Color.Red, Color.WhiteSmoke, Color.Red)
            Else
                ' Clearing the counter means a new alarm always waits three passes before its
                ' first flip to red.
                Alarm_Button.BackColor = Color.WhiteSmoke
                ' The alarm has no change check, unlike the sections below. WhiteSmoke and a zero
                ' counter are written on every pass that reaches here with the alarm off, so the
                ' button cannot stay red once the device reports the alarm cleared.
                Update_Toggle = 0
            End If

            ' DATA TEMP
            If Not (FENRATRA_Temp = Save_Temp_Data) Then
                ' A channel reported as null shows dashes. Any other value goes through CInt, so a
                ' non-numeric value throws and ends the pass with later sections undrawn.
                If FENRATRA_JSON("temp").Item(0).ToString = "null" Then
                    ' The dashes stay until a later payload changes the temperature text and
                    ' carries a value for this channel.
                    Temperature_0_Value.Text = "------"
                Else
                    ' Readings arrive in tenths of a degree, and the division gives a Double. For
                    ' example, 1523 becomes 152.3 before TempFormat is applied.
                    Temperature_0_Value.Text = String.Format(TempFormat, (CInt(FENRATRA_JSON("temp").Item(0)) / 10))
                End If
                ' Channels are drawn in order. If entry 1 fails to convert, channel 0 already
                ' shows its new reading, channels 2 onward keep their old text, and nothing after
                ' this section is drawn on this pass.
                If FENRATRA_JSON("temp").Item(1).ToString = "null" Then
                    Temperature_1_Value.Text = "------"
                Else
                    ' The division happens after CInt, so an input of -45 gives -4.5 and an input
                    ' of 7 gives 0.7. TempFormat decides how many decimals appear.
                    Temperature_1_Value.Text = String.Format(TempFormat, (CInt(FENRATRA_JSON("temp").Item(1)) / 10))
                End If
                If FENRATRA_JSON("temp").Item(2).ToString = "null" Then
                    Temperature_2_Value.Text = "------"
                Else
                    ' Each line pairs a label number with the array index by hand.
                    ' Temperature_2_Value reads Item(2), and the two must stay matched.
                    Temperature_2_Value.Text = String.Format(TempFormat, (CInt(FENRATRA_JSON("temp").Item(2)) / 10))
                End If
                ' Channel 3 is the last one drawn for a device outside the FENRATRA-462 check.
                If FENRATRA_JSON("temp").Item(3).ToString = "null" Then
                    Temperature_3_Value.Text = "------"
                Else
                    Temperature_3_Value.Text = String.Format(TempFormat, (CInt(FENRATRA_JSON("temp").Item(3)) / 10))
                End If
                ' Channels 4 to 7 are read only when the device is a FENRATRA-462. For any other device
                ' their controls are left as they were, and a four-entry array is enough. Because
                ' this check sits inside the change test, changing Device_Type does not redraw
                ' these channels until the temperature data itself changes.
                If Device_Type.Text = "FENRATRA-462" Then
                    ' Device_Type.Text is compared exactly. A different letter case or an extra
                    ' space in that text skips channels 4 to 7.
                    If FENRATRA_JSON("temp").Item(4).ToString = "null" Then
                        Temperature_4_Value.Text = "------"
                    Else
                        ' On a FENRATRA-462, a payload with five to seven entries draws the
                        ' channels that are present. It then throws at the first missing index, so
                        ' setpoints and every later section stay undrawn on this pass.
                        Temperature_4_Value.Text = String.Format(TempFormat, (CInt(FENRATRA_JSON("temp").Item(4)) / 10))
                    End If
                    If FENRATRA_JSON("temp").Item(5).ToString = "null" Then
                        Temperature_5_Value.Text = "------"
                    Else
                        Temperature_5_Value.Text = String.Format(TempFormat, (CInt(FENRATRA_JSON("temp").Item(5)) / 10))
                    End If
                    If FENRATRA_JSON("temp").Item(6).ToString = "null" Then
                        Temperature_6_Value.Text = "------"
                    Else
                        ' Channel 6 reads Item(6) and writes Temperature_6_Value, following the
                        ' same null and tenths rules as the channels before it.
                        Temperature_6_Value.Text = String.Format(TempFormat, (CInt(FENRATRA_JSON("temp").Item(6)) / 10))
                    End If
                    If FENRATRA_JSON("temp").Item(7).ToString = "null" Then
                        Temperature_7_Value.Text = "------"
                    Else
                        ' Entry 7 is the last temperature read. A longer FENRATRA-462 array is
                        ' accepted, and its extra entries are ignored.
                        Temperature_7_Value.Text = String.Format(TempFormat, (CInt(FENRATRA_JSON("temp").Item(7)) / 10))
                    End If
                End If
            End If

            ' DATA SETPOINTS 
            If Not (FENRATRA_SetP = Save_SetP_Data) Then
                ' Setpoints use the same tenths scale and null placeholder as the temperatures
                ' above. For example, 650 shows as 65.0 before formatting.
                If FENRATRA_JSON("setpoint").Item(0).ToString = "null" Then
                    ' The setpoint array is tested on its own, so a setpoint can show dashes while
                    ' the matching temperature shows a number, or the other way round.
                    Setpoint_0_Value.Text = "------"
                Else
                    ' A value of 1000 gives 100 and a value of -5 gives -0.5 before TempFormat is
                    ' applied.
                    Setpoint_0_Value.Text = String.Format(TempFormat, (CInt(FENRATRA_JSON("setpoint").Item(0)) / 10))
                End If
                If FENRATRA_JSON("setpoint").Item(1).ToString = "null" Then
                    Setpoint_1_Value.Text = "------"
                Else
                    ' A setpoint that fails CInt stops the pass here. Setpoint 0 keeps its new
                    ' text, and inputs, outputs and processes keep what they showed before.
                    Setpoint_1_Value.Text = String.Format(TempFormat, (CInt(FENRATRA_JSON("setpoint").Item(1)) / 10))
                End If
                If FENRATRA_JSON("setpoint").Item(2).ToString = "null" Then
                    Setpoint_2_Value.Text = "------"
                Else
                    Setpoint_2_Value.Text = String.Format(TempFormat, (CInt(FENRATRA_JSON("setpoint").Item(2)) / 10))
                End If
                If FENRATRA_JSON("setpoint").Item(3).ToString = "null" Then
                    Setpoint_3_Value.Text = "------"
                Else
                    ' Setpoint 3 is the last setpoint drawn for every device.
                    Setpoint_3_Value.Text = String.Format(TempFormat, (CInt(FENRATRA_JSON("setpoint").Item(3)) / 10))
                End If
                ' Same device gate as the temperatures. A FENRATRA-462 payload must carry eight
                ' setpoints, or the pass stops here after channels 0 to 3 are drawn.
                If Device_Type.Text = "FENRATRA-462" Then
                    If FENRATRA_JSON("setpoint").Item(4).ToString = "null" Then
                        Setpoint_4_Value.Text = "------"
                    Else
                        ' Setpoint_4_Value and the labels after it are written only inside this
                        ' gate, so on other devices they keep whatever text they held before.
                        Setpoint_4_Value.Text = String.Format(TempFormat, (CInt(FENRATRA_JSON("setpoint").Item(4)) / 10))
                    End If
                    If FENRATRA_JSON("setpoint").Item(5).ToString = "null" Then
                        Setpoint_5_Value.Text = "------"
                    Else
                        Setpoint_5_Value.Text = String.Format(TempFormat, (CInt(FENRATRA_JSON("setpoint").Item(5)) / 10))
                    End If
                    If FENRATRA_JSON("setpoint").Item(6).ToString = "null" Then
                        Setpoint_6_Value.Text = "------"
                    Else
                        Setpoint_6_Value.Text = String.Format(TempFormat, (CInt(FENRATRA_JSON("setpoint").Item(6)) / 10))
                    End If
                    If FENRATRA_JSON("setpoint").Item(7).ToString = "null" Then
                        Setpoint_7_Value.Text = "------"
                    Else
                        ' Entry 7 is the last setpoint read. It completes the eight entries a
                        ' FENRATRA-462 payload must supply.
                        Setpoint_7_Value.Text = String.Format(TempFormat, (CInt(FENRATRA_JSON("setpoint").Item(7)) / 10))
                    End If
                End If
            End If

            ' DIN - turn on the corresponding DINs
            If Not (FENRATRA_Din = Save_Din_Data) Then
                ' Only the exact text "1" lights an input. A "0", a boolean or any other value
                ' shows WhiteSmoke.
                Din_0_Button.BackColor = IIf(FENRATRA_JSON("din").Item(0).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                ' Each input is compared as text after ToString, so a JSON number 1 and a JSON
                ' string "1" both light the button.
                Din_1_Button.BackColor = IIf(FENRATRA_JSON("din").Item(1).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                ' IIf evaluates both colour arms and returns Object. The chosen colour is
                ' converted to a Color when BackColor is set.
                Din_2_Button.BackColor = IIf(FENRATRA_JSON("din").Item(2).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                ' Input 3 is the last one drawn for every device, so a payload from any other
                ' device needs at least four din entries.
                Din_3_Button.BackColor = IIf(FENRATRA_JSON("din").Item(3).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                ' Inputs 4 to 7 exist only on a FENRATRA-462. Other devices leave those buttons as they
                ' are.
                If Device_Type.Text = "FENRATRA-462" Then
                    ' The snapshot covers the whole din array. On a FENRATRA-462, a change to
                    ' input 7 alone redraws all eight buttons.
                    Din_4_Button.BackColor = IIf(FENRATRA_JSON("din").Item(4).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Din_5_Button.BackColor = IIf(FENRATRA_JSON("din").Item(5).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Din_6_Button.BackColor = IIf(FENRATRA_JSON("din").Item(6).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    ' Input 7 reads Item(7), the highest din index read, so any entries after it
                    ' are ignored.
                    Din_7_Button.BackColor = IIf(FENRATRA_JSON("din").Item(7).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                End If
            End If

            ' DOUT - turn on the corresponding DOUTs
            If Not (FENRATRA_Output = Save_Output_Data) Then
                ' Outputs 0 to 5 are shown for every device. Outputs 6 to 17 need a FENRATRA-462
                ' payload of at least 18 entries, and only "1" lights a button.
                Out_0_Button.BackColor = IIf(FENRATRA_JSON("output").Item(0).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                ' Buttons map to indexes one to one: Out_1_Button reads Item(1), and so on up to
                ' Out_17_Button with Item(17).
                Out_1_Button.BackColor = IIf(FENRATRA_JSON("output").Item(1).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                Out_2_Button.BackColor = IIf(FENRATRA_JSON("output").Item(2).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                Out_3_Button.BackColor = IIf(FENRATRA_JSON("output").Item(3).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                Out_4_Button.BackColor = IIf(FENRATRA_JSON("output").Item(4).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                ' Output 5 is the last one shown for every device, so a payload from any other
                ' device needs at least six output entries.
                Out_5_Button.BackColor = IIf(FENRATRA_JSON("output").Item(5).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                ' This gate reads Device_Type.Text again instead of reusing an earlier result, so
                ' it tests the text as it stands when this section runs.
                If Device_Type.Text = "FENRATRA-462" Then
                    ' Output 6 is the first extra output. If a FENRATRA-462 payload has fewer than
                    ' 18 entries, the buttons up to the last present index are drawn, the pass
                    ' throws, and no process block is drawn.
                    Out_6_Button.BackColor = IIf(FENRATRA_JSON("output").Item(6).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Out_7_Button.BackColor = IIf(FENRATRA_JSON("output").Item(7).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Out_8_Button.BackColor = IIf(FENRATRA_JSON("output").Item(8).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Out_9_Button.BackColor = IIf(FENRATRA_JSON("output").Item(9).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Out_10_Button.BackColor = IIf(FENRATRA_JSON("output").Item(10).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    ' Example: if the payload's output array is all zeros except index 11, only
                    ' Out_11_Button turns CornflowerBlue, and every other output turns WhiteSmoke.
                    Out_11_Button.BackColor = IIf(FENRATRA_JSON("output").Item(11).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Out_12_Button.BackColor = IIf(FENRATRA_JSON("output").Item(12).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Out_13_Button.BackColor = IIf(FENRATRA_JSON("output").Item(13).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Out_14_Button.BackColor = IIf(FENRATRA_JSON("output").Item(14).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Out_15_Button.BackColor = IIf(FENRATRA_JSON("output").Item(15).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Out_16_Button.BackColor = IIf(FENRATRA_JSON("output").Item(16).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    ' Item(17) is the highest output index read, which is why the FENRATRA-462
                    ' needs at least 18 entries.
                    Out_17_Button.BackColor = IIf(FENRATRA_JSON("output").Item(17).ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                End If
            End If


            ' DATA PROCESSES - 0
            If Not (FENRATRA_Proc0 = Save_Proc0_Data) Then
                ' The whole process object is compared, so a timer value that changes makes this
                ' block redraw on that pass.
                If CBool(FENRATRA_JSON("process").Item(0).Item("running")) Then
                    ' Timers are written only while the process runs. When it stops, they keep
                    ' their last shown values.
                    Process_0_Timer_0_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(0).Item("timers").Item(0).ToString)
                    ' Each timer token is turned into text and passed to Get_FENRATRA_Time, and
                    ' the text it returns is shown. A running process must carry at least four
                    ' timers entries.
                    Process_0_Timer_1_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(0).Item("timers").Item(1).ToString)
                    Process_0_Timer_2_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(0).Item("timers").Item(2).ToString)
                    ' Timer 3 is the last one read, so a timers array longer than four is accepted
                    ' and its extra entries are ignored.
                    Process_0_Timer_3_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(0).Item("timers").Item(3).ToString)
                    ' TabIndex carries the running state as 1 or 0, set together with the colour,
                    ' so both must be changed as a pair.
                    Process_0_Run.TabIndex = 1
                    ' Run gets only two looks from this handler: MediumSeaGreen with TabIndex 1,
                    ' or Red with TabIndex 0.
                    Process_0_Run.BackColor = Color.MediumSeaGreen
                    ' Pause is shown only while the process runs. Its colour, caption and TabIndex
                    ' are rewritten just below on every redraw.
                    Process_0_Pause.Visible = True
                    ' The paused flag drives colour, caption and TabIndex together. Paused gives
                    ' Yellow, "Resume" and 1; otherwise WhiteSmoke, "Pause" and 0.
                    Process_0_Pause.BackColor = IIf(CBool(FENRATRA_JSON("process").Item(0).Item("paused")), Color.Yellow, Color.WhiteSmoke)
                    ' The paused flag is read and converted separately for colour, caption and
                    ' TabIndex. All three read the same token, so within one pass they agree.
                    Process_0_Pause.Text = IIf(CBool(FENRATRA_JSON("process").Item(0).Item("paused")), "Resume", "Pause")
                    ' IIf returns Object, so TabIndex gets 1 or 0 through a conversion to Integer.
                    Process_0_Pause.TabIndex = IIf(CBool(FENRATRA_JSON("process").Item(0).Item("paused")), 1, 0)
                    ' Exactly one state lights when current_state reads as 0 to 7. Any other value
                    ' leaves all eight WhiteSmoke.
                    Process_0_State_0.BackColor = IIf(FENRATRA_JSON("process").Item(0).Item("current_state").ToString = "0", Color.CornflowerBlue, Color.WhiteSmoke)
                    ' current_state is compared as text, so a number 1 and a string "1" both light
                    ' State_1, while "01" lights none.
                    Process_0_State_1.BackColor = IIf(FENRATRA_JSON("process").Item(0).Item("current_state").ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_0_State_2.BackColor = IIf(FENRATRA_JSON("process").Item(0).Item("current_state").ToString = "2", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_0_State_3.BackColor = IIf(FENRATRA_JSON("process").Item(0).Item("current_state").ToString = "3", Color.CornflowerBlue, Color.WhiteSmoke)
                    ' With current_state 4, only State_4 turns CornflowerBlue. The other seven are
                    ' set to WhiteSmoke on the same pass, so a previous state does not stay lit.
                    Process_0_State_4.BackColor = IIf(FENRATRA_JSON("process").Item(0).Item("current_state").ToString = "4", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_0_State_5.BackColor = IIf(FENRATRA_JSON("process").Item(0).Item("current_state").ToString = "5", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_0_State_6.BackColor = IIf(FENRATRA_JSON("process").Item(0).Item("current_state").ToString = "6", Color.CornflowerBlue, Color.WhiteSmoke)
                    ' State 7 is the highest one shown. The eight comparisons together work as a
                    ' one-of-eight selector.
                    Process_0_State_7.BackColor = IIf(FENRATRA_JSON("process").Item(0).Item("current_state").ToString = "7", Color.CornflowerBlue, Color.WhiteSmoke)

                Else
                    ' When stopped, the pause button is hidden and every state is cleared,
                    ' whatever current_state says.
                    Process_0_Run.TabIndex = 0
                    ' A stopped process never has its paused, current_state or timers fields read,
                    ' so those fields can be absent while running is false.
                    Process_0_Run.BackColor = Color.Red
                    ' Hiding Pause keeps its last colour and caption. Both are rewritten the next
                    ' time the process runs and this block redraws.
                    Process_0_Pause.Visible = False
                    ' The state buttons are cleared one by one instead of being set from
                    ' current_state, so a stopped process shows no state even if the payload names
                    ' one.
                    Process_0_State_0.BackColor = Color.WhiteSmoke
                    Process_0_State_1.BackColor = Color.WhiteSmoke
                    Process_0_State_2.BackColor = Color.WhiteSmoke
                    Process_0_State_3.BackColor = Color.WhiteSmoke
                    Process_0_State_4.BackColor = Color.WhiteSmoke
                    Process_0_State_5.BackColor = Color.WhiteSmoke
                    Process_0_State_6.BackColor = Color.WhiteSmoke
                    ' After this line all eight state buttons of process 0 are WhiteSmoke and Run
                    ' is red.
                    Process_0_State_7.BackColor = Color.WhiteSmoke
                End If
            End If

            ' DATA PROCESSES - 1
            If Not (FENRATRA_Proc1 = Save_Proc1_Data) Then
                ' Processes 1 to 7 repeat the process 0 block with their own index and controls. A
                ' change to one block has to be copied to all eight, or processes will show
                ' differently.
                If CBool(FENRATRA_JSON("process").Item(1).Item("running")) Then
                    ' Every read in this block uses Item(1). An index copied wrongly from another
                    ' block would put another process's data on process 1's controls.
                    Process_1_Timer_0_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(1).Item("timers").Item(0).ToString)
                    Process_1_Timer_1_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(1).Item("timers").Item(1).ToString)
                    Process_1_Timer_2_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(1).Item("timers").Item(2).ToString)
                    Process_1_Timer_3_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(1).Item("timers").Item(3).ToString)
                    Process_1_Run.TabIndex = 1
                    Process_1_Run.BackColor = Color.MediumSeaGreen
                    Process_1_Pause.Visible = True
                    ' A running, paused process shows Yellow with the caption Resume. A running,
                    ' unpaused one shows WhiteSmoke with the caption Pause.
                    Process_1_Pause.BackColor = IIf(CBool(FENRATRA_JSON("process").Item(1).Item("paused")), Color.Yellow, Color.WhiteSmoke)
                    Process_1_Pause.Text = IIf(CBool(FENRATRA_JSON("process").Item(1).Item("paused")), "Resume", "Pause")
                    Process_1_Pause.TabIndex = IIf(CBool(FENRATRA_JSON("process").Item(1).Item("paused")), 1, 0)
                    ' Example: current_state 0 lights Process_1_State_0, and States 1 to 7 of
                    ' process 1 go WhiteSmoke.
                    Process_1_State_0.BackColor = IIf(FENRATRA_JSON("process").Item(1).Item("current_state").ToString = "0", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_1_State_1.BackColor = IIf(FENRATRA_JSON("process").Item(1).Item("current_state").ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_1_State_2.BackColor = IIf(FENRATRA_JSON("process").Item(1).Item("current_state").ToString = "2", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_1_State_3.BackColor = IIf(FENRATRA_JSON("process").Item(1).Item("current_state").ToString = "3", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_1_State_4.BackColor = IIf(FENRATRA_JSON("process").Item(1).Item("current_state").ToString = "4", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_1_State_5.BackColor = IIf(FENRATRA_JSON("process").Item(1).Item("current_state").ToString = "5", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_1_State_6.BackColor = IIf(FENRATRA_JSON("process").Item(1).Item("current_state").ToString = "6", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_1_State_7.BackColor = IIf(FENRATRA_JSON("process").Item(1).Item("current_state").ToString = "7", Color.CornflowerBlue, Color.WhiteSmoke)
                Else
                    ' Because of the change test, these stopped-state writes run only when process
                    ' 1's text changes, not on every pass while it stays stopped.
                    Process_1_Run.TabIndex = 0
                    Process_1_Run.BackColor = Color.Red
                    Process_1_Pause.Visible = False
                    Process_1_State_0.BackColor = Color.WhiteSmoke
                    Process_1_State_1.BackColor = Color.WhiteSmoke
                    Process_1_State_2.BackColor = Color.WhiteSmoke
                    Process_1_State_3.BackColor = Color.WhiteSmoke
                    Process_1_State_4.BackColor = Color.WhiteSmoke
                    Process_1_State_5.BackColor = Color.WhiteSmoke
                    Process_1_State_6.BackColor = Color.WhiteSmoke
                    ' State 7 of process 1 is the last control this block clears when the process
                    ' is stopped.
                    Process_1_State_7.BackColor = Color.WhiteSmoke
                End If
            End If

            ' DATA PROCESSES - 2
            If Not (FENRATRA_Proc2 = Save_Proc2_Data) Then
                ' running is converted with CBool directly on the token. The alarm flag, by
                ' contrast, is converted from its text.
                If CBool(FENRATRA_JSON("process").Item(2).Item("running")) Then
                    Process_2_Timer_0_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(2).Item("timers").Item(0).ToString)
                    Process_2_Timer_1_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(2).Item("timers").Item(1).ToString)
                    Process_2_Timer_2_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(2).Item("timers").Item(2).ToString)
                    Process_2_Timer_3_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(2).Item("timers").Item(3).ToString)
                    Process_2_Run.TabIndex = 1
                    Process_2_Run.BackColor = Color.MediumSeaGreen
                    Process_2_Pause.Visible = True
                    ' Example: with running true and paused true, process 2 shows a visible Yellow
                    ' button captioned Resume with TabIndex 1.
                    Process_2_Pause.BackColor = IIf(CBool(FENRATRA_JSON("process").Item(2).Item("paused")), Color.Yellow, Color.WhiteSmoke)
                    Process_2_Pause.Text = IIf(CBool(FENRATRA_JSON("process").Item(2).Item("paused")), "Resume", "Pause")
                    Process_2_Pause.TabIndex = IIf(CBool(FENRATRA_JSON("process").Item(2).Item("paused")), 1, 0)
                    ' A current_state of 8 or higher leaves all eight of process 2's state buttons
                    ' WhiteSmoke while Run stays green.
                    Process_2_State_0.BackColor = IIf(FENRATRA_JSON("process").Item(2).Item("current_state").ToString = "0", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_2_State_1.BackColor = IIf(FENRATRA_JSON("process").Item(2).Item("current_state").ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_2_State_2.BackColor = IIf(FENRATRA_JSON("process").Item(2).Item("current_state").ToString = "2", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_2_State_3.BackColor = IIf(FENRATRA_JSON("process").Item(2).Item("current_state").ToString = "3", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_2_State_4.BackColor = IIf(FENRATRA_JSON("process").Item(2).Item("current_state").ToString = "4", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_2_State_5.BackColor = IIf(FENRATRA_JSON("process").Item(2).Item("current_state").ToString = "5", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_2_State_6.BackColor = IIf(FENRATRA_JSON("process").Item(2).Item("current_state").ToString = "6", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_2_State_7.BackColor = IIf(FENRATRA_JSON("process").Item(2).Item("current_state").ToString = "7", Color.CornflowerBlue, Color.WhiteSmoke)
                Else
                    ' Process 2 stopping turns its Run button red and hides Pause, whatever any
                    ' other process is doing.
                    Process_2_Run.TabIndex = 0
                    Process_2_Run.BackColor = Color.Red
                    Process_2_Pause.Visible = False
                    Process_2_State_0.BackColor = Color.WhiteSmoke
                    Process_2_State_1.BackColor = Color.WhiteSmoke
                    Process_2_State_2.BackColor = Color.WhiteSmoke
                    Process_2_State_3.BackColor = Color.WhiteSmoke
                    Process_2_State_4.BackColor = Color.WhiteSmoke
                    Process_2_State_5.BackColor = Color.WhiteSmoke
                    Process_2_State_6.BackColor = Color.WhiteSmoke
                    Process_2_State_7.BackColor = Color.WhiteSmoke
                End If
            End If

            ' DATA PROCESSES - 3
            If Not (FENRATRA_Proc3 = Save_Proc3_Data) Then
                ' Each process block stands alone. An exception inside process 3 leaves processes
                ' 0 to 2 drawn and 4 to 7 untouched, and no snapshot is saved on this pass.
                If CBool(FENRATRA_JSON("process").Item(3).Item("running")) Then
                    Process_3_Timer_0_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(3).Item("timers").Item(0).ToString)
                    Process_3_Timer_1_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(3).Item("timers").Item(1).ToString)
                    Process_3_Timer_2_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(3).Item("timers").Item(2).ToString)
                    Process_3_Timer_3_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(3).Item("timers").Item(3).ToString)
                    ' Setting TabIndex and BackColor on the same redraw keeps Run's two
                    ' running-state markers matched for process 3.
                    Process_3_Run.TabIndex = 1
                    Process_3_Run.BackColor = Color.MediumSeaGreen
                    Process_3_Pause.Visible = True
                    Process_3_Pause.BackColor = IIf(CBool(FENRATRA_JSON("process").Item(3).Item("paused")), Color.Yellow, Color.WhiteSmoke)
                    Process_3_Pause.Text = IIf(CBool(FENRATRA_JSON("process").Item(3).Item("paused")), "Resume", "Pause")
                    Process_3_Pause.TabIndex = IIf(CBool(FENRATRA_JSON("process").Item(3).Item("paused")), 1, 0)
                    ' Process 3's state buttons are written from Item(3)'s current_state text, one
                    ' comparison per button, from 0 to 7.
                    Process_3_State_0.BackColor = IIf(FENRATRA_JSON("process").Item(3).Item("current_state").ToString = "0", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_3_State_1.BackColor = IIf(FENRATRA_JSON("process").Item(3).Item("current_state").ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_3_State_2.BackColor = IIf(FENRATRA_JSON("process").Item(3).Item("current_state").ToString = "2", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_3_State_3.BackColor = IIf(FENRATRA_JSON("process").Item(3).Item("current_state").ToString = "3", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_3_State_4.BackColor = IIf(FENRATRA_JSON("process").Item(3).Item("current_state").ToString = "4", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_3_State_5.BackColor = IIf(FENRATRA_JSON("process").Item(3).Item("current_state").ToString = "5", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_3_State_6.BackColor = IIf(FENRATRA_JSON("process").Item(3).Item("current_state").ToString = "6", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_3_State_7.BackColor = IIf(FENRATRA_JSON("process").Item(3).Item("current_state").ToString = "7", Color.CornflowerBlue, Color.WhiteSmoke)
                Else
                    ' A red Run button with TabIndex 0 marks process 3 as stopped, the same
                    ' convention used by every other process block.
                    Process_3_Run.TabIndex = 0
                    Process_3_Run.BackColor = Color.Red
                    Process_3_Pause.Visible = False
                    Process_3_State_0.BackColor = Color.WhiteSmoke
                    Process_3_State_1.BackColor = Color.WhiteSmoke
                    Process_3_State_2.BackColor = Color.WhiteSmoke
                    Process_3_State_3.BackColor = Color.WhiteSmoke
                    Process_3_State_4.BackColor = Color.WhiteSmoke
                    Process_3_State_5.BackColor = Color.WhiteSmoke
                    Process_3_State_6.BackColor = Color.WhiteSmoke
                    Process_3_State_7.BackColor = Color.WhiteSmoke
                End If
            End If

            ' DATA PROCESSES - 4
            If Not (FENRATRA_Proc4 = Save_Proc4_Data) Then
                ' Process 4 writes its controls in the same order as the others: timers, Run,
                ' Pause, then states. An exception partway through leaves the earlier controls
                ' updated.
                If CBool(FENRATRA_JSON("process").Item(4).Item("running")) Then
                    Process_4_Timer_0_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(4).Item("timers").Item(0).ToString)
                    Process_4_Timer_1_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(4).Item("timers").Item(1).ToString)
                    Process_4_Timer_2_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(4).Item("timers").Item(2).ToString)
                    Process_4_Timer_3_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(4).Item("timers").Item(3).ToString)
                    Process_4_Run.TabIndex = 1
                    Process_4_Run.BackColor = Color.MediumSeaGreen
                    Process_4_Pause.Visible = True
                    ' The Pause colour comes from Item(4)'s paused flag only, so other processes
                    ' being paused has no effect here.
                    Process_4_Pause.BackColor = IIf(CBool(FENRATRA_JSON("process").Item(4).Item("paused")), Color.Yellow, Color.WhiteSmoke)
                    Process_4_Pause.Text = IIf(CBool(FENRATRA_JSON("process").Item(4).Item("paused")), "Resume", "Pause")
                    ' TabIndex 1 means paused and 0 means not paused, matching the caption and
                    ' colour written just above.
                    Process_4_Pause.TabIndex = IIf(CBool(FENRATRA_JSON("process").Item(4).Item("paused")), 1, 0)
                    Process_4_State_0.BackColor = IIf(FENRATRA_JSON("process").Item(4).Item("current_state").ToString = "0", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_4_State_1.BackColor = IIf(FENRATRA_JSON("process").Item(4).Item("current_state").ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_4_State_2.BackColor = IIf(FENRATRA_JSON("process").Item(4).Item("current_state").ToString = "2", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_4_State_3.BackColor = IIf(FENRATRA_JSON("process").Item(4).Item("current_state").ToString = "3", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_4_State_4.BackColor = IIf(FENRATRA_JSON("process").Item(4).Item("current_state").ToString = "4", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_4_State_5.BackColor = IIf(FENRATRA_JSON("process").Item(4).Item("current_state").ToString = "5", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_4_State_6.BackColor = IIf(FENRATRA_JSON("process").Item(4).Item("current_state").ToString = "6", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_4_State_7.BackColor = IIf(FENRATRA_JSON("process").Item(4).Item("current_state").ToString = "7", Color.CornflowerBlue, Color.WhiteSmoke)
                Else
                    ' When process 4 stops, its Pause button is hidden but keeps its last caption
                    ' until the process runs again.
                    Process_4_Run.TabIndex = 0
                    Process_4_Run.BackColor = Color.Red
                    Process_4_Pause.Visible = False
                    Process_4_State_0.BackColor = Color.WhiteSmoke
                    Process_4_State_1.BackColor = Color.WhiteSmoke
                    Process_4_State_2.BackColor = Color.WhiteSmoke
                    Process_4_State_3.BackColor = Color.WhiteSmoke
                    Process_4_State_4.BackColor = Color.WhiteSmoke
                    Process_4_State_5.BackColor = Color.WhiteSmoke
                    Process_4_State_6.BackColor = Color.WhiteSmoke
                    Process_4_State_7.BackColor = Color.WhiteSmoke
                End If
            End If

            ' DATA PROCESSES - 5
            If Not (FENRATRA_Proc5 = Save_Proc5_Data) Then
                ' If process 5 has no running key or a value that cannot convert to Boolean, the
                ' pass ends here with processes 0 to 4 already drawn.
                If CBool(FENRATRA_JSON("process").Item(5).Item("running")) Then
                    Process_5_Timer_0_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(5).Item("timers").Item(0).ToString)
                    Process_5_Timer_1_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(5).Item("timers").Item(1).ToString)
                    Process_5_Timer_2_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(5).Item("timers").Item(2).ToString)
                    Process_5_Timer_3_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(5).Item("timers").Item(3).ToString)
                    Process_5_Run.TabIndex = 1
                    Process_5_Run.BackColor = Color.MediumSeaGreen
                    Process_5_Pause.Visible = True
                    ' Process 5 repeats the paused rule: Yellow when paused and WhiteSmoke
                    ' otherwise, set only while running is true.
                    Process_5_Pause.BackColor = IIf(CBool(FENRATRA_JSON("process").Item(5).Item("paused")), Color.Yellow, Color.WhiteSmoke)
                    Process_5_Pause.Text = IIf(CBool(FENRATRA_JSON("process").Item(5).Item("paused")), "Resume", "Pause")
                    Process_5_Pause.TabIndex = IIf(CBool(FENRATRA_JSON("process").Item(5).Item("paused")), 1, 0)
                    ' Exactly one of Process_5_State_0 to Process_5_State_7 turns CornflowerBlue
                    ' when current_state is a whole number from 0 to 7 written without extra
                    ' characters.
                    Process_5_State_0.BackColor = IIf(FENRATRA_JSON("process").Item(5).Item("current_state").ToString = "0", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_5_State_1.BackColor = IIf(FENRATRA_JSON("process").Item(5).Item("current_state").ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_5_State_2.BackColor = IIf(FENRATRA_JSON("process").Item(5).Item("current_state").ToString = "2", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_5_State_3.BackColor = IIf(FENRATRA_JSON("process").Item(5).Item("current_state").ToString = "3", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_5_State_4.BackColor = IIf(FENRATRA_JSON("process").Item(5).Item("current_state").ToString = "4", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_5_State_5.BackColor = IIf(FENRATRA_JSON("process").Item(5).Item("current_state").ToString = "5", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_5_State_6.BackColor = IIf(FENRATRA_JSON("process").Item(5).Item("current_state").ToString = "6", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_5_State_7.BackColor = IIf(FENRATRA_JSON("process").Item(5).Item("current_state").ToString = "7", Color.CornflowerBlue, Color.WhiteSmoke)
                Else
                    ' Process 5's stopped branch reads only running, so a stopped entry with no
                    ' other fields still draws.
                    Process_5_Run.TabIndex = 0
                    Process_5_Run.BackColor = Color.Red
                    Process_5_Pause.Visible = False
                    Process_5_State_0.BackColor = Color.WhiteSmoke
                    Process_5_State_1.BackColor = Color.WhiteSmoke
                    Process_5_State_2.BackColor = Color.WhiteSmoke
                    Process_5_State_3.BackColor = Color.WhiteSmoke
                    Process_5_State_4.BackColor = Color.WhiteSmoke
                    Process_5_State_5.BackColor = Color.WhiteSmoke
                    Process_5_State_6.BackColor = Color.WhiteSmoke
                    Process_5_State_7.BackColor = Color.WhiteSmoke
                End If
            End If

            ' DATA PROCESSES - 6
            If Not (FENRATRA_Proc6 = Save_Proc6_Data) Then
                ' Process 6 reads its own snapshot comparison, so it is redrawn only when
                ' Item(6)'s text changes.
                If CBool(FENRATRA_JSON("process").Item(6).Item("running")) Then
                    Process_6_Timer_0_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(6).Item("timers").Item(0).ToString)
                    Process_6_Timer_1_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(6).Item("timers").Item(1).ToString)
                    Process_6_Timer_2_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(6).Item("timers").Item(2).ToString)
                    Process_6_Timer_3_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(6).Item("timers").Item(3).ToString)
                    Process_6_Run.TabIndex = 1
                    Process_6_Run.BackColor = Color.MediumSeaGreen
                    Process_6_Pause.Visible = True
                    ' The paused flag for process 6 is converted three times, for colour, caption
                    ' and TabIndex, and the three results agree because they read one token.
                    Process_6_Pause.BackColor = IIf(CBool(FENRATRA_JSON("process").Item(6).Item("paused")), Color.Yellow, Color.WhiteSmoke)
                    Process_6_Pause.Text = IIf(CBool(FENRATRA_JSON("process").Item(6).Item("paused")), "Resume", "Pause")
                    Process_6_Pause.TabIndex = IIf(CBool(FENRATRA_JSON("process").Item(6).Item("paused")), 1, 0)
                    ' A current_state of "6" lights Process_6_State_6. Every other state button of
                    ' process 6 is set to WhiteSmoke on the same pass.
                    Process_6_State_0.BackColor = IIf(FENRATRA_JSON("process").Item(6).Item("current_state").ToString = "0", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_6_State_1.BackColor = IIf(FENRATRA_JSON("process").Item(6).Item("current_state").ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_6_State_2.BackColor = IIf(FENRATRA_JSON("process").Item(6).Item("current_state").ToString = "2", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_6_State_3.BackColor = IIf(FENRATRA_JSON("process").Item(6).Item("current_state").ToString = "3", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_6_State_4.BackColor = IIf(FENRATRA_JSON("process").Item(6).Item("current_state").ToString = "4", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_6_State_5.BackColor = IIf(FENRATRA_JSON("process").Item(6).Item("current_state").ToString = "5", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_6_State_6.BackColor = IIf(FENRATRA_JSON("process").Item(6).Item("current_state").ToString = "6", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_6_State_7.BackColor = IIf(FENRATRA_JSON("process").Item(6).Item("current_state").ToString = "7", Color.CornflowerBlue, Color.WhiteSmoke)
                Else
                    ' Stopping process 6 clears its run state and all eight state buttons, but
                    ' never touches its four timer labels.
                    Process_6_Run.TabIndex = 0
                    Process_6_Run.BackColor = Color.Red
                    Process_6_Pause.Visible = False
                    Process_6_State_0.BackColor = Color.WhiteSmoke
                    Process_6_State_1.BackColor = Color.WhiteSmoke
                    Process_6_State_2.BackColor = Color.WhiteSmoke
                    Process_6_State_3.BackColor = Color.WhiteSmoke
                    Process_6_State_4.BackColor = Color.WhiteSmoke
                    Process_6_State_5.BackColor = Color.WhiteSmoke
                    Process_6_State_6.BackColor = Color.WhiteSmoke
                    Process_6_State_7.BackColor = Color.WhiteSmoke
                End If
            End If

            ' DATA PROCESSES - 7
            If Not (FENRATRA_Proc7 = Save_Proc7_Data) Then
                ' Process 7 is the last section drawn. The snapshots below are saved only once
                ' this block has finished without an exception.
                If CBool(FENRATRA_JSON("process").Item(7).Item("running")) Then
                    Process_7_Timer_0_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(7).Item("timers").Item(0).ToString)
                    Process_7_Timer_1_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(7).Item("timers").Item(1).ToString)
                    Process_7_Timer_2_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(7).Item("timers").Item(2).ToString)
                    Process_7_Timer_3_Value.Text = Get_FENRATRA_Time(FENRATRA_JSON("process").Item(7).Item("timers").Item(3).ToString)
                    Process_7_Run.TabIndex = 1
                    Process_7_Run.BackColor = Color.MediumSeaGreen
                    Process_7_Pause.Visible = True
                    ' Caption text is exactly "Resume" or "Pause", chosen from the same paused
                    ' flag that sets the colour.
                    Process_7_Pause.BackColor = IIf(CBool(FENRATRA_JSON("process").Item(7).Item("paused")), Color.Yellow, Color.WhiteSmoke)
                    Process_7_Pause.Text = IIf(CBool(FENRATRA_JSON("process").Item(7).Item("paused")), "Resume", "Pause")
                    Process_7_Pause.TabIndex = IIf(CBool(FENRATRA_JSON("process").Item(7).Item("paused")), 1, 0)
                    ' Process 7's state buttons follow the same one-of-eight text match as every
                    ' other process.
                    Process_7_State_0.BackColor = IIf(FENRATRA_JSON("process").Item(7).Item("current_state").ToString = "0", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_7_State_1.BackColor = IIf(FENRATRA_JSON("process").Item(7).Item("current_state").ToString = "1", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_7_State_2.BackColor = IIf(FENRATRA_JSON("process").Item(7).Item("current_state").ToString = "2", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_7_State_3.BackColor = IIf(FENRATRA_JSON("process").Item(7).Item("current_state").ToString = "3", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_7_State_4.BackColor = IIf(FENRATRA_JSON("process").Item(7).Item("current_state").ToString = "4", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_7_State_5.BackColor = IIf(FENRATRA_JSON("process").Item(7).Item("current_state").ToString = "5", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_7_State_6.BackColor = IIf(FENRATRA_JSON("process").Item(7).Item("current_state").ToString = "6", Color.CornflowerBlue, Color.WhiteSmoke)
                    Process_7_State_7.BackColor = IIf(FENRATRA_JSON("process").Item(7).Item("current_state").ToString = "7", Color.CornflowerBlue, Color.WhiteSmoke)
                Else
                    ' Process 7's stopped branch mirrors the others: TabIndex 0, Run red, Pause
                    ' hidden.
                    Process_7_Run.TabIndex = 0
                    Process_7_Run.BackColor = Color.Red
                    Process_7_Pause.Visible = False
                    Process_7_State_0.BackColor = Color.WhiteSmoke
                    Process_7_State_1.BackColor = Color.WhiteSmoke
                    Process_7_State_2.BackColor = Color.WhiteSmoke
                    Process_7_State_3.BackColor = Color.WhiteSmoke
                    Process_7_State_4.BackColor = Color.WhiteSmoke
                    Process_7_State_5.BackColor = Color.WhiteSmoke
                    Process_7_State_6.BackColor = Color.WhiteSmoke
                    ' This is the final control write of the pass. Only the snapshot saves follow
                    ' it.
                    Process_7_State_7.BackColor = Color.WhiteSmoke
                End If
            End If

            ' save data
            Save_Din_Data = FENRATRA_Din
            ' The snapshots are the comparison strings from the top, written only after all
            ' drawing has succeeded, so an exception earlier leaves the old snapshots in place
            ' and the next good payload redraws whatever differs from them.
            Save_Output_Data = FENRATRA_Output
            ' Snapshots hold the full section text, including entries skipped for devices outside
            ' the FENRATRA-462 check. Those entries cause a redraw only when their own values
            ' change.
            Save_Temp_Data = FENRATRA_Temp
            ' A section that was not redrawn still has its snapshot rewritten here. The stored
            ' text is then the same as the text already held.
            Save_SetP_Data = FENRATRA_SetP
            ' There is one snapshot per process, so a change in one process redraws only that
            ' process's block.
            Save_Proc0_Data = FENRATRA_Proc0
            ' Each process snapshot is the exact string its change test compares against on the
            ' next pass.
            Save_Proc1_Data = FENRATRA_Proc1
            Save_Proc2_Data = FENRATRA_Proc2
            Save_Proc3_Data = FENRATRA_Proc3
            Save_Proc4_Data = FENRATRA_Proc4
            Save_Proc5_Data = FENRATRA_Proc5
            Save_Proc6_Data = FENRATRA_Proc6
            ' Process 7's snapshot is the last state saved. After it, the pass ends with every
            ' section's comparison text up to date.
            Save_Proc7_Data = FENRATRA_Proc7

        Catch ex As Exception

        End Try

    End Sub

End Class
