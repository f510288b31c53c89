' Windows Forms form that holds shared state for the application: paths to two XML configuration
' files beside the executable, paired DataSet and DataView objects for settings, controllers and
' layout, and flags and saved strings. The constructor builds the form's controls, and Dispose
' releases the component container before the base form cleans up.
Imports System.ComponentModel
Imports System.IO
Partial Public Class GarvoNex
    Inherits System.Windows.Forms.Form

#Region "Declarations"

    ''' <summary>
    ''' Field initializers run in declaration order, so this path is set before the two config paths
    ''' below combine with it, e.g. C:\App gives C:\App\config-settings.xml.
    ''' </summary>
    Public sAppPath As String = My.Application.Info.DirectoryPath
    Public sSettings As String = Path.Combine(sAppPath, "config-settings.xml")
    Public sControllers As String = Path.Combine(sAppPath, "config-controllers.xml")
    Public sLayoutFile As String = ""
    Public ds_settings As DataSet = New DataSet
    Public dv_settings As DataView = New DataView
    Public ds_controllers As DataSet = New DataSet
    Public dv_controllers As DataView = New DataView
    Public ds_layout As DataSet = New DataSet
    Public dv_layout As DataView = New DataView

    Public Restart As Boolean = False
    Public Update_Toggle As Integer = 0
    Public Async_Req_Cnt As Integer = 0
    ''' <summary>
    ''' Starts as the form itself, so it is not Nothing after construction.
    ''' </summary>
    Public SelectedControl As Control = Me
    Public Disable_FrmCustom_Events As Boolean = False
    Public LastRefreshTime As DateTime = Now
    Public FirstLoad As Boolean = True

    Public TempFormat As String = ""
    Public Celcius As Boolean = False
    Public Require_Auth As Boolean = False
    Public FENRATRA_Version As String = ""
    Public sPlatform As String = ""
    Public sOsVersion As String = ""
    Public DebugLogging As Boolean = False
    Public CommsLogging As Boolean = False
    Public FENRATRA_Poll_Data As String = ""
    Public Save_Din_Data As String = ""
    Public Save_Output_Data As String = ""
    Public Save_Temp_Data As String = ""
    Public Save_SetP_Data As String = ""
    Public Save_Proc0_Data As String = ""
    Public Save_Proc1_Data As String = ""
    Public Save_Proc2_Data As String = ""
    Public Save_Proc3_Data As String = ""
    Public Save_Proc4_Data As String = ""
    Public Save_Proc5_Data As String = ""
    Public Save_Proc6_Data As String = ""
    Public Save_Proc7_Data As String = ""

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, only the base cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally, so base disposal still happens even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
