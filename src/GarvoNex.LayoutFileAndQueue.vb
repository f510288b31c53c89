Imports System.Text.RegularExpressions.Regex
Imports System.Threading.Thread
Imports System.IO
Imports System.Object
Imports System.Threading
Imports System.Timers

Partial Public Class GarvoNex
    Inherits System.Windows.Forms.Form

    Private Sub Btn_Load_Zorder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Integer
        Dim ctrl As Control
        Dim zOrder As Integer
        Dim objname As String

        ' Children get their indexes in ascending Zorder, and rows with no Zorder keep their
        ' current position.
        dv_layout.Sort = "Zorder"

        For i = 0 To dv_layout.Count - 1
            If Not IsDBNull(dv_layout(i).Item("Zorder")) Then
                zOrder = dv_layout(i).Item("Zorder")
                If Not IsDBNull(dv_layout(i).Item("Obj_Name")) Then
                    objname = CStr(dv_layout(i).Item("Obj_Name"))
                    ctrl = FindControlByName(objname)
                    If ctrl IsNot Nothing Then Tab_Control.Controls.SetChildIndex(ctrl, zOrder)
                End If
            End If
        Next

    End Sub

    Private Sub Panel_Setp0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Setpoint_0_Panel.Click

        SetStatusBarCenter("Setpoint panel click captured")

    End Sub

    Private Sub Btn_LayoutFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_XML_File.Click

        Dim result As DialogResult
        Dim str_cur_xml_file As String
        Dim sTmp As String

        str_cur_xml_file = TB_XML_File.Text  'Stash current value in case user decides not to change

        Open_XML_Layout.InitialDirectory = My.Application.Info.DirectoryPath
        Open_XML_Layout.CheckFileExists = True
        Open_XML_Layout.CheckPathExists = True
        Open_XML_Layout.Filter = "XML Layout files (config-layout*.xml)|config-layout*.xml"
        Open_XML_Layout.DefaultExt = "XML,xml"
        ' Cancelling changes nothing, even when FileName still holds an earlier pick.
        If Open_XML_Layout.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        sTmp = System.IO.Path.GetFileName(Open_XML_Layout.FileName) 'Returns only File name and extention removes path

        If sTmp <> "" Then  'only update field if string is not empty
            TB_XML_File.Text = sTmp
            result = MessageBox.Show("Restart FENRATRA Desktop with your selected layout file?", "Load Layout File", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            Select Case result
                Case Windows.Forms.DialogResult.Yes  'Assume Restarting program with new input file
                    WriteSettingsValue("default_layout", Me.TB_XML_File.Text) 'Update ini file with new layout file
                    ' The restart is queued instead of run here, so requests already waiting are
                    ' sent first.
                    ListBox_Msg_Queue.Items.Add("*Restart*")
                Case Windows.Forms.DialogResult.No ' Nothing to do in this case

                    ' Answering No restores the file name shown before the dialog.
                    TB_XML_File.Text = str_cur_xml_file  'Reset layout control file name to current

            End Select

        End If

    End Sub

    Public Sub Save_ConfigData(ByVal ObjName As String, ByVal ObjText As String)
        'Save control data names and descriptions from the FENRATRA to Objects and Data Table
        Dim ctrl As Control
        ctrl = FindControlByName(ObjName)

        If ctrl Is Nothing Then
            DebugLog("Save_ConfigData : " & ObjName & " is not defined in current controls!")
        Else

            Dim rowIndex As Integer

            ' Sort and search to the row
            dv_layout.Sort = "obj_name"
            ' Find searches on the sort key, so the sort on obj_name must come first.
            rowIndex = dv_layout.Find(ObjName)

            If rowIndex = -1 Then 'If the object was not found in priot XML file, add a record with this name
                DebugLog(ObjName & " is not defined in your layout file!")
                Save_Custom_Data(ctrl)
                ' The lookup is repeated because Save_Custom_Data adds the missing row.
                rowIndex = dv_layout.Find(ObjName)
            End If

            SetControlText(ctrl, ObjText)
            dv_layout(rowIndex)("FENRATRA_Desc") = ObjText

        End If

    End Sub

    Private Sub Btn_Refresh_Names_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Refresh_Names.Click
        'Capture up to 8 device/system names

        Btn_Refresh_Names.Enabled = False 'Disable Refresh button until next execution is complete

        ' The queue is sent in insertion order, one entry per timer tick: 2 system requests, 8
        ' processes, 8 timers, 8 temps, 8 inputs and 18 outputs, 52 requests in all.
        ListBox_Msg_Queue.Items.Add("/api/device") 'add name request as first entry
        ListBox_Msg_Queue.Items.Add("/api/system")

        Dim proc_num, timer_num, temp_num, din_num, output_num As Integer

        For proc_num = 0 To 7
            ListBox_Msg_Queue.Items.Add("/api/process/" & proc_num.ToString)    'SInce ListBox is not sorted, initial command entries should line up with responses
        Next

        For timer_num = 0 To 7
            ListBox_Msg_Queue.Items.Add("/api/process/" & timer_num.ToString & "/timer")
        Next

        For temp_num = 0 To 7
            ListBox_Msg_Queue.Items.Add("/api/temp/" & temp_num.ToString)
        Next

        For din_num = 0 To 7
            ListBox_Msg_Queue.Items.Add("/api/din/" & din_num.ToString)
        Next

        For output_num = 0 To 17
            ListBox_Msg_Queue.Items.Add("/api/output/" & output_num.ToString)
        Next

        ' The Refresh button stays disabled until the timer pops this marker.
        ListBox_Msg_Queue.Items.Add("*Save_Layout_XML*") 'add empty entry to trigger save function

    End Sub

    Private Sub Timer_Watchdog_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer_Watchdog.Elapsed

        ' Stopped before the modal message box so the timer does not keep raising another error
        ' dialog while this one is open.
        Timer_Watchdog.Stop() 'disable timer for single shot useage

        StatusBarPanel_Right.Text = "FENRATRA not connected!"

        MessageBox.Show("Check FENRATRA credentials or network connection!", "Communications Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub

    Private Sub Timer_Msg_Queue_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer_Msg_Queue.Elapsed

        Dim sCmd As String
        Dim Async_WRDel As WRequestDelegate

        Timer_Msg_Queue.Stop() 'disable timer for single shot useage

        sCmd = ""

        Async_WRDel = AddressOf WRequest

        If ListBox_Msg_Queue.Items.Count > 0 Then  'pop the queue until it's empty
            sCmd = ListBox_Msg_Queue.Items(0).ToString
            ListBox_Msg_Queue.Items.RemoveAt(0)

            ' Markers are run in queue order, so the save happens only after every request queued
            ' ahead of it has been sent. The save sends no request of its own.
            If sCmd = "*Save_Layout_XML*" Then  'Save data after we've gotten all of the latest responses
                sCmd = ""
                System.Threading.Thread.Sleep(750)  'Delay to make sure prior async call has saved data to Obj_Name table for saving
                Call Save_Layout_XML()
                Btn_Refresh_Names.Enabled = True
            End If

            If sCmd = "*Restart*" Then  'Save data after we've gotten all of the latest responses
                Restart = True
                System.Threading.Thread.Sleep(750)  'Delay to make sure prior async call has saved data to Obj_Name table for saving
                Application.Restart()
            End If

            ' The queued-command interval is the poll setting plus 250 ms on Win32NT and plus 500
            ' ms elsewhere. For example, a 750 setting gives 1000 or 1250.
            If sPlatform = "Win32NT" Then       'Determine which Operating System
                Timer_Msg_Queue.Interval = NumUpDn_Poll_Interval.Value + 250 'Queue is flushing quickly, wait a while before trying again (1000 = 1 sec)
            Else
                Timer_Msg_Queue.Interval = NumUpDn_Poll_Interval.Value + 500 'Queue is flushing quickly, wait a while before trying again (1500 = 1.5 sec)
            End If
        Else
            ' An empty queue falls back to a poll at the plain interval, so the controller is
            ' polled whenever no other command is waiting.
            sCmd = "/api/poll"  'return timer to normal when poll is the only message getting through
            Timer_Msg_Queue.Interval = NumUpDn_Poll_Interval.Value
        End If


        ' No request goes out while the IP address box is blank. The entry has still been removed
        ' from the queue.
        If (sCmd <> "") And (Trim(TextBox_IP_Address.Text) <> "") Then
            Async_WRDel.BeginInvoke(sCmd, "GET", "", AddressOf Callback_FENRATRA_Data, Nothing)
            Async_Req_Cnt = Async_Req_Cnt + 1
        End If

        Timer_Msg_Queue.Start() ' Re-start timer after sent/skipped poll

    End Sub

End Class
