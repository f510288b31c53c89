Imports System.Threading

<Assembly: Apartment(ApartmentState.STA)>

''' <summary>
''' Shows the program's main form, the My.Forms instance that FrmCustom and the splash reach, on
''' files that a test writes, pumps its messages, and answers every dialog it opens, so that no
''' test waits on one. The captions of the closed boxes are kept in Dialogs.
''' </summary>
Public Module Harness

    Public ReadOnly Dialogs As New List(Of String)
    ''' <summary>Run on each dialog before it is answered: it sets the dialog's fields, as a user would.</summary>
    Public OnDialog As Action(Of Form)
    ''' <summary>The caption of the button that answers a message box; with none, the dialog is closed.</summary>
    Public Answer As String = ""
    Public Folder As String
    Private WithEvents Closer As New Windows.Forms.Timer With {.Interval = 50}

    Public Const FormRow As String = "<control><Obj_Name>GarvoNex</Obj_Name><Loc_X>0</Loc_X><Loc_Y>0</Loc_Y><Size_W>1900</Size_W><Size_H>800</Size_H><Font>[Font: Name=Segoe UI, Size=8.25, Units=3, GdiCharSet=0, GdiVerticalFont=False]</Font><Visible>True</Visible><ImageFile></ImageFile><Zorder></Zorder><User_Desc></User_Desc><FENRATRA_Desc></FENRATRA_Desc><FENRATRA_Type></FENRATRA_Type><FENRATRA_Name>GarvoNex</FENRATRA_Name><Obj_Type></Obj_Type><Tag></Tag><Forecolor>-16777216</Forecolor><Backcolor>-986896</Backcolor></control>"

    ''' <summary>Writes a settings file and a layout file of the given rows into a new folder.</summary>
    Public Function WriteFiles(ip As String, Optional rows As String = "", Optional extraSettings As String = "") As String
        Folder = Path.Combine(Path.GetTempPath(), "fenratra-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Dim layout As String = Path.Combine(Folder, "config-layout.xml")
        File.WriteAllText(layout, "<layout>" & FormRow & rows & "</layout>")
        Dim values As New Dictionary(Of String, String) From {
            {"ip", ip}, {"username", ""}, {"password", ""}, {"default_layout", layout},
            {"refresh_rate", "300"}, {"require_auth", "False"}, {"celcius", "False"}}
        Dim xml As String = String.Concat(values.Select(Function(v) "<setting><id>" & v.Key & "</id><value>" & v.Value & "</value></setting>"))
        Dim settings As String = Path.Combine(Folder, "config-settings.xml")
        File.WriteAllText(settings, "<settings>" & xml & extraSettings & "</settings>")
        Return settings
    End Function

    ''' <summary>Starts the controller stand-in on a free loopback port, from the shipped state file.</summary>
    Public Function StartDevice() As FenratraStandIn.Controller
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Return New FenratraStandIn.Controller("127.0.0.1:" & port, Path.Combine(TestContext.CurrentContext.TestDirectory, "state.json"))
    End Function

    ''' <summary>Shows the main form on the given settings file, as the program's start does.</summary>
    Public Function ShowMain(settings As String) As Global.GarvoNex.GarvoNex
        Dialogs.Clear()
        OnDialog = Nothing
        Answer = ""
        Closer.Start()
        Dim f As Global.GarvoNex.GarvoNex = Global.GarvoNex.My.MyProject.Forms.GarvoNex
        f.sSettings = settings
        f.Show()
        Return f
    End Function

    Public Function SettingInFile(settings As String, id As String) As String
        Dim data As New DataSet
        data.ReadXml(settings)
        Return CStr(data.Tables(0).Select("id = '" & id & "'")(0)("value"))
    End Function

    ''' <summary>Raises one of a control's events, as Windows does for a mouse or a resize.</summary>
    Public Sub Raise(target As Control, handler As String, e As EventArgs)
        target.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Public Function Pump(condition As Func(Of Boolean), Optional seconds As Integer = 10) As Boolean
        Dim deadline As Date = Now.AddSeconds(seconds)
        Do
            Application.DoEvents()
            If condition() Then Return True
            Thread.Sleep(20)
        Loop While Now < deadline
        Return False
    End Function

    ''' <summary>Stops the form's timers and drops the default instances, so the next test starts anew.</summary>
    Public Sub CloseMain()
        Dim forms = Global.GarvoNex.My.MyProject.Forms
        If forms.m_GarvoNex IsNot Nothing Then
            Dim f As Global.GarvoNex.GarvoNex = forms.m_GarvoNex
            f.Timer_Msg_Queue.Stop()
            f.Timer_UI_Update.Stop()
            f.Timer_Watchdog.Stop()
            f.Timer_StatusBar.Stop()
            forms.GarvoNex = Nothing
        End If
        forms.FrmCustom = Nothing
        forms.SplashScreen = Nothing
        Closer.Stop()
    End Sub

    Private Sub Closer_Tick(sender As Object, e As EventArgs) Handles Closer.Tick
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            If open.Modal AndAlso TypeOf open IsNot Global.GarvoNex.SplashScreen Then
                Dialogs.Add(open.Text)
                OnDialog?.Invoke(open)
                Dim button As Button = open.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = Answer)
                If button Is Nothing Then open.Close() Else button.PerformClick()
            End If
        Next
    End Sub

End Module
