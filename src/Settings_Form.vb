''' <summary>
''' Lets the user view and change settings that Form1 keeps in column 1 of
''' Form1.Settings_DataGridView: row 0 IPA assistant, 1 default folder, 2 export folder, 3 auto
''' update, 4 error checking, 5 show codes, 6 target column, 7 comments column, 8 row numbers, 9
''' font size and 10 IPA typing assistant. On load the controls are filled from Form1's Setting_
''' values and grid row 9. Each check box and the font size list write their row as soon as they
''' change, while the two folder paths reach rows 1 and 2 only through OK or Apply. OK and Apply
''' call Form1.SaveSettings to write the file, and Cancel just closes the form.
''' </summary>
Public Class Settings_Form

    ''' <summary>
    ''' Stays False while the load handler fills the controls, so unchecking the typing assistant
    ''' box there shows no warning, and is set True at the end of loading.
    ''' </summary>
    Dim formloaded As Boolean = False

    'OK button 
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        'Save the new default folder path text.
        Form1.Settings_DataGridView.Rows(1).Cells(1).Value = TextBox1.Text
        ' The folder text boxes have no change handlers, so OK and Apply are the only places where
        ' the paths reach rows 1 and 2.
        Form1.Settings_DataGridView.Rows(2).Cells(1).Value = TextBox2.Text

        'Saves the User settings file
        Form1.SaveSettings()

        'Close the form
        Me.Close()
    End Sub

    'Cancel Button
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        'Exit without saving
        Me.Close()
    End Sub

    'Apply Button
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        'Save the new default folder path text.
        Form1.Settings_DataGridView.Rows(1).Cells(1).Value = TextBox1.Text
        ' Does the same writes and save as OK, but leaves the form open for further edits.
        Form1.Settings_DataGridView.Rows(2).Cells(1).Value = TextBox2.Text

        'Saves the User settings file
        Form1.SaveSettings()
    End Sub

    'Form Load
    Private Sub Settings_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Get the values for default folder to textbox.
        'Get the values for export folder to textbox.
        'Get settings values
        TextBox1.Text = Form1.Setting_DefaultFolder
        TextBox2.Text = Form1.Setting_ExportFolder
        ' Assigning Checked raises CheckedChanged only when the value differs, and the matching
        ' handler below then writes that value into its grid row as "True" or "False".
        If Form1.Setting_AutoUpdate Then
            Me.AutoUpdate_CheckBox.Checked = True
        ElseIf Form1.Setting_AutoUpdate = False Then
            Me.AutoUpdate_CheckBox.Checked = False
        End If
        If Form1.Setting_ErrorChecking Then
            Me.ErrorChecking_CheckBox.Checked = True
        ElseIf Form1.Setting_ErrorChecking = False Then
            Me.ErrorChecking_CheckBox.Checked = False
        End If
        If Form1.Setting_ShowCodes Then
            Me.ShowCodes_CheckBox.Checked = True
        ElseIf Form1.Setting_ShowCodes = False Then
            Me.ShowCodes_CheckBox.Checked = False
        End If
        If Form1.Setting_ShowIPAAssistant Then
            Me.IPAAssistant_CheckBox.Checked = True
        ElseIf Form1.Setting_ShowIPAAssistant = False Then
            Me.IPAAssistant_CheckBox.Checked = False
        End If
        'User input page settings
        If Form1.Setting_DisplayTargetCol Then
            Me.DisplayTarget_CheckBox.Checked = True
        ElseIf Form1.Setting_DisplayTargetCol = False Then
            Me.DisplayTarget_CheckBox.Checked = False
        End If
        If Form1.Setting_DisplayCommentsCol Then
            Me.DisplayComments_CheckBox.Checked = True
        ElseIf Form1.Setting_DisplayCommentsCol = False Then
            Me.DisplayComments_CheckBox.Checked = False
        End If
        If Form1.Setting_DisplayRowNumbers Then
            Me.DisplayRowNumbers_CheckBox.Checked = True
        ElseIf Form1.Setting_DisplayRowNumbers = False Then
            Me.DisplayRowNumbers_CheckBox.Checked = False
        End If
        If Form1.Setting_EnableIPATypingAssistant Then
            Me.EnableIPATypingAssistantCheckBox.Checked = True
        ElseIf Form1.Setting_EnableIPATypingAssistant = False Then
            Me.EnableIPATypingAssistantCheckBox.Checked = False
        End If
        ' The font size is read straight from grid row 9 rather than from a Setting_ value, and
        ' the font size handler below writes it back to the same row.
        Me.FontSize_ComboBox.Text = Form1.Settings_DataGridView.Rows(9).Cells(1).Value

        'Form has now finished loading.
        Me.formloaded = True

    End Sub

    'Restore default settings button
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Each assignment that changes a box fires its CheckedChanged handler, so grid rows 0, 3
        ' to 8 and 10 become "True" at once, before OK or Apply is pressed.
        Me.ErrorChecking_CheckBox.Checked = True
        Me.AutoUpdate_CheckBox.Checked = True
        Me.ShowCodes_CheckBox.Checked = True
        Me.IPAAssistant_CheckBox.Checked = True
        Me.DisplayComments_CheckBox.Checked = True
        Me.DisplayTarget_CheckBox.Checked = True
        Me.DisplayRowNumbers_CheckBox.Checked = True
        Me.EnableIPATypingAssistantCheckBox.Checked = True
        Me.FontSize_ComboBox.Text = "12"
        ' Both paths are built by appending a fixed folder name to Form1.ApplicationPath, and,
        ' like typed paths, they reach rows 1 and 2 only on OK or Apply.
        Me.TextBox1.Text = Form1.ApplicationPath + "\Analyses"
        Me.TextBox2.Text = Form1.ApplicationPath + "\Export"

    End Sub

    ''' <summary>
    ''' Browses for the default folder; if the dialog is cancelled, TextBox1 keeps its text. Both
    ''' browse buttons share FolderBrowserDialog1, so its SelectedPath carries over between them.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Show the dialog and get result.
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Browses for the export folder in the same way, filling TextBox2 only when the dialog returns
    ''' OK.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Show the dialog and get result.
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox2.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontSize_ComboBox.SelectedIndexChanged
        ' Copies the combo box text into row 9 as soon as the selection changes; the settings file
        ' itself is written only by OK or Apply.
        Form1.Settings_DataGridView.Rows(9).Cells(1).Value = Me.FontSize_ComboBox.Text
    End Sub

    Private Sub IPAAssistant_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPAAssistant_CheckBox.CheckedChanged

        ' The grid holds booleans as the strings "True" and "False", and every check box handler
        ' here uses that form; this one writes row 0.
        If Me.IPAAssistant_CheckBox.Checked Then
            Form1.Settings_DataGridView.Rows(0).Cells(1).Value = "True"
        ElseIf Me.IPAAssistant_CheckBox.Checked = False Then
            Form1.Settings_DataGridView.Rows(0).Cells(1).Value = "False"
        End If

    End Sub

    Private Sub AutoUpdate_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoUpdate_CheckBox.CheckedChanged
        ' Writes row 3 whenever the auto update box changes, including changes made by loading or
        ' restoring defaults.
        If Me.AutoUpdate_CheckBox.Checked Then
            Form1.Settings_DataGridView.Rows(3).Cells(1).Value = "True"
        ElseIf Me.AutoUpdate_CheckBox.Checked = False Then
            Form1.Settings_DataGridView.Rows(3).Cells(1).Value = "False"
        End If

    End Sub

    Private Sub ErrorChecking_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErrorChecking_CheckBox.CheckedChanged
        ' Writes row 4 for the error checking box.
        If Me.ErrorChecking_CheckBox.Checked Then
            Form1.Settings_DataGridView.Rows(4).Cells(1).Value = "True"
        ElseIf Me.ErrorChecking_CheckBox.Checked = False Then
            Form1.Settings_DataGridView.Rows(4).Cells(1).Value = "False"
        End If

    End Sub

    Private Sub ShowCodes_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowCodes_CheckBox.CheckedChanged
        ' Writes row 5 for the show codes box.
        If Me.ShowCodes_CheckBox.Checked Then
            Form1.Settings_DataGridView.Rows(5).Cells(1).Value = "True"
        ElseIf Me.ShowCodes_CheckBox.Checked = False Then
            Form1.Settings_DataGridView.Rows(5).Cells(1).Value = "False"
        End If

    End Sub

    Private Sub DisplayTarget_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayTarget_CheckBox.CheckedChanged
        ' Writes row 6 for the target column box.
        If Me.DisplayTarget_CheckBox.Checked Then
            Form1.Settings_DataGridView.Rows(6).Cells(1).Value = "True"
        ElseIf Me.DisplayTarget_CheckBox.Checked = False Then
            Form1.Settings_DataGridView.Rows(6).Cells(1).Value = "False"
        End If

    End Sub

    Private Sub DisplayComments_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayComments_CheckBox.CheckedChanged
        ' Writes row 7 for the comments column box.
        If Me.DisplayComments_CheckBox.Checked Then
            Form1.Settings_DataGridView.Rows(7).Cells(1).Value = "True"
        ElseIf Me.DisplayComments_CheckBox.Checked = False Then
            Form1.Settings_DataGridView.Rows(7).Cells(1).Value = "False"
        End If

    End Sub

    Private Sub DisplayRowNumbers_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayRowNumbers_CheckBox.CheckedChanged
        ' Writes row 8 for the row numbers box.
        If Me.DisplayRowNumbers_CheckBox.Checked Then
            Form1.Settings_DataGridView.Rows(8).Cells(1).Value = "True"
        ElseIf Me.DisplayRowNumbers_CheckBox.Checked = False Then
            Form1.Settings_DataGridView.Rows(8).Cells(1).Value = "False"
        End If

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableIPATypingAssistantCheckBox.CheckedChanged

        ' Writes row 10, and only the unchecked branch can show a warning.
        If Me.EnableIPATypingAssistantCheckBox.Checked Then
            Form1.Settings_DataGridView.Rows(10).Cells(1).Value = "True"
        ElseIf Me.EnableIPATypingAssistantCheckBox.Checked = False Then
            ' During loading the flag is still False, so a saved False setting is restored without
            ' a message. After loading, every uncheck shows the warning, whether the user or code
            ' makes it.
            If Me.formloaded Then
                MsgBox("Disabling the IPA Typing Assistant will require you to use an alternative method" + vbCrLf + _
                       "to enter IPA characters, aside from the Shift + key combinations." + vbCrLf + vbCrLf + _
                       "Only disable this option if you have another method of entering in IPA characters that you prefer.", MsgBoxStyle.Exclamation)
            End If
            ' The row is set to "False" whether or not the warning was shown, because the message
            ' box only informs and cannot cancel the change.
            Form1.Settings_DataGridView.Rows(10).Cells(1).Value = "False"
        End If

    End Sub
End Class
