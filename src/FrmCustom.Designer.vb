<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCustom
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Lbl_Obj_Name = New System.Windows.Forms.Label()
        Me.Lbl_Obj_Location = New System.Windows.Forms.Label()
        Me.Lbl_Obj_Size = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CB_Obj_Name = New System.Windows.Forms.ComboBox()
        Me.Btn_BringToFront = New System.Windows.Forms.Button()
        Me.Btn_SendToBack = New System.Windows.Forms.Button()
        Me.TB_Obj_Loc_X = New System.Windows.Forms.NumericUpDown()
        Me.TB_Obj_Loc_Y = New System.Windows.Forms.NumericUpDown()
        Me.TB_Obj_Size_H = New System.Windows.Forms.NumericUpDown()
        Me.TB_Obj_Size_W = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TB_Forecolor = New System.Windows.Forms.TextBox()
        Me.TB_Backcolor = New System.Windows.Forms.TextBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Btn_GetForecolor = New System.Windows.Forms.Button()
        Me.Btn_GetBackcolor = New System.Windows.Forms.Button()
        Me.CB_Visibility = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TB_FENRATRA_Description = New System.Windows.Forms.TextBox()
        Me.TB_User_Description = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TB_FENRATRA_Type = New System.Windows.Forms.TextBox()
        Me.TB_Obj_Type = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TB_Font = New System.Windows.Forms.TextBox()
        Me.Btn_GetFont = New System.Windows.Forms.Button()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TB_ImageFile = New System.Windows.Forms.TextBox()
        Me.Btn_Get_ImageFile = New System.Windows.Forms.Button()
        Me.OpenFileDialogImage = New System.Windows.Forms.OpenFileDialog()
        CType(Me.TB_Obj_Loc_X,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TB_Obj_Loc_Y,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TB_Obj_Size_H,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TB_Obj_Size_W,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'Lbl_Obj_Name
        '
        Me.Lbl_Obj_Name.Location = New System.Drawing.Point(5, 10)
        Me.Lbl_Obj_Name.Name = "Lbl_Obj_Name"
        Me.Lbl_Obj_Name.Size = New System.Drawing.Size(90, 25)
        Me.Lbl_Obj_Name.TabIndex = 0
        Me.Lbl_Obj_Name.Text = "Object Name:"
        Me.Lbl_Obj_Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Obj_Location
        '
        Me.Lbl_Obj_Location.Location = New System.Drawing.Point(5, 130)
        Me.Lbl_Obj_Location.Name = "Lbl_Obj_Location"
        Me.Lbl_Obj_Location.Size = New System.Drawing.Size(90, 25)
        Me.Lbl_Obj_Location.TabIndex = 1
        Me.Lbl_Obj_Location.Text = "Object Location:"
        Me.Lbl_Obj_Location.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Obj_Size
        '
        Me.Lbl_Obj_Size.Location = New System.Drawing.Point(5, 160)
        Me.Lbl_Obj_Size.Name = "Lbl_Obj_Size"
        Me.Lbl_Obj_Size.Size = New System.Drawing.Size(90, 25)
        Me.Lbl_Obj_Size.TabIndex = 4
        Me.Lbl_Obj_Size.Text = "Object Size:"
        Me.Lbl_Obj_Size.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Location = New System.Drawing.Point(105, 166)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "H:"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(194, 166)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "W:"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Location = New System.Drawing.Point(105, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "X:"
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Location = New System.Drawing.Point(196, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Y:"
        '
        'CB_Obj_Name
        '
        Me.CB_Obj_Name.FormattingEnabled = true
        Me.CB_Obj_Name.Location = New System.Drawing.Point(105, 12)
        Me.CB_Obj_Name.Name = "CB_Obj_Name"
        Me.CB_Obj_Name.Size = New System.Drawing.Size(170, 21)
        Me.CB_Obj_Name.Sorted = true
        Me.CB_Obj_Name.TabIndex = 50
        '
        'Btn_BringToFront
        '
        Me.Btn_BringToFront.Location = New System.Drawing.Point(104, 191)
        Me.Btn_BringToFront.Name = "Btn_BringToFront"
        Me.Btn_BringToFront.Size = New System.Drawing.Size(80, 23)
        Me.Btn_BringToFront.TabIndex = 51
        Me.Btn_BringToFront.Text = "Bring to Front"
        Me.Btn_BringToFront.UseVisualStyleBackColor = true
        '
        'Btn_SendToBack
        '
        Me.Btn_SendToBack.Location = New System.Drawing.Point(196, 191)
        Me.Btn_SendToBack.Name = "Btn_SendToBack"
        Me.Btn_SendToBack.Size = New System.Drawing.Size(80, 23)
        Me.Btn_SendToBack.TabIndex = 52
        Me.Btn_SendToBack.Text = "Send to Back"
        Me.Btn_SendToBack.UseVisualStyleBackColor = true
        '
        'TB_Obj_Loc_X
        '
        Me.TB_Obj_Loc_X.Location = New System.Drawing.Point(124, 132)
        Me.TB_Obj_Loc_X.Maximum = New Decimal(New Integer() {1200, 0, 0, 0})
        Me.TB_Obj_Loc_X.Name = "TB_Obj_Loc_X"
        Me.TB_Obj_Loc_X.Size = New System.Drawing.Size(60, 20)
        Me.TB_Obj_Loc_X.TabIndex = 53
        '
        'TB_Obj_Loc_Y
        '
        Me.TB_Obj_Loc_Y.Location = New System.Drawing.Point(216, 132)
        Me.TB_Obj_Loc_Y.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.TB_Obj_Loc_Y.Name = "TB_Obj_Loc_Y"
        Me.TB_Obj_Loc_Y.Size = New System.Drawing.Size(60, 20)
        Me.TB_Obj_Loc_Y.TabIndex = 54
        '
        'TB_Obj_Size_H
        '
        Me.TB_Obj_Size_H.Location = New System.Drawing.Point(124, 162)
        Me.TB_Obj_Size_H.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.TB_Obj_Size_H.Name = "TB_Obj_Size_H"
        Me.TB_Obj_Size_H.Size = New System.Drawing.Size(60, 20)
        Me.TB_Obj_Size_H.TabIndex = 55
        '
        'TB_Obj_Size_W
        '
        Me.TB_Obj_Size_W.Location = New System.Drawing.Point(216, 162)
        Me.TB_Obj_Size_W.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.TB_Obj_Size_W.Name = "TB_Obj_Size_W"
        Me.TB_Obj_Size_W.Size = New System.Drawing.Size(60, 20)
        Me.TB_Obj_Size_W.TabIndex = 56
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(5, 190)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 25)
        Me.Label5.TabIndex = 57
        Me.Label5.Text = "Change Z Order:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(5, 220)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 25)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "Text Color:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(5, 250)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 25)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "Background Color:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(5, 326)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(117, 25)
        Me.Label8.TabIndex = 60
        Me.Label8.Text = "Object Visibile:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_Forecolor
        '
        Me.TB_Forecolor.Location = New System.Drawing.Point(105, 222)
        Me.TB_Forecolor.Name = "TB_Forecolor"
        Me.TB_Forecolor.ReadOnly = true
        Me.TB_Forecolor.Size = New System.Drawing.Size(140, 20)
        Me.TB_Forecolor.TabIndex = 61
        '
        'TB_Backcolor
        '
        Me.TB_Backcolor.Location = New System.Drawing.Point(105, 252)
        Me.TB_Backcolor.Name = "TB_Backcolor"
        Me.TB_Backcolor.ReadOnly = true
        Me.TB_Backcolor.Size = New System.Drawing.Size(140, 20)
        Me.TB_Backcolor.TabIndex = 62
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = true
        Me.ColorDialog1.FullOpen = true
        Me.ColorDialog1.SolidColorOnly = true
        '
        'Btn_GetForecolor
        '
        Me.Btn_GetForecolor.Location = New System.Drawing.Point(256, 222)
        Me.Btn_GetForecolor.Name = "Btn_GetForecolor"
        Me.Btn_GetForecolor.Size = New System.Drawing.Size(20, 20)
        Me.Btn_GetForecolor.TabIndex = 63
        Me.Btn_GetForecolor.Text = "T"
        Me.Btn_GetForecolor.UseVisualStyleBackColor = true
        '
        'Btn_GetBackcolor
        '
        Me.Btn_GetBackcolor.Location = New System.Drawing.Point(256, 252)
        Me.Btn_GetBackcolor.Name = "Btn_GetBackcolor"
        Me.Btn_GetBackcolor.Size = New System.Drawing.Size(20, 20)
        Me.Btn_GetBackcolor.TabIndex = 64
        Me.Btn_GetBackcolor.Text = "B"
        Me.Btn_GetBackcolor.UseVisualStyleBackColor = true
        '
        'CB_Visibility
        '
        Me.CB_Visibility.FormattingEnabled = true
        Me.CB_Visibility.Items.AddRange(New Object() {"True", "False"})
        Me.CB_Visibility.Location = New System.Drawing.Point(104, 329)
        Me.CB_Visibility.Name = "CB_Visibility"
        Me.CB_Visibility.Size = New System.Drawing.Size(140, 21)
        Me.CB_Visibility.TabIndex = 65
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(5, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 25)
        Me.Label9.TabIndex = 66
        Me.Label9.Text = "FENRATRA Description:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(5, 100)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 25)
        Me.Label10.TabIndex = 67
        Me.Label10.Text = "User Description:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_FENRATRA_Description
        '
        Me.TB_FENRATRA_Description.Enabled = false
        Me.TB_FENRATRA_Description.Location = New System.Drawing.Point(105, 72)
        Me.TB_FENRATRA_Description.Name = "TB_FENRATRA_Description"
        Me.TB_FENRATRA_Description.Size = New System.Drawing.Size(170, 20)
        Me.TB_FENRATRA_Description.TabIndex = 68
        '
        'TB_User_Description
        '
        Me.TB_User_Description.Location = New System.Drawing.Point(106, 102)
        Me.TB_User_Description.Name = "TB_User_Description"
        Me.TB_User_Description.Size = New System.Drawing.Size(170, 20)
        Me.TB_User_Description.TabIndex = 69
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(5, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 25)
        Me.Label11.TabIndex = 70
        Me.Label11.Text = "Object Type:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_FENRATRA_Type
        '
        Me.TB_FENRATRA_Type.Enabled = false
        Me.TB_FENRATRA_Type.Location = New System.Drawing.Point(106, 43)
        Me.TB_FENRATRA_Type.Name = "TB_FENRATRA_Type"
        Me.TB_FENRATRA_Type.Size = New System.Drawing.Size(80, 20)
        Me.TB_FENRATRA_Type.TabIndex = 71
        '
        'TB_Obj_Type
        '
        Me.TB_Obj_Type.Enabled = false
        Me.TB_Obj_Type.Location = New System.Drawing.Point(195, 43)
        Me.TB_Obj_Type.Name = "TB_Obj_Type"
        Me.TB_Obj_Type.Size = New System.Drawing.Size(80, 20)
        Me.TB_Obj_Type.TabIndex = 72
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(5, 280)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 25)
        Me.Label12.TabIndex = 73
        Me.Label12.Text = "Selected Font:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_Font
        '
        Me.TB_Font.Location = New System.Drawing.Point(104, 283)
        Me.TB_Font.Multiline = true
        Me.TB_Font.Name = "TB_Font"
        Me.TB_Font.ReadOnly = true
        Me.TB_Font.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TB_Font.Size = New System.Drawing.Size(140, 35)
        Me.TB_Font.TabIndex = 74
        '
        'Btn_GetFont
        '
        Me.Btn_GetFont.Location = New System.Drawing.Point(256, 282)
        Me.Btn_GetFont.Name = "Btn_GetFont"
        Me.Btn_GetFont.Size = New System.Drawing.Size(20, 20)
        Me.Btn_GetFont.TabIndex = 75
        Me.Btn_GetFont.Text = "F"
        Me.Btn_GetFont.UseVisualStyleBackColor = true
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(5, 357)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 25)
        Me.Label13.TabIndex = 76
        Me.Label13.Text = "Image File:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_ImageFile
        '
        Me.TB_ImageFile.Location = New System.Drawing.Point(104, 359)
        Me.TB_ImageFile.Name = "TB_ImageFile"
        Me.TB_ImageFile.Size = New System.Drawing.Size(141, 20)
        Me.TB_ImageFile.TabIndex = 77
        '
        'Btn_Get_ImageFile
        '
        Me.Btn_Get_ImageFile.Location = New System.Drawing.Point(256, 359)
        Me.Btn_Get_ImageFile.Name = "Btn_Get_ImageFile"
        Me.Btn_Get_ImageFile.Size = New System.Drawing.Size(20, 20)
        Me.Btn_Get_ImageFile.TabIndex = 78
        Me.Btn_Get_ImageFile.Text = "I"
        Me.Btn_Get_ImageFile.UseVisualStyleBackColor = true
        '
        'FrmCustom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 391)
        Me.Controls.Add(Me.Btn_Get_ImageFile)
        Me.Controls.Add(Me.TB_ImageFile)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Btn_GetFont)
        Me.Controls.Add(Me.TB_Font)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TB_Obj_Type)
        Me.Controls.Add(Me.TB_FENRATRA_Type)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TB_User_Description)
        Me.Controls.Add(Me.TB_FENRATRA_Description)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.CB_Visibility)
        Me.Controls.Add(Me.Btn_GetBackcolor)
        Me.Controls.Add(Me.Btn_GetForecolor)
        Me.Controls.Add(Me.TB_Backcolor)
        Me.Controls.Add(Me.TB_Forecolor)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Btn_BringToFront)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TB_Obj_Size_W)
        Me.Controls.Add(Me.TB_Obj_Size_H)
        Me.Controls.Add(Me.TB_Obj_Loc_Y)
        Me.Controls.Add(Me.TB_Obj_Loc_X)
        Me.Controls.Add(Me.Btn_SendToBack)
        Me.Controls.Add(Me.CB_Obj_Name)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Lbl_Obj_Size)
        Me.Controls.Add(Me.Lbl_Obj_Location)
        Me.Controls.Add(Me.Lbl_Obj_Name)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "FrmCustom"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FENRATRA Desktop - Object Customization"
        Me.TopMost = true
        CType(Me.TB_Obj_Loc_X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TB_Obj_Loc_Y,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TB_Obj_Size_H,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TB_Obj_Size_W,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents Lbl_Obj_Name As System.Windows.Forms.Label
    Friend WithEvents Lbl_Obj_Location As System.Windows.Forms.Label
    Friend WithEvents Lbl_Obj_Size As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CB_Obj_Name As System.Windows.Forms.ComboBox
    Friend WithEvents Btn_BringToFront As System.Windows.Forms.Button
    Friend WithEvents Btn_SendToBack As System.Windows.Forms.Button
    Friend WithEvents TB_Obj_Loc_X As System.Windows.Forms.NumericUpDown
    Friend WithEvents TB_Obj_Loc_Y As System.Windows.Forms.NumericUpDown
    Friend WithEvents TB_Obj_Size_H As System.Windows.Forms.NumericUpDown
    Friend WithEvents TB_Obj_Size_W As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TB_Forecolor As System.Windows.Forms.TextBox
    Friend WithEvents TB_Backcolor As System.Windows.Forms.TextBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Btn_GetForecolor As System.Windows.Forms.Button
    Friend WithEvents Btn_GetBackcolor As System.Windows.Forms.Button
    Friend WithEvents CB_Visibility As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TB_FENRATRA_Description As System.Windows.Forms.TextBox
    Friend WithEvents TB_User_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TB_FENRATRA_Type As System.Windows.Forms.TextBox
    Friend WithEvents TB_Obj_Type As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TB_Font As System.Windows.Forms.TextBox
    Friend WithEvents Btn_GetFont As System.Windows.Forms.Button
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TB_ImageFile As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Get_ImageFile As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialogImage As System.Windows.Forms.OpenFileDialog
End Class
