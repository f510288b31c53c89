''' <summary>
''' Edits the position, size, caption, colours, font, visibility, stacking order and background
''' image of a control on the GarvoNex form, chosen by name in CB_Obj_Name. Each handler looks the
''' control up again through GarvoNex.FindControlByName using the current name text, so an edit goes
''' to whichever control that text names at that moment. The shared state lives on GarvoNex:
''' SelectedControl marks the control whose settings Save_Custom_Data stores. The field handlers
''' return early while Disable_FrmCustom_Events is True or CB_EnableObjectCustomization is
''' unchecked, so edits made then never reach a control.
''' </summary>
Public Class FrmCustom

    Private Sub CB_Obj_Name_TextChanged(sender As Object, e As EventArgs) Handles CB_Obj_Name.TextChanged
        If GarvoNex.Disable_FrmCustom_Events = True Then Exit Sub
        If GarvoNex.CB_EnableObjectCustomization.Checked = False Then Exit Sub

        SelectNewControl()
    End Sub

    Public Sub SelectNewControl()
        ' The save runs while SelectedControl still points at the previously chosen control; once
        ' it is reassigned below, that control's settings could no longer be stored. If the new
        ' name matches no control, the save still happens and the selection stays unchanged.
        Call GarvoNex.Save_Custom_Data(GarvoNex.SelectedControl)

        Dim ctl As Control = GarvoNex.FindControlByName(CB_Obj_Name.Text)
        If ctl IsNot Nothing Then
            GarvoNex.SelectedControl = ctl
            GarvoNex.Load_Custom_Data(ctl)
            ' IIf yields the same "True"/"False" strings that CB_Visibility_SelectedIndexChanged
            ' compares against.
            CB_Visibility.Text = IIf(ctl.Visible = True, "True", "False")
        End If
    End Sub


    Private Sub TB_User_Description_TextChanged(sender As Object, e As EventArgs) Handles TB_User_Description.TextChanged
        If GarvoNex.Disable_FrmCustom_Events = True Then Exit Sub
        If GarvoNex.CB_EnableObjectCustomization.Checked = False Then Exit Sub

        Dim ctl As Control = GarvoNex.FindControlByName(CB_Obj_Name.Text)
        If ctl IsNot Nothing Then
            ' The caption is set from the box first and overwritten on the next line only when the
            ' box is blank or whitespace.
            ctl.Text = TB_User_Description.Text
            ' A blank or whitespace-only user description falls back to the FENRATRA description
            ' as the caption.
            If Trim$(TB_User_Description.Text) = "" Then ctl.Text = TB_FENRATRA_Description.Text
        End If
    End Sub

    Private Sub TB_Obj_Loc_X_ValueChanged(sender As Object, e As EventArgs) Handles TB_Obj_Loc_X.ValueChanged
        If GarvoNex.Disable_FrmCustom_Events = True Then Exit Sub
        If GarvoNex.CB_EnableObjectCustomization.Checked = False Then Exit Sub

        Dim ctl As Control = GarvoNex.FindControlByName(CB_Obj_Name.Text)
        ' The box value is written straight to the property, so any range limit comes only from
        ' the box itself.
        If ctl IsNot Nothing Then ctl.Top = TB_Obj_Loc_X.Value
    End Sub
    Private Sub TB_Obj_Loc_Y_ValueChanged(sender As Object, e As EventArgs) Handles TB_Obj_Loc_Y.ValueChanged
        If GarvoNex.Disable_FrmCustom_Events = True Then Exit Sub
        If GarvoNex.CB_EnableObjectCustomization.Checked = False Then Exit Sub

        Dim ctl As Control = GarvoNex.FindControlByName(CB_Obj_Name.Text)
        If ctl IsNot Nothing Then ctl.Left = TB_Obj_Loc_Y.Value
    End Sub

    Private Sub TB_Obj_Size_H_ValueChanged(sender As Object, e As EventArgs) Handles TB_Obj_Size_H.ValueChanged
        If GarvoNex.Disable_FrmCustom_Events = True Then Exit Sub
        If GarvoNex.CB_EnableObjectCustomization.Checked = False Then Exit Sub

        Dim ctl As Control = GarvoNex.FindControlByName(CB_Obj_Name.Text)
        If ctl IsNot Nothing Then ctl.Height = TB_Obj_Size_H.Value
    End Sub

    Private Sub TB_Obj_Size_W_ValueChanged(sender As Object, e As EventArgs) Handles TB_Obj_Size_W.ValueChanged
        If GarvoNex.Disable_FrmCustom_Events = True Then Exit Sub
        If GarvoNex.CB_EnableObjectCustomization.Checked = False Then Exit Sub

        Dim ctl As Control = GarvoNex.FindControlByName(CB_Obj_Name.Text)
        If ctl IsNot Nothing Then ctl.Width = TB_Obj_Size_W.Value
    End Sub

    ''' <summary>
    ''' The button handlers skip the event-flag checks, so they act whenever the name resolves to a
    ''' control, even with customization turned off.
    ''' </summary>
    Private Sub Btn_BringToFront_Click(sender As Object, e As EventArgs) Handles Btn_BringToFront.Click
        Dim ctl As Control = GarvoNex.FindControlByName(CB_Obj_Name.Text)
        If ctl IsNot Nothing Then ctl.BringToFront()
    End Sub

    Private Sub Btn_SendToBack_Click(sender As Object, e As EventArgs) Handles Btn_SendToBack.Click
        Dim ctl As Control = GarvoNex.FindControlByName(CB_Obj_Name.Text)
        If ctl IsNot Nothing Then ctl.SendToBack()
    End Sub

    Private Sub Btn_GetForecolor_Click(sender As Object, e As EventArgs) Handles Btn_GetForecolor.Click
        Dim ctl As Control = GarvoNex.FindControlByName(CB_Obj_Name.Text)

        If ctl IsNot Nothing Then
            ' The dialog starts on the control's current colour. ShowDialog's result is ignored; a
            ' cancelled dialog keeps this colour, so the assignment below changes nothing.
            ColorDialog1.Color = ctl.ForeColor
            ' The sixteen custom colours are reassigned on every open, so colours the user adds in
            ' the dialog are replaced next time. The back-colour dialog uses the same list.
            ColorDialog1.CustomColors = {6916092, 15195440, 16107657, 1836924, 3758726, 12566463, _
                                         7526079, 7405793, 6945974, 241502, 2296476, 5130294, _
                                         3102017, 7324121, 14993507, 11730944}
            ColorDialog1.ShowDialog()
            ' Color.ToString gives text such as "Color [Red]" for a named colour.
            TB_Forecolor.Text = ColorDialog1.Color.ToString
            ctl.ForeColor = ColorDialog1.Color
        End If

    End Sub

    Private Sub Btn_GetBackcolor_Click(sender As Object, e As EventArgs) Handles Btn_GetBackcolor.Click
        Dim ctl As Control = GarvoNex.FindControlByName(CB_Obj_Name.Text)

        If ctl IsNot Nothing Then
            ColorDialog1.Color = ctl.BackColor
            ColorDialog1.CustomColors = {6916092, 15195440, 16107657, 1836924, 3758726, 12566463, _
                                         7526079, 7405793, 6945974, 241502, 2296476, 5130294, _
                                         3102017, 7324121, 14993507, 11730944}
            ColorDialog1.ShowDialog()
            TB_Backcolor.Text = ColorDialog1.Color.ToString
            ctl.BackColor = ColorDialog1.Color
        End If

    End Sub

    Private Sub Btn_GetFont_Click(sender As Object, e As EventArgs) Handles Btn_GetFont.Click
        Dim ctl As Control = GarvoNex.FindControlByName(CB_Obj_Name.Text)

        If ctl IsNot Nothing Then
            ' As with the colour dialogs, a cancelled font dialog keeps the control's current
            ' font, so the assignment below leaves it as it was.
            FontDialog1.Font = ctl.Font
            FontDialog1.ShowDialog()
            TB_Font.Text = FontDialog1.Font.ToString
            ctl.Font = FontDialog1.Font
        End If
    End Sub


    Private Sub CB_Visibility_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Visibility.SelectedIndexChanged
        If GarvoNex.Disable_FrmCustom_Events = True Then Exit Sub
        If GarvoNex.CB_EnableObjectCustomization.Checked = False Then Exit Sub

        ' The check matches on the name text alone, so only the control named "GarvoNex" is
        ' protected from hiding; the box is put back to "True".
        If CB_Obj_Name.Text = "GarvoNex" And CB_Visibility.Text = "False" Then
            MsgBox("You can't change the visibility of the main FENRATRA Desktop form!")
            CB_Visibility.Text = "True"
        Else
            Dim ctl As Control = GarvoNex.FindControlByName(CB_Obj_Name.Text)
            ' Any text other than "False" makes the control visible.
            If ctl IsNot Nothing Then ctl.Visible = IIf(CB_Visibility.Text = "False", False, True)
        End If

    End Sub

    Private Sub TB_ImageFile_Leave(sender As Object, e As EventArgs) Handles TB_ImageFile.Leave
        If GarvoNex.Disable_FrmCustom_Events = True Then Exit Sub
        If GarvoNex.CB_EnableObjectCustomization.Checked = False Then Exit Sub

        Dim ctl As Control = GarvoNex.FindControlByName(CB_Obj_Name.Text)
        If ctl IsNot Nothing Then
            Try
                ' An empty box removes the image. The old image is disposed so that the file it
                ' was loaded from is released.
                If TB_ImageFile.Text = "" Then
                    If ctl.BackgroundImage IsNot Nothing Then ctl.BackgroundImage.Dispose()
                    ctl.BackgroundImage = Nothing
                Else
                    ' A bare name is found beside the executable.
                    LoadBackgroundImage(ctl, System.IO.Path.Combine(My.Application.Info.DirectoryPath, TB_ImageFile.Text))
                End If
            Catch ex As Exception
                ' Any exception from the lookup or the load ends up here. LoadBackgroundImage
                ' replaces the image only after a successful load, so the control keeps its
                ' previous image.
                MsgBox("Unable to load specified image: " & TB_ImageFile.Text)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Image.FromFile keeps the file open until the image is disposed, so the old image is disposed
    ''' once the new one has loaded. If loading throws, the control keeps its previous image.
    ''' </summary>
    Private Sub LoadBackgroundImage(ctl As Control, file As String)
        Dim img As Image = Image.FromFile(file)
        If ctl.BackgroundImage IsNot Nothing Then ctl.BackgroundImage.Dispose()
        ctl.BackgroundImage = img
    End Sub

    Private Sub FrmCustom_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close started by the user is cancelled and turned into a hide, so the form keeps
        ' its state for the next time it is shown. Other close reasons let it close normally.
        If e.CloseReason = CloseReason.UserClosing Then
            ' The settings are saved before the form hides. Unchecking the box afterwards makes
            ' the field handlers ignore any further changes.
            GarvoNex.Save_Custom_Data(GarvoNex.SelectedControl)
            e.Cancel = True
            GarvoNex.CB_EnableObjectCustomization.Checked = False
            Me.Hide()
        End If
    End Sub

    Private Sub Btn_Get_ImageFile_Click(sender As Object, e As EventArgs) Handles Btn_Get_ImageFile.Click
        Dim ctl As Control = GarvoNex.FindControlByName(CB_Obj_Name.Text)
        If ctl IsNot Nothing Then

            ' The dialog opens beside the executable and is preset with the box text, so a bare
            ' name picks the same file the Leave handler would load.
            OpenFileDialogImage.InitialDirectory = My.Application.Info.DirectoryPath
            OpenFileDialogImage.CheckFileExists = True
            OpenFileDialogImage.CheckPathExists = True
            OpenFileDialogImage.Filter = "JPG Images (*.jpg)|*.jpg|PNG Images (*.png)|*.png"
            OpenFileDialogImage.FileName = TB_ImageFile.Text
            OpenFileDialogImage.ShowDialog()

            ' A cancelled dialog keeps the FileName preset from TB_ImageFile, so a non-empty box
            ' still passes this check.
            If System.IO.Path.GetFileName(OpenFileDialogImage.FileName) <> "" Then

                ' A file beside the executable is shown by its name alone, any other by its full path.
                TB_ImageFile.Text = If(System.IO.Path.GetDirectoryName(OpenFileDialogImage.FileName) = My.Application.Info.DirectoryPath,
                                       System.IO.Path.GetFileName(OpenFileDialogImage.FileName), OpenFileDialogImage.FileName)

                ' The dialog returns a rooted path, and Path.Combine returns a rooted second
                ' argument as it stands, so filepath is the chosen file's full path.
                Dim filepath As String = System.IO.Path.Combine(My.Application.Info.DirectoryPath, OpenFileDialogImage.FileName)

                ' A file that no longer exists is skipped without a message; only a failed load is
                ' reported.
                If System.IO.File.Exists(filepath) = True Then
                    Try
                        LoadBackgroundImage(ctl, filepath)
                    Catch ex As Exception
                        MsgBox("Unable to load specified image: " & filepath)
                    End Try
                End If

            End If
        End If
    End Sub
End Class
