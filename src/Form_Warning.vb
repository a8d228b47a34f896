''' <summary>
''' Lets the user choose foreground and background RGB colours for a preview label, switch the
''' warning settings on or off, pick a warning mode and enter four integer position and size values.
''' Each colour channel pairs a trackbar with a textbox, and the two are kept in step. Moving a
''' trackbar writes its value into the textbox and recolours Label_Test from the three textboxes of
''' that group. Typing into a textbox pushes the number back to the trackbar. The Validating
''' handlers check each box before focus can leave it. OK only hides the form, so every control
''' keeps its value for the next time it is shown.
''' </summary>
Public Class Form_Warning

    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        Me.Hide()
    End Sub

#Region "TrackBar_FG_TextChanged_All"
    Private Sub TrackBar_FG_R_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_FG_R.ValueChanged
        ' Setting the text raises the matching TextChanged handler, which writes the same value
        ' back to this trackbar. The value is unchanged, so ValueChanged does not fire again and
        ' the two handlers do not loop.
        TextBox_FG_R.Text = TrackBar_FG_R.Value.ToString
        ' The colour is read from the text of all three boxes, not from the trackbars. This line
        ' therefore needs the other two boxes to hold integer text between 0 and 255. For example,
        ' a slider at 200 with G "10" and B "0" gives the colour (200, 10, 0).
        Label_Test.ForeColor = Drawing.Color.FromArgb(CInt(TextBox_FG_R.Text), CInt(TextBox_FG_G.Text), CInt(TextBox_FG_B.Text))
    End Sub
    Private Sub TrackBar_FG_G_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_FG_G.ValueChanged
        TextBox_FG_G.Text = TrackBar_FG_G.Value.ToString
        Label_Test.ForeColor = Drawing.Color.FromArgb(CInt(TextBox_FG_R.Text), CInt(TextBox_FG_G.Text), CInt(TextBox_FG_B.Text))
    End Sub
    Private Sub TrackBar_FG_B_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_FG_B.ValueChanged
        TextBox_FG_B.Text = TrackBar_FG_B.Value.ToString
        Label_Test.ForeColor = Drawing.Color.FromArgb(CInt(TextBox_FG_R.Text), CInt(TextBox_FG_G.Text), CInt(TextBox_FG_B.Text))
    End Sub
#End Region
#Region "TrackBar_BG_TextChanged_All"
    Private Sub TrackBar_BG_R_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_BG_R.ValueChanged
        TextBox_BG_R.Text = TrackBar_BG_R.Value.ToString
        ' This mirrors the foreground handlers, but drives BackColor from the three BG textboxes.
        Label_Test.BackColor = Drawing.Color.FromArgb(CInt(TextBox_BG_R.Text), CInt(TextBox_BG_G.Text), CInt(TextBox_BG_B.Text))
    End Sub
    Private Sub TrackBar_BG_G_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_BG_G.ValueChanged
        TextBox_BG_G.Text = TrackBar_BG_G.Value.ToString
        Label_Test.BackColor = Drawing.Color.FromArgb(CInt(TextBox_BG_R.Text), CInt(TextBox_BG_G.Text), CInt(TextBox_BG_B.Text))
    End Sub
    Private Sub TrackBar_BG_B_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_BG_B.ValueChanged
        TextBox_BG_B.Text = TrackBar_BG_B.Value.ToString
        Label_Test.BackColor = Drawing.Color.FromArgb(CInt(TextBox_BG_R.Text), CInt(TextBox_BG_G.Text), CInt(TextBox_BG_B.Text))
    End Sub
#End Region
#Region "TextBox_TextChanged_All"
    Private Sub TextBox_FG_R_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_FG_R.TextChanged
        Try
            ' CInt throws on text that is not a number. The trackbar's Value setter throws when
            ' the number is outside its Minimum to Maximum range. Both errors are swallowed, so
            ' while the user types partial or bad text the trackbar simply keeps its old value.
            TrackBar_FG_R.Value = CInt(TextBox_FG_R.Text)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextBox_FG_G_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_FG_G.TextChanged
        Try
            TrackBar_FG_G.Value = CInt(TextBox_FG_G.Text)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextBox_FG_B_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_FG_B.TextChanged
        Try
            TrackBar_FG_B.Value = CInt(TextBox_FG_B.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox_BG_R_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_BG_R.TextChanged
        Try
            TrackBar_BG_R.Value = CInt(TextBox_BG_R.Text)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextBox_BG_G_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_BG_G.TextChanged
        Try
            TrackBar_BG_G.Value = CInt(TextBox_BG_G.Text)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextBox_BG_B_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_BG_B.TextChanged
        Try
            TrackBar_BG_B.Value = CInt(TextBox_BG_B.Text)
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "TextBox_Validating_All"
    Private Sub TextBox_FG_R_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_FG_R.Validating
        ' All six colour boxes share one routine, so a change to the rules only needs to be made
        ' in checkRGBsettings.
        checkRGBsettings(TextBox_FG_R, e)
    End Sub
    Private Sub TextBox_FG_G_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_FG_G.Validating
        checkRGBsettings(TextBox_FG_G, e)
    End Sub
    Private Sub TextBox_FG_B_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_FG_B.Validating
        checkRGBsettings(TextBox_FG_B, e)
    End Sub

    Private Sub TextBox_BG_R_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_BG_R.Validating
        checkRGBsettings(TextBox_BG_R, e)
    End Sub
    Private Sub TextBox_BG_G_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_BG_G.Validating
        checkRGBsettings(TextBox_BG_G, e)
    End Sub
    Private Sub TextBox_BG_B_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_BG_B.Validating
        checkRGBsettings(TextBox_BG_B, e)
    End Sub

    ''' <summary>
    ''' The checks run in order and stop at the first failure, setting e.Cancel so focus stays in
    ''' the box. An empty box turns the background red, while the other failures turn the text red.
    ''' Only a fully valid value resets both colours. On success the text is normalised, so " 0 07"
    ''' becomes "7".
    ''' </summary>
    Private Sub checkRGBsettings(ByVal control As Windows.Forms.TextBox, ByVal e As System.ComponentModel.CancelEventArgs)
        control.Text = control.Text.Replace(" ", "")
        If control.Text = "" Then
            control.BackColor = Drawing.Color.Red
            e.Cancel = True
            Exit Sub
        End If
        ' Both comma and dot are rejected so that fractional input such as "12.5" never reaches
        ' CInt, which would round it instead of refusing it.
        If Not control.Text.IndexOf(","c) = -1 Or Not control.Text.IndexOf("."c) = -1 Then
            control.ForeColor = Drawing.Color.Red
            e.Cancel = True
            Exit Sub
        End If
        If Not IsNumeric(control.Text) Then
            control.ForeColor = Drawing.Color.Red
            e.Cancel = True
            Exit Sub
        End If
        ' This compares a string with a number, so it depends on implicit conversion. The text is
        ' already known to be numeric at this point. "256" fails here and "255" passes.
        If control.Text > 255 Then
            control.ForeColor = Drawing.Color.Red
            e.Cancel = True
            Exit Sub
        End If
        If control.Text < 0 Then
            control.ForeColor = Drawing.Color.Red
            e.Cancel = True
            Exit Sub
        End If
        Dim value As Integer = CInt(control.Text)
        ' Rewriting the text raises TextChanged, which moves the trackbar to the normalised value.
        control.Text = value.ToString
        control.TextAlign = Windows.Forms.HorizontalAlignment.Right
        control.ForeColor = Drawing.Color.Black
        control.BackColor = Drawing.Color.White

    End Sub
#End Region

    Private Sub CheckBox_WarningActive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_WarningActive.CheckedChanged
        ' Disabling a panel also disables the controls inside it, so one checkbox greys out every
        ' colour and mode input together with the preview label.
        If CheckBox_WarningActive.Checked Then
            Panel_BG.Enabled = True
            Panel_FG.Enabled = True
            Panel_WarningMode.Enabled = True
            Label_Test.Enabled = True
        Else
            Panel_BG.Enabled = False
            Panel_FG.Enabled = False
            Panel_WarningMode.Enabled = False
            Label_Test.Enabled = False
        End If
    End Sub

    Private Sub RadioButton_WarningMode0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_WarningMode0.CheckedChanged
        ' Only RadioButton_WarningMode0 is handled here. Choosing another button in the same group
        ' unchecks it and raises this event. As a result, the time input is enabled exactly when
        ' mode 0 is not selected.
        If RadioButton_WarningMode0.Checked Then
            Label_WarningTime.Enabled = False
            NumericUpDown_WarningTime.Enabled = False
        Else
            Label_WarningTime.Enabled = True
            NumericUpDown_WarningTime.Enabled = True
        End If
    End Sub

#Region "TextBox_SPEC_Validating"
    Private Sub TextBox_SpecX_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_SpecX.Validating
        checkSPECsettings(TextBox_SpecX, e)
    End Sub
    Private Sub TextBox_SpecY_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_SpecY.Validating
        checkSPECsettings(TextBox_SpecY, e)
    End Sub
    Private Sub TextBox_SpecHeight_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_SpecHeight.Validating
        checkSPECsettings(TextBox_SpecHeight, e)
    End Sub
    Private Sub TextBox_SpecWidth_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_SpecWidth.Validating
        checkSPECsettings(TextBox_SpecWidth, e)
    End Sub

    ''' <summary>
    ''' The checks match checkRGBsettings except that there is no 0 to 255 range test. Negative
    ''' numbers such as "-20" are accepted. The only upper limit is what CInt can hold.
    ''' </summary>
    Private Sub checkSPECsettings(ByVal control As Windows.Forms.TextBox, ByVal e As System.ComponentModel.CancelEventArgs)
        control.Text = control.Text.Replace(" ", "")
        If control.Text = "" Then
            control.BackColor = Drawing.Color.Red
            e.Cancel = True
            Exit Sub
        End If
        If Not control.Text.IndexOf(","c) = -1 Or Not control.Text.IndexOf("."c) = -1 Then
            control.ForeColor = Drawing.Color.Red
            e.Cancel = True
            Exit Sub
        End If
        If Not IsNumeric(control.Text) Then
            control.ForeColor = Drawing.Color.Red
            e.Cancel = True
            Exit Sub
        End If
        ' Text can pass IsNumeric and still be too large for an Integer, for example
        ' "99999999999". In that case CInt throws, and the catch marks the box red and keeps focus
        ' there.
        Try
            Dim value As Integer = CInt(control.Text)
            control.Text = value.ToString
            control.TextAlign = Windows.Forms.HorizontalAlignment.Right
        Catch ex As Exception
            control.ForeColor = Drawing.Color.Red
            e.Cancel = True
            Exit Sub
        End Try
        control.ForeColor = Drawing.Color.Black
        control.BackColor = Drawing.Color.White
    End Sub
#End Region

End Class
