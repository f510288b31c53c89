Imports System
Imports System.Data
Imports System.IO
Imports System.IO.Ports
Imports System.Net
Imports System.Threading
Imports System.Xml
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.Reflection
Imports System.Data.OleDb
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports System.Dynamic
Imports System.Timers

Partial Public Class GarvoNex
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------------------------------------
    ' Handler for Form_Load event.
    ' * Looks for any parameters that were specified on the command line.
    ' * Timers are all disabled at first to prevent them from firing before the application is ready.
    ' * Splash screen displayed.
    ' * Values are loaded from the Settings XML file.
    ' * Values are loaded from the Layout XML file.
    ' * Timer_Load_Layout timer is started to begin layout of objects.
    '-----------------------------------------------------------------------------------------------------
    Public Sub FrmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Read any parms on the command line
        '----------------------------------------------------------------------------------------------
        For X As Integer = 0 To My.Application.CommandLineArgs.Count - 1
            ' IndexOf = 0 means the switch must begin the argument. ToUpper makes the match
            ' case-insensitive, and any argument that merely starts with the switch also matches.
            If My.Application.CommandLineArgs.Item(X).ToUpper.IndexOf("/DEBUGLOG") = 0 Then
                DebugLogging = True
                DebugLog("Debug log specified on command line.")
            End If
            If My.Application.CommandLineArgs.Item(X).ToUpper.IndexOf("/COMMSLOG") = 0 Then
                CommsLogging = True
                DebugLog("Communications log specified on command line.")
            End If
            If My.Application.CommandLineArgs.Item(X).ToUpper.IndexOf("/SETTINGS:") = 0 Then
                ' Substring(10) removes the 10 characters of "/SETTINGS:". A relative name is
                ' placed under sAppPath, and a rooted path is returned by Combine unchanged.
                sSettings = System.IO.Path.Combine(sAppPath, My.Application.CommandLineArgs.Item(X).Substring(10))
                DebugLog("Settings file specified on command line: [" & sSettings & "]")
            End If
            If My.Application.CommandLineArgs.Item(X).ToUpper.IndexOf("/CONTROLLERS:") = 0 Then
                ' Substring(13) removes the 13 characters of "/CONTROLLERS:".
                sControllers = System.IO.Path.Combine(sAppPath, My.Application.CommandLineArgs.Item(X).Substring(13))
                DebugLog("Controllers file specified on command line: [" & sControllers & "]")
            End If
            If My.Application.CommandLineArgs.Item(X).ToUpper.IndexOf("/LAYOUT:") = 0 Then
                ' Substring(8) removes the 8 characters of "/LAYOUT:".
                sLayoutFile = System.IO.Path.Combine(sAppPath, My.Application.CommandLineArgs.Item(X).Substring(8))
                DebugLog("Layout file specified on command line: [" & sLayoutFile & "]")
            End If
        Next
        '---- End of Parameter Checking --------------------------------------------------------------

        ' Under Mono a synchronous HttpWebRequest waits on pool threads of its own, so the WRequest
        ' calls started with BeginInvoke starve the pool unless it keeps threads ready.
        ThreadPool.SetMinThreads(16, 16)

        Timer_Msg_Queue.Stop()
        Timer_UI_Update.Stop()
        Timer_Load_Layout.Stop()
        Timer_StatusBar.Stop()
        Timer_Watchdog.Stop()

        ' Display the splash screen
        SplashScreen.Show()

        ' Disable the main form while loading
        Me.Visible = False
        Me.Hide()

        Me.StatusBarPanel_Right.Text = "FENRATRA not connected!"

        ' Read OS version and platform - add it to DebugLog file
        sPlatform = System.Environment.OSVersion.Platform.ToString()
        sOsVersion = System.Environment.OSVersion.Version.ToString()
        DebugLog("Platform: " & sPlatform & "  Version: " & sOsVersion)

        ' Check for Settings File
        If Not File.Exists(sSettings) Then
            SplashScreen.Close()
            MsgBox("File [" & sSettings & "] cannot be found." & _
                vbCrLf & "Please ensure the proper settings file is in the same folder as the FENRATRA-Desktop application.")
            Me.Close()
            Exit Sub
        Else
            Try
                DebugLog("Attempting to load settings File: " & sSettings)

                DataGridView_Settings.DataSource = Nothing
                DataGridView_Settings.Rows.Clear()
                ' Reset drops the tables and the inferred schema, so a reload does not merge into
                ' the previous data.
                ds_settings.Reset()

                Dim xmlFile As XmlReader
                xmlFile = XmlReader.Create(sSettings, New XmlReaderSettings())
                ds_settings.ReadXml(xmlFile)
                xmlFile.Close()

                ' dv_settings must exist before the ReadSettingsValue calls below, since each call
                ' sorts and searches it.
                dv_settings = New DataView(ds_settings.Tables(0))
                DataGridView_Settings.DataSource = ds_settings.Tables(0)

            Catch ex As Exception
                MessageBox.Show("An error has occurred trying to load your settings file." & vbCrLf & _
                                "Please verify your file exists and is in the proper format.")
                Me.Close()
                Exit Sub
            End Try

            ' If we have a command line override, skip getting the layout file name
            If sLayoutFile = "" Then
                sLayoutFile = ReadSettingsValue("default_layout")
            End If

            ' A name that is already rooted, such as one combined from the command line, is
            ' returned by Combine unchanged.
            sLayoutFile = System.IO.Path.Combine(sAppPath, sLayoutFile)
            TB_XML_File.Text = ReadSettingsValue("default_layout")

            ' IP Address, Username, Password, Refresh Interval
            TextBox_IP_Address.Text = ReadSettingsValue("ip")
            TextBox_Username.Text = ReadSettingsValue("username")
            TextBox_Password.Text = ReadSettingsValue("password")
            ' The refresh rate is in milliseconds and defaults to "350". CInt throws on
            ' non-numeric text, and NumUpDn_Poll_Interval throws if the value lies outside its
            ' Minimum and Maximum.
            Timer_Msg_Queue.Interval = CInt(ReadSettingsValue("refresh_rate"))
            NumUpDn_Poll_Interval.Value = CInt(ReadSettingsValue("refresh_rate"))
            ' CBool on a string accepts "True" or "False" in any case, or a number; any other text
            ' throws InvalidCastException.
            Require_Auth = CBool(ReadSettingsValue("require_auth"))

            'Temperature format is Celcius or Fahrenheit
            Celcius = CBool(ReadSettingsValue("celcius"))
            If Celcius Then
                ' TempFormat is a String.Format pattern: 72.46 becomes "72.5 F".
                TempFormat = "{0:0.0} C"
            Else
                TempFormat = "{0:0.0} F"
            End If
        End If


        ' Load the controllers file, when there is one
        If File.Exists(sControllers) Then
            Try
                ds_controllers.Reset()
                ds_controllers.ReadXml(sControllers)
                dv_controllers = New DataView(ds_controllers.Tables(0))
                DataGridView_Controllers.DataSource = ds_controllers.Tables(0)
            Catch ex As Exception
                DebugLog("Controllers file could not be loaded: " & sControllers)
            End Try
        End If

        ' Check for Layout File
        If Not File.Exists(sLayoutFile) Then
            SplashScreen.Close()
            MsgBox("File [" & sLayoutFile & "] cannot be found." & _
                vbCrLf & "Please ensure the proper layout file is in the same folder as the FENRATRA-Desktop application.")
            Me.Close()
            Exit Sub
        Else

            Try
                DebugLog("Attempting to load layout file: " & sLayoutFile)
                DataGridView_Layout.DataSource = Nothing
                DataGridView_Layout.Rows.Clear()
                ds_layout.Reset()

                ' This replaces the default_layout name set above with the file actually loaded.
                TB_XML_File.Text = Path.GetFileName(sLayoutFile)

                Dim xmlFile As XmlReader
                xmlFile = XmlReader.Create(sLayoutFile, New XmlReaderSettings())
                ds_layout.ReadXml(xmlFile)
                xmlFile.Close()

                dv_layout = New DataView(ds_layout.Tables(0))
                ' Find on dv_layout works only on the Sort column, so obj_name must stay the sort
                ' key.
                dv_layout.Sort = "obj_name"
                DataGridView_Layout.DataSource = ds_layout.Tables(0)

            Catch ex As Exception
                MessageBox.Show("An error has occurred trying to load your layout file." & vbCrLf & _
                                "Please verify your file exists and is in the proper format.")
                Me.Close()
                Exit Sub
            End Try

        End If

        ' Create the main form
        Timer_Load_Layout_Tick(sender, e)

    End Sub

    '-----------------------------------------------------------------------------------------------------
    ' Loads the form controls from the Layout data set
    '-----------------------------------------------------------------------------------------------------
    Private Sub Timer_Load_Layout_Tick(sender As Object, e As EventArgs) Handles Timer_Load_Layout.Tick

        Dim oControl As Control
        Dim oItem As Object
        Dim sCtrlName As String

        Dim x As Integer
        Dim iUnit As Integer

        Dim sDisableList As String

        Dim btTemp As System.Windows.Forms.Button
        Dim sFENRATRA_Type As String
        Dim sFENRATRA_Desc As String
        Dim sUser_Desc As String

        ' Stop timer
        Me.Timer_Load_Layout.Enabled = False

        DebugLog("Load_Layout : Begin loading objects")

        ' Resize the default form to minimum dimensions
        '----------------------------------------------------------------------------------------------
        Dim CurrentFormSize As Size = Me.Size
        ' Both limits are cleared to 0,0 so the layout size can be applied. The limits are then
        ' pinned to that size, which keeps the window from being resized.
        CurrentFormSize.Width = 0
        CurrentFormSize.Height = 0
        Me.MinimumSize = CurrentFormSize
        Me.MaximumSize = CurrentFormSize

        ' Retrieve layout data for main form
        '----------------------------------------------------------------------------------------------
        dv_layout.Sort = "obj_name"
        iUnit = dv_layout.Find(Me.Name)
        If iUnit = -1 Then
            Save_Custom_Data(Me)
        Else
            ' Loc_X sets Top and Loc_Y sets Left, here and for every object row below, so layout
            ' files must store the vertical position in Loc_X.
            If Not Convert.IsDBNull(dv_layout(iUnit)("Loc_X")) Then Me.Top = CInt(dv_layout(iUnit)("Loc_X"))
            If Not Convert.IsDBNull(dv_layout(iUnit)("Loc_Y")) Then Me.Left = CInt(dv_layout(iUnit)("Loc_Y"))
            If Not Convert.IsDBNull(dv_layout(iUnit)("Size_W")) Then Me.Width = CInt(dv_layout(iUnit)("Size_W"))
            If Not Convert.IsDBNull(dv_layout(iUnit)("Size_H")) Then Me.Height = CInt(dv_layout(iUnit)("Size_H"))

            Me.MinimumSize = Me.Size
            Me.MaximumSize = Me.Size

            Me.Hide()
        End If

        ' Process the data in the layout table
        '------------------------------------------------------------------------------------------
        FrmCustom.CB_Obj_Name.Items.Clear()
        ' Rows are visited in obj_name order, so new buttons are created alphabetically.
        For x = 0 To dv_layout.Count - 1

            ' Retrieve parameters from Data Grid
            '----------------------------------------------------------------------------------------------
            sCtrlName = IIf(Convert.IsDBNull(dv_layout(x)("Obj_Name")), "", dv_layout(x)("Obj_Name"))
            DebugLog("Load_Layout : attempting to load object: " & sCtrlName)

            SplashScreen.StartupMessage.Text = "Creating object: " & sCtrlName
            ' DoEvents lets the splash screen repaint each object name.
            Application.DoEvents()
            oControl = FindControlByName(sCtrlName)

            ' The row named "GarvoNex" is the form's own row, which is handled above. Any other
            ' name with no matching control becomes a new Button on Tab_Control.
            If oControl Is Nothing And sCtrlName <> "GarvoNex" Then
                DebugLog("Load_Layout : Creating new control: " & sCtrlName)

                btTemp = New System.Windows.Forms.Button
                Tab_Control.Controls.Add(btTemp)

                With btTemp
                    .Name = sCtrlName
                    .Visible = True
                    .BackgroundImageLayout = ImageLayout.Stretch
                End With

                oControl = FindControlByName(sCtrlName)

            End If

            If Not oControl Is Nothing And sCtrlName <> "GarvoNex" Then
                Try
                    ' Setting Text property for the control,
                    ' but reading FENRATRA_Desc for data values.
                    sFENRATRA_Type = Trim(IIf(Convert.IsDBNull(dv_layout(x)("FENRATRA_Type")), "", dv_layout(x)("FENRATRA_Type")))
                    sFENRATRA_Desc = Trim(IIf(Convert.IsDBNull(dv_layout(x)("FENRATRA_Desc")), "", dv_layout(x)("FENRATRA_Desc")))
                    sUser_Desc = Trim(IIf(Convert.IsDBNull(dv_layout(x)("User_Desc")), "", dv_layout(x)("User_Desc")))

                    ' Strip out any ampersand that may be used for Alt key functionality
                    If sFENRATRA_Desc.IndexOf("&") <> -1 Then
                        ' Only the ampersands go: "Mash &Boil" becomes "Mash Boil".
                        sFENRATRA_Desc = sFENRATRA_Desc.Replace("&", "")
                    End If

                    ' Check for User_Desc
                    If sUser_Desc <> "" Then
                        oControl.Text = sUser_Desc
                    Else
                        oControl.Text = sFENRATRA_Desc
                    End If

                    ' Read layout parameters from Data Grid
                    '----------------------------------------------------------------------------------------------
                    If Not Convert.IsDBNull(dv_layout(x)("Loc_X")) Then oControl.Top = CInt(dv_layout(x)("Loc_X"))
                    If Not Convert.IsDBNull(dv_layout(x)("Loc_Y")) Then oControl.Left = CInt(dv_layout(x)("Loc_Y"))
                    If Not Convert.IsDBNull(dv_layout(x)("Size_W")) Then oControl.Width = CInt(dv_layout(x)("Size_W"))
                    If Not Convert.IsDBNull(dv_layout(x)("Size_H")) Then oControl.Height = CInt(dv_layout(x)("Size_H"))
                    ' The integer is ARGB with alpha in the top byte: -16777216 (&HFF000000) is
                    ' opaque black.
                    If Not Convert.IsDBNull(dv_layout(x)("Forecolor")) Then oControl.ForeColor = Color.FromArgb(CInt(dv_layout(x)("Forecolor")))
                    If Not Convert.IsDBNull(dv_layout(x)("Backcolor")) Then oControl.BackColor = Color.FromArgb(CInt(dv_layout(x)("Backcolor")))
                    If Not Convert.IsDBNull(dv_layout(x)("Font")) Then oControl.Font = GetFontByString(CStr(dv_layout(x)("Font")))
                    ' A Visible column overrides the Visible = True given to new buttons.
                    If Not Convert.IsDBNull(dv_layout(x)("Visible")) Then oControl.Visible = CBool(dv_layout(x)("Visible"))

                    ' Load the image into the object
                    '----------------------------------------------------------------------------------------------
                    Dim sFilePath As String = ""
                    If Not Convert.IsDBNull(dv_layout(x)("ImageFile")) Then
                        sFilePath = CStr(dv_layout(x)("ImageFile"))
                        ' This local name hides the field sAppPath, so images are found beside the
                        ' executable and not under the folder used for the XML files.
                        Dim sAppPath As String = My.Application.Info.DirectoryPath
                        sFilePath = System.IO.Path.Combine(sAppPath, sFilePath)
                        If File.Exists(sFilePath) Then
                            Try
                                ' Image.FromFile keeps the file open while the image is in use. If
                                ' loading fails, the control stays without an image.
                                oControl.BackgroundImage = System.Drawing.Image.FromFile(sFilePath)
                            Catch ex As Exception
                            End Try
                        End If
                    End If

                    ' If this is a STATE object, disable objects not listed in the FENRATRA-462
                    '----------------------------------------------------------------------------------------------
                    If sFENRATRA_Type = "STATE" Then
                        ' Rows whose label is empty or 16 dashes are hidden and get no "S" prefix.
                        If Trim(oControl.Text) = "----------------" Or Trim(oControl.Text) = "" Then
                            oControl.Visible = False
                        Else
                            ' Character 16 of the name is the state digit: "Process_2_State_5"
                            ' gives "5", so the text becomes "  S5:    " plus the label. A name
                            ' shorter than 17 characters throws, and the Catch below skips the
                            ' rest of this row.
                            oControl.Text = "  S" & oControl.Name.Substring(16, 1) & ":    " & oControl.Text
                        End If
                    End If

                Catch
                    DebugLog("Load_Layout : Error occured on object: " & oControl.Name)
                Finally
                End Try
            End If

            ' Add the items to the on-screen form customization dialog
            ' -------------------------------------------------------------------------------------------
            FrmCustom.CB_Obj_Name.Items.Add(sCtrlName)

        Next

        ' Go through all Controls on the screen & add control events
        '----------------------------------------------------------------------------------------------

        ' Disable_List defines a watch list of objects that is enabled or disabled.
        ' An object is disabled unless it is on this list.
        sDisableList = "Out6,Out7,Out8,Out9,Out10,Out11,Out12,Out13,Out14,Out15,Out16,Out17,Din4,Din5,Din6,Din7,Temp4,Temp5,Temp6,Temp7,SetP4,SetP5,SetP6,SetP7,"

        For Each oItem In Tab_Control.Controls

            ' Make controls Draggable now.  There is a check that the customize mode box is checked
            ' when the objects are moved, otherwise changes are not savedto the Layout table.
            MakeDraggable(CType(oItem, Control))

            ' Temporary Fix
            ' ------------------------------------------------------------------------------------
            ' Optionally disable all controls that are not in the Disable_List defined above
            If Device_Type.Text <> "FENRATRA-462" Then
                If sDisableList.IndexOf(Trim(CType(oItem, Control).AccessibleName) & ",") > -1 Then
                End If
            End If

        Next

        ' Look up the version number
        ' Read ApplicationInfo class
        ' http://www.codeproject.com/Articles/2764/ApplicationInfo-Class

        Dim _Path As String = Reflection.Assembly.GetExecutingAssembly().Location
        Dim _Version = FileVersionInfo.GetVersionInfo(_Path)
        Me.Text = "FENRATRA Desktop, V " & _Version.FileVersion

        ' Sort the list of items & configure some FrmCustom settings 
        '----------------------------------------------------------------------------------------
        FrmCustom.CB_Obj_Name.Sorted = True

        ' Close the Splash Screen
        ' -----------------------------------------------------------------------------
        SplashScreen.StartupMessage.Text = "Loading....Wait"

        ' The timers start only now, once every layout control exists.
        Me.Timer_StatusBar.Interval = 1000
        Me.Timer_StatusBar.Enabled = True
        Me.Timer_Msg_Queue.Enabled = True
        Me.Timer_Watchdog.Enabled = True
        Me.Timer_UI_Update.Enabled = True

        ' Restore main form
        '-----------------------------------------------------------------------------
        FirstLoad = False
        Me.Visible = True
        Me.Show()
        Application.DoEvents()
        ' The UI thread sleeps 1.5 seconds while the splash stays up over the shown window.
        System.Threading.Thread.Sleep(1500)
        ' Closed rather than hidden, so About shows a fresh splash: under Mono a form once shown
        ' modeless comes up disabled when it is later shown as a dialog.
        SplashScreen.Close()

        DebugLog("Load_Layout : End loading objects")

    End Sub

    ' Read values from the settings file
    '--------------------------------------------------------------------------------------------------------
    Public Function ReadSettingsValue(ByVal id As String) As String
        Dim sValue As String = ""

        ' Get the unit from the lookup table
        dv_settings.Sort = "id"
        Dim X As Integer = dv_settings.Find(id)
        If X = -1 Then
            DebugLog("Settings value for [" & id & "] not found - using default.")
            ' These defaults cover only the listed ids; any other missing id yields "".
            Select Case id
                Case "ip" : sValue = ""
                Case "username" : sValue = ""
                Case "password" : sValue = ""
                Case "default_layout" : sValue = "config-layout.xml"
                Case "refresh_rate" : sValue = "350"
                Case "require_auth" : sValue = "False"
                Case "celcius" : sValue = "False"
                Case "broadcast_address" : sValue = "255.255.255.255"
            End Select
            WriteSettingsValue(id, sValue)
        Else
            ' Return a pointer to the settings data row for the edit template window
            If Not Convert.IsDBNull(dv_settings(X)("value")) Then
                sValue = CStr(dv_settings(X)("value"))
            End If
        End If

        DebugLog("Read settings value [" & id & "] = " & sValue)
        Return sValue
    End Function

    ' Write values to the settings file
    '--------------------------------------------------------------------------------------------------------
    Private Sub WriteSettingsValue(ByVal id As String, ByVal value As String)
        Dim X As Integer

        ' While FirstLoad is True, nothing is changed in the settings table and nothing is saved,
        ' so defaults returned during loading stay in memory only.
        If FirstLoad Then Exit Sub

        ' Get the unit from the lookup table
        dv_settings.Sort = "id"
        X = dv_settings.Find(id)

        If X = -1 Then
            MsgBox("Settings value for [" & id & "] not found!")
        Else

            ' Set the value in the settings table
            dv_settings(X)("value") = value

            DebugLog("Write settings value [" & id & "] = " & value)

            ' Save Settings to file
            Save_Settings_XML()

        End If
    End Sub

    ' Read values from the controlles file
    Public Function ReadControllerValue(ByVal unit As String, ByVal value As String) As String

        Dim sValue As String
        Dim X As Integer

        sValue = ""

        ' Get the unit from the lookup table
        dv_controllers.Sort = "unit"
        ' A missing unit shows a message box and returns "". The value argument names the column
        ' to read.
        X = dv_controllers.Find(unit)
        If X = -1 Then
            MsgBox("Controller entry " & unit & " not found!")
        Else

            ' Return a pointer to the settings data row for the edit template window
            If Not Convert.IsDBNull(dv_controllers(X)(value)) Then
                sValue = CStr(dv_controllers(X)(value))
            End If

        End If

        Return sValue

    End Function

    ' Write values to the controllers file
    Private Sub WriteControllerValue(ByVal id As String, ByVal value As String)

        Dim X As Integer

        ' Get the unit from the lookup table
        dv_controllers.Sort = "id"
        X = dv_controllers.Find(id)
        If X = -1 Then
            MsgBox("Controller value for " & value & " not found!")
        Else

            ' Set the value in the settings table
            dv_controllers(X)("value") = value

            ' Save Settings to file
            Save_Controllers_XML()

        End If

    End Sub

    '-----------------------------------------------------------------------------------------------------
    ' Web Request function
    '-----------------------------------------------------------------------------------------------------
    Delegate Function WRequestDelegate(ByVal URL As String, ByVal method As String, ByVal POSTdata As String) As String

    ''' <summary>
    ''' Returns the request path, a "*" and the response body; the path is filled in only for GET. A
    ''' GET of "/api/process/3" that succeeds gives "/api/process/3*{...}", a POST gives "*{...}",
    ''' any exception gives "*False", and a non-OK status gives "/api/process/3*" or "*". While
    ''' Restart is True it returns "" with no "*" and sends nothing.
    ''' </summary>
    Public Function WRequest(ByVal URL As String, ByVal method As String, ByVal POSTdata As String) As String

        Dim responseData As String
        Dim hwrequest As HttpWebRequest
        Dim hwresponse As HttpWebResponse
        Dim responseStream As StreamReader
        Dim console_msg As String
        Dim sURL As String

        If Restart = True Then
            Return ""
        End If

        responseData = ""
        console_msg = ""

        ' The address is read from the text box on every call, so an edited IP takes effect on the
        ' next request.
        sURL = "HTTP://" & Trim(TextBox_IP_Address.Text)

        Try
            hwrequest = CType(WebRequest.Create(sURL & URL), HttpWebRequest)

            If method = "GET" Then

                console_msg = URL

                hwrequest.KeepAlive = False
                ' 6000 ms applies to GetResponse and GetRequestStream alike.
                hwrequest.Timeout = 6000
                hwrequest.Method = method

                ' Credentials answer the server's challenge. PreAuthenticate lets later requests
                ' send them without waiting for one.
                hwrequest.PreAuthenticate = True
                hwrequest.ContentType = "application/x-www-form-urlencoded"

                hwrequest.Credentials = New NetworkCredential(TextBox_Username.Text, TextBox_Password.Text)
                ' With HTTP 1.0 and KeepAlive off, every request opens its own connection.
                hwrequest.ProtocolVersion = HttpVersion.Version10

            Else

                hwrequest.KeepAlive = False
                hwrequest.Timeout = 6000
                hwrequest.Method = method

                hwrequest.PreAuthenticate = True
                hwrequest.ContentType = "text/html"

                hwrequest.Credentials = New NetworkCredential(TextBox_Username.Text, TextBox_Password.Text)
                hwrequest.ProtocolVersion = HttpVersion.Version10

                ' ASCII turns any non-ASCII character into "?". The JSON built by the click
                ' handlers is plain ASCII.
                Dim encoding As New ASCIIEncoding() 'Use UTF8Encoding for XML data
                Dim postByteArray() As Byte = encoding.GetBytes(POSTdata)

                ' ContentLength must equal the bytes written and must be set before
                ' GetRequestStream.
                hwrequest.ContentLength = postByteArray.Length
                Dim postStream As Stream = hwrequest.GetRequestStream()
                postStream.Write(postByteArray, 0, postByteArray.Length)
                postStream.Close()

            End If

            hwresponse = CType(hwrequest.GetResponse(), HttpWebResponse)

            If hwresponse.StatusCode = HttpStatusCode.OK Then
                responseStream = New StreamReader(hwresponse.GetResponseStream())
                responseData = responseStream.ReadToEnd()
            End If

            ' Closing the response also releases the stream read above.
            hwresponse.Close()

        Catch e As Exception
            ' Any failure, including a timeout or a non-2xx status raised as WebException, ends up
            ' as the body "False".
            responseData = "False"
        End Try

        Return console_msg & "*" & responseData

    End Function

    ' Process Button Click - Changing the state of a single process starting or stopping
    '-----------------------------------------------------------------------------------------------------
    Private Sub Btn_Process_Run_Click(sender As System.Object, e As System.EventArgs) Handles _
        Process_0_Run.Click, Process_1_Run.Click, Process_2_Run.Click, Process_3_Run.Click, _
        Process_4_Run.Click, Process_5_Run.Click, Process_6_Run.Click, Process_7_Run.Click

        Dim BTN As Control = CType(sender, Control)
        Dim process_num As String
        Dim cmd As String
        Dim data As String

        ' If the custom object checkbox is enabled, leave the contents of the previous selection and
        ' move on to the next one.  Do not send any changes to the FENRATRA-462.
        If CB_EnableObjectCustomization.Checked Then
            ' In customization mode a click only changes the selection: the previous control's
            ' edits are saved, this control's are loaded, and no command is sent.
            Save_Custom_Data(SelectedControl)
            SelectedControl = sender
            Load_Custom_Data(SelectedControl)
            Exit Sub
        End If

        ' Get the process number from the ninth character of the object name
        '--------------------------------------------------------------------------------------------------------
        process_num = BTN.Name.Chars(8)

        ' Build the communications stream
        '--------------------------------------------------------------------------------------------------------
        cmd = "/api/process/" & process_num

        ' Switch the process to running or not
        If BTN.TabIndex = 0 Then
            ' Change to running
            data = "{""running"": true}"
            BTN.AccessibleName = BTN.Name & ", Running"
            SetStatusBarCenter("Process #" & process_num & " has been requested to START.")
        Else
            ' Change to paused
            data = "{""running"": false}"
            BTN.AccessibleName = BTN.Name & ", Stopped"
            SetStatusBarCenter("Process #" & process_num & " has been requested to STOP.")
        End If

        DebugLog("Process Request: URL=" & cmd & ",  data=" & data)

        ' Change focus to the device name so we can see the highlighted selection
        Device_Name.Select()

        ' Send the command
        '------------------------------------------------------------------------------------------------------------------
        Dim caller As WRequestDelegate = New WRequestDelegate(AddressOf WRequest)
        ' BeginInvoke runs WRequest on a thread-pool thread, so the click returns at once instead
        ' of waiting up to the 6 second timeout. The returned string is not read here.
        caller.BeginInvoke(cmd, "POST", data, Nothing, Nothing)

    End Sub

    ' Process Button Click - Changing the state of a single process paused or not
    '-----------------------------------------------------------------------------------------------------
    Private Sub Btn_Process_Pause_Click(sender As System.Object, e As System.EventArgs) Handles _
        Process_0_Pause.Click, Process_1_Pause.Click, Process_2_Pause.Click, Process_3_Pause.Click, _
        Process_4_Pause.Click, Process_5_Pause.Click, Process_6_Pause.Click, Process_7_Pause.Click

        Dim BTN As Control = CType(sender, Control)
        Dim cmd As String
        Dim data As String
        Dim process_num As String

        ' If the custom object checkbox is enabled, leave the contents of the previous selection and
        ' move on to the next one.  Do not send any changes to the FENRATRA-462.
        If CB_EnableObjectCustomization.Checked Then
            Save_Custom_Data(SelectedControl)
            SelectedControl = sender
            Load_Custom_Data(SelectedControl)
            Exit Sub
        End If

        ' Get the process number from the ninth character of the object name
        '--------------------------------------------------------------------------------------------------------
        process_num = BTN.Name.Chars(8)

        ' Build the communications stream
        '--------------------------------------------------------------------------------------------------------
        cmd = "/api/process/" & process_num

        ' Switch the process to paused or not
        If BTN.TabIndex = 0 Then
            ' Change to paused
            data = "{""paused"": true}"
            BTN.AccessibleName = BTN.Name & ", Paused"
            SetStatusBarCenter("Process #" & process_num & " has been requested to PAUSE.")
        Else
            ' Change to resume process (run)
            data = "{""paused"": false}"
            BTN.AccessibleName = BTN.Name & ", Resume"
            SetStatusBarCenter("Process #" & process_num & " has been requested to RESUME.")
        End If

        DebugLog("Process Request: URL=" & cmd & ",  data=" & data)

        ' Change focus to the device name so we can see the highlighted selection
        Device_Name.Select()

        ' Send the command
        '------------------------------------------------------------------------------------------------------------------
        Dim caller As WRequestDelegate = New WRequestDelegate(AddressOf WRequest)
        ' BeginInvoke runs WRequest on a thread-pool thread, so the click returns at once. The
        ' returned string is not read here.
        caller.BeginInvoke(cmd, "POST", data, Nothing, Nothing)

    End Sub

    ' Process Button Click - Changing the state of a single process to a specific state
    '--------------------------------------------------------------------------------------------------------
    Private Sub Btn_Process_State_Click(sender As System.Object, e As System.EventArgs) Handles _
        Process_0_State_1.Click, Process_0_State_2.Click, Process_0_State_3.Click, Process_0_State_4.Click, Process_0_State_5.Click, Process_0_State_6.Click, Process_0_State_7.Click, Process_0_State_0.Click, Process_1_State_1.Click, Process_1_State_2.Click, Process_1_State_3.Click, Process_1_State_4.Click, Process_1_State_5.Click, Process_1_State_6.Click, Process_1_State_7.Click, Process_1_State_0.Click, Process_2_State_1.Click, Process_2_State_2.Click, Process_2_State_3.Click, _
        Process_2_State_4.Click, Process_2_State_5.Click, Process_2_State_6.Click, Process_2_State_7.Click, Process_2_State_0.Click, Process_3_State_1.Click, Process_3_State_2.Click, Process_3_State_3.Click, Process_3_State_4.Click, Process_3_State_5.Click, Process_3_State_6.Click, Process_3_State_7.Click, Process_3_State_0.Click, Process_4_State_1.Click, Process_4_State_2.Click, Process_4_State_3.Click, Process_4_State_4.Click, Process_4_State_5.Click, Process_4_State_6.Click, Process_4_State_7.Click, _
        Process_4_State_0.Click, Process_5_State_1.Click, Process_5_State_2.Click, Process_5_State_3.Click, Process_5_State_4.Click, Process_5_State_5.Click, Process_5_State_6.Click, Process_5_State_7.Click, Process_5_State_0.Click, Process_6_State_1.Click, Process_6_State_2.Click, Process_6_State_3.Click, Process_6_State_4.Click, Process_6_State_5.Click, Process_6_State_6.Click, Process_6_State_7.Click, Process_6_State_0.Click, Process_7_State_1.Click, _
        Process_7_State_2.Click, Process_7_State_3.Click, Process_7_State_4.Click, Process_7_State_5.Click, Process_7_State_6.Click, Process_7_State_7.Click, Process_7_State_0.Click

        Dim BTN As Control = CType(sender, Control)
        Dim cmd As String
        Dim data As String
        Dim process_num As String
        Dim state_num As String

        ' If the custom object checkbox is enabled, leave the contents of the previous selection and
        ' move on to the next one.  Do not send any changes to the FENRATRA-462.
        If CB_EnableObjectCustomization.Checked Then
            Save_Custom_Data(SelectedControl)
            SelectedControl = sender
            Load_Custom_Data(SelectedControl)
            Exit Sub
        End If

        ' Get the process number from the ninth character of the object name
        process_num = BTN.Name.Chars(8)

        ' Get the current state number from the object name
        state_num = BTN.Name.Chars(16)

        ' Build the communications stream
        cmd = "/api/process/" & process_num
        ' The payload is plain string concatenation, so state_num must be a single digit to form
        ' valid JSON.
        data = "{""current_state"":" & state_num & "}"

        ' Change focus to the device name so we can see the highlighted selection
        Device_Name.Select()

        SetStatusBarCenter("Process #" & process_num & " has been requested to go to State #" & state_num & ".")

        DebugLog("State Request: URL=" & cmd & ",  data=" & data)

        ' Send the command
        Dim caller As WRequestDelegate = New WRequestDelegate(AddressOf WRequest)
        ' BeginInvoke runs WRequest on a thread-pool thread, so the click returns at once. The
        ' returned string is not read here.
        caller.BeginInvoke(cmd, "POST", data, Nothing, Nothing)

    End Sub

End Class
