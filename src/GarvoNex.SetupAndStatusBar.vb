Imports Newtonsoft.Json
Imports System.Threading

Partial Public Class GarvoNex
    Inherits System.Windows.Forms.Form

    Private Sub DebugLog(ByVal sMessage As String)
        Debug.WriteLine(sMessage)
    End Sub

    ''' <summary>
    ''' The message stays up for 5 seconds, and then the tick handler puts the date and time back.
    ''' Stopping the timer first restarts the countdown, so a second message resets the full 5
    ''' seconds.
    ''' </summary>
    Private Sub SetStatusBarCenter(ByVal sMessage As String)
        Timer_StatusBar.Stop()
        Timer_StatusBar.Interval = 5000   'Wait 5 sec before refreshing the date/time
        StatusBarPanel_Center.Text = sMessage
        Timer_StatusBar.Start()
    End Sub

    Private Sub Timer_StatusBar_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                                            Handles Timer_StatusBar.Tick

        Timer_StatusBar.Stop()
        ' After the first tick that follows a message, the display refreshes every second again.
        Timer_StatusBar.Interval = 1000         'Switch back to 1 second refresh rate

        ' "hh" is the 12-hour clock with no AM/PM marker, so 14:05:09 shows as 02:05:09.
        StatusBarPanel_Center.Text = Date.Today.ToString("MM/dd/yyyy") & _
                                     "   " & _
                                     TimeOfDay.ToString("hh:mm:ss")

        Timer_StatusBar.Start()

    End Sub

    Private Sub TextBox_IP_Address_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
                                            Handles TextBox_IP_Address.Leave
        ' Each field is written under its own key only when focus leaves it, not on every
        ' keystroke.
        WriteSettingsValue("ip", TextBox_IP_Address.Text)
    End Sub

    Private Sub TextBox_Username_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
                                            Handles TextBox_Username.Leave
        WriteSettingsValue("username", TextBox_Username.Text)
    End Sub

    Private Sub TextBox_Password_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
                                            Handles TextBox_Password.Leave
        WriteSettingsValue("password", TextBox_Password.Text)
    End Sub

    Private Sub TB_XML_File_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
                                            Handles TB_XML_File.Leave

        WriteSettingsValue("default_layout", TB_XML_File.Text)

    End Sub

    ''' <summary>
    ''' This runs on every change, including each arrow click, so each step both retimes the queue
    ''' and rewrites the setting. A System.Timers.Timer rejects an Interval of zero or less, so the
    ''' control's minimum must stay above 0.
    ''' </summary>
    Private Sub NumUpDn_Poll_Interval_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                                            Handles NumUpDn_Poll_Interval.ValueChanged
        '
        'This numeric up/down control allows the user to increment/decrement the Interval
        'property of the Timer_Msg_Queue timer control to set how often the message queue
        'gets polled.  The interval is also preserved in the settings so if the user
        'closes the program and restarts it, this value can be loaded again.
        '

        Timer_Msg_Queue.Interval = NumUpDn_Poll_Interval.Value                  'Set poll interval in milliseconds

        WriteSettingsValue("refresh_rate", NumUpDn_Poll_Interval.Value.ToString) 'Write interval to the settings

    End Sub

    Private Sub Btn_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_About.Click

        SplashScreen.StartupMessage.Text = "Support at:  http://forum.vendor.example/"
        SplashScreen.ShowDialog()

    End Sub

    Private Sub Btn_Finder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Finder.Click

        FrmFinder.Show()

    End Sub

    ' For dragging a control
    Public Class DragInfo
        Public Property InitialMouseCoords As Point
        Public Property InitialLocation As Point

        ''' <summary>
        ''' Holds the mouse position and the control location taken when a drag starts.
        ''' </summary>
        Public Sub New(ByVal MouseCoords As Point, ByVal Location As Point)
            InitialMouseCoords = MouseCoords
            InitialLocation = Location
        End Sub

        ''' <summary>
        ''' The control moves by the mouse's offset from the start. For example, start location
        ''' (100,50) with the mouse moving from (10,10) to (25,4) gives (115,44).
        ''' </summary>
        Public Function NewLocation(ByVal MouseCoords As Point) As Point
            Return New Point(InitialLocation.X + (MouseCoords.X - InitialMouseCoords.X), _
                             InitialLocation.Y + (MouseCoords.Y - InitialMouseCoords.Y))
        End Function

    End Class

End Class
