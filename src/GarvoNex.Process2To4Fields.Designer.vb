Imports System.Drawing.Drawing2D
Imports System.ComponentModel


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GarvoNex
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Process_2_Timer_0_Label As System.Windows.Forms.Label
    Friend WithEvents Process_2_Timer_0_Value As System.Windows.Forms.Label
    Friend WithEvents Process_2_State_3 As System.Windows.Forms.Button
    Friend WithEvents Process_2_Timer_1_Value As System.Windows.Forms.Label
    Friend WithEvents Process_2_State_4 As System.Windows.Forms.Button
    Friend WithEvents Process_2_Timer_1_Label As System.Windows.Forms.Label
    Friend WithEvents Process_2_State_5 As System.Windows.Forms.Button
    Friend WithEvents Process_2_Timer_2_Label As System.Windows.Forms.Label
    Friend WithEvents Process_2_State_6 As System.Windows.Forms.Button
    Friend WithEvents Process_2_State_0 As System.Windows.Forms.Button
    Friend WithEvents Process_2_State_1 As System.Windows.Forms.Button
    Friend WithEvents Process_2_Run As System.Windows.Forms.Button
    Friend WithEvents Process_3_Group As System.Windows.Forms.GroupBox
    Friend WithEvents Process_3_Timer_3_Value As System.Windows.Forms.Label
    Friend WithEvents Process_3_Pause As System.Windows.Forms.Button
    Friend WithEvents Process_3_Timer_3_Label As System.Windows.Forms.Label
    Friend WithEvents Process_3_State_7 As System.Windows.Forms.Button
    Friend WithEvents Process_3_Timer_2_Value As System.Windows.Forms.Label
    Friend WithEvents Process_3_State_2 As System.Windows.Forms.Button
    Friend WithEvents Process_3_Timer_0_Label As System.Windows.Forms.Label
    Friend WithEvents Process_3_Timer_0_Value As System.Windows.Forms.Label
    Friend WithEvents Process_3_State_3 As System.Windows.Forms.Button
    Friend WithEvents Process_3_Timer_1_Value As System.Windows.Forms.Label
    Friend WithEvents Process_3_State_4 As System.Windows.Forms.Button
    Friend WithEvents Process_3_Timer_1_Label As System.Windows.Forms.Label
    Friend WithEvents Process_3_State_5 As System.Windows.Forms.Button
    Friend WithEvents Process_3_Timer_2_Label As System.Windows.Forms.Label
    Friend WithEvents Process_3_State_6 As System.Windows.Forms.Button
    Friend WithEvents Process_3_State_0 As System.Windows.Forms.Button
    Friend WithEvents Process_3_State_1 As System.Windows.Forms.Button
    Friend WithEvents Process_3_Run As System.Windows.Forms.Button
    Friend WithEvents Process_4_Group As System.Windows.Forms.GroupBox
    Friend WithEvents Process_4_Timer_3_Value As System.Windows.Forms.Label
    Friend WithEvents Process_4_Pause As System.Windows.Forms.Button
    Friend WithEvents Process_4_Timer_3_Label As System.Windows.Forms.Label
    Friend WithEvents Process_4_State_7 As System.Windows.Forms.Button
    Friend WithEvents Process_4_Timer_2_Value As System.Windows.Forms.Label
    Friend WithEvents Process_4_State_2 As System.Windows.Forms.Button
    Friend WithEvents Process_4_Timer_0_Label As System.Windows.Forms.Label
    Friend WithEvents Process_4_Timer_0_Value As System.Windows.Forms.Label
    Friend WithEvents Process_4_State_3 As System.Windows.Forms.Button
    Friend WithEvents Process_4_Timer_1_Value As System.Windows.Forms.Label
    Friend WithEvents Process_4_State_4 As System.Windows.Forms.Button
    Friend WithEvents Process_4_Timer_1_Label As System.Windows.Forms.Label
    Friend WithEvents Process_4_State_5 As System.Windows.Forms.Button

End Class
