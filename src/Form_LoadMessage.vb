' Edits load-message settings: foreground and background RGB colours, an on/off switch, a display
' mode with a message text or file path, and four spec dimensions. Each colour channel is a
' trackbar paired with a textbox, and the two keep each other in step while Label_Test previews
' the resulting colours. Validating handlers clean up the textboxes and set e.Cancel on bad input,
' so focus cannot leave a bad entry. OK only hides the form, so whatever the user set stays on
' this form instance.
Imports System.ComponentModel

Public Class Form_LoadMessage

    Private Sub Button_OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        ' Hide does not dispose the form, so the values entered remain readable from its controls
        ' after the dialog disappears.
        Me.Hide()
    End Sub

    Private Sub TrackBar_FG_R_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_FG_R.ValueChanged
        ' Setting Text raises the textbox's TextChanged, which writes the same number back to the
        ' trackbar. A TrackBar raises ValueChanged only when the value actually differs, so the
        ' round trip stops there.
        TextBox_FG_R.Text = TrackBar_FG_R.Value.ToString
        ' The colour is built from the three textboxes rather than the trackbars, so CInt needs
        ' each of them to hold a number at this moment.
        Label_Test.ForeColor = Color.FromArgb(CInt(TextBox_FG_R.Text), CInt(TextBox_FG_G.Text), CInt(TextBox_FG_B.Text))
    End Sub

    Private Sub TrackBar_FG_G_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_FG_G.ValueChanged
        TextBox_FG_G.Text = TrackBar_FG_G.Value.ToString
        Label_Test.ForeColor = Color.FromArgb(CInt(TextBox_FG_R.Text), CInt(TextBox_FG_G.Text), CInt(TextBox_FG_B.Text))
    End Sub

    Private Sub TrackBar_FG_B_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_FG_B.ValueChanged
        TextBox_FG_B.Text = TrackBar_FG_B.Value.ToString
        Label_Test.ForeColor = Color.FromArgb(CInt(TextBox_FG_R.Text), CInt(TextBox_FG_G.Text), CInt(TextBox_FG_B.Text))
    End Sub

    Private Sub TrackBar_BG_R_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_BG_R.ValueChanged
        TextBox_BG_R.Text = TrackBar_BG_R.Value.ToString
        ' Same sequence as the foreground channels, but it drives the preview label's BackColor.
        Label_Test.BackColor = Color.FromArgb(CInt(TextBox_BG_R.Text), CInt(TextBox_BG_G.Text), CInt(TextBox_BG_B.Text))
    End Sub

    Private Sub TrackBar_BG_G_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_BG_G.ValueChanged
        TextBox_BG_G.Text = TrackBar_BG_G.Value.ToString
        Label_Test.BackColor = Color.FromArgb(CInt(TextBox_BG_R.Text), CInt(TextBox_BG_G.Text), CInt(TextBox_BG_B.Text))
    End Sub

    Private Sub TrackBar_BG_B_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_BG_B.ValueChanged
        TextBox_BG_B.Text = TrackBar_BG_B.Value.ToString
        Label_Test.BackColor = Color.FromArgb(CInt(TextBox_BG_R.Text), CInt(TextBox_BG_G.Text), CInt(TextBox_BG_B.Text))
    End Sub

    Private Sub TextBox_FG_R_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_FG_R.TextChanged
        Try
            ' If the text is empty, is not a number or lies outside the trackbar's
            ' Minimum..Maximum, the exception is swallowed and the trackbar keeps its old
            ' position. For example, typing "300" leaves the slider where it was, and the
            ' Validating check reports the entry later.
            TrackBar_FG_R.Value = CInt(TextBox_FG_R.Text)
        Catch myException As Exception
        End Try
    End Sub

    Private Sub TextBox_FG_G_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_FG_G.TextChanged
        Try
            TrackBar_FG_G.Value = CInt(TextBox_FG_G.Text)
        Catch myException As Exception
        End Try
    End Sub

    Private Sub TextBox_FG_B_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_FG_B.TextChanged
        Try
            TrackBar_FG_B.Value = CInt(TextBox_FG_B.Text)
        Catch myException As Exception
        End Try
    End Sub

    Private Sub TextBox_BG_R_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_BG_R.TextChanged
        Try
            TrackBar_BG_R.Value = CInt(TextBox_BG_R.Text)
        Catch myException As Exception
        End Try
    End Sub

    Private Sub TextBox_BG_G_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_BG_G.TextChanged
        Try
            TrackBar_BG_G.Value = CInt(TextBox_BG_G.Text)
        Catch myException As Exception
        End Try
    End Sub

    Private Sub TextBox_BG_B_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_BG_B.TextChanged
        Try
            TrackBar_BG_B.Value = CInt(TextBox_BG_B.Text)
        Catch myException As Exception
        End Try
    End Sub

    Private Sub TextBox_FG_R_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles TextBox_FG_R.Validating
        ' Validating runs when focus tries to leave the box, and all six colour boxes share one
        ' check.
        checkRGBsettings(TextBox_FG_R, e)
    End Sub

    Private Sub TextBox_FG_G_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles TextBox_FG_G.Validating
        checkRGBsettings(TextBox_FG_G, e)
    End Sub

    Private Sub TextBox_FG_B_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles TextBox_FG_B.Validating
        checkRGBsettings(TextBox_FG_B, e)
    End Sub

    Private Sub TextBox_BG_R_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles TextBox_BG_R.Validating
        checkRGBsettings(TextBox_BG_R, e)
    End Sub

    Private Sub TextBox_BG_G_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles TextBox_BG_G.Validating
        checkRGBsettings(TextBox_BG_G, e)
    End Sub

    Private Sub TextBox_BG_B_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles TextBox_BG_B.Validating
        checkRGBsettings(TextBox_BG_B, e)
    End Sub


    ''' <summary>
    ''' Spaces are removed first. Each rejection then colours the box red and sets e.Cancel so focus
    ''' stays put, and the first failing rule exits. A passing value is rewritten in canonical form,
    ''' e.g. " 0 4 2" becomes "042" and then "42".
    ''' </summary>
    Private Sub checkRGBsettings(ByVal control As TextBox, ByVal e As CancelEventArgs)
        control.Text = control.Text.Replace(" ", "")

        ' Only the empty case marks the background red; the other failures mark the foreground
        ' red, and success resets both colours.
        If control.Text = "" Then
            control.BackColor = Color.Red
            e.Cancel = True
            Exit Sub

        End If

        ' Commas and dots are refused before IsNumeric runs, because IsNumeric accepts strings
        ' such as "1.5" or "1,000" that are not whole channel values.
        If (control.Text.IndexOf(","c) <> -1) Or (control.Text.IndexOf("."c) <> -1) Then
            control.ForeColor = Color.Red
            e.Cancel = True
            Exit Sub
        End If

        If Not (IsNumeric(control.Text)) Then
            control.ForeColor = Color.Red
            e.Cancel = True
            Exit Sub
        End If

        ' The string is compared with an Integer, so VB converts it to a number first; IsNumeric
        ' has already passed, so the conversion succeeds. "256" is rejected here.
        If control.Text > 255 Then
            control.ForeColor = Color.Red
            e.Cancel = True
            Exit Sub
        End If

        ' A negative entry such as "-5" passes IsNumeric and is caught by this check.
        If control.Text < 0 Then
            control.ForeColor = Color.Red
            e.Cancel = True
            Exit Sub
        End If

        'if everything went fine:
        Dim retVal As Integer = CInt(control.Text)
        ' The round trip through Integer drops leading zeros and a plus sign, e.g. "+007" becomes
        ' "7".
        control.Text = retVal.ToString
        control.TextAlign = HorizontalAlignment.Right
        control.ForeColor = Color.Black
        control.BackColor = Color.White
    End Sub

    Private Sub CheckBox_LoadMessageActive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_LoadMessageActive.CheckedChanged
        ' Disabling a panel also disables every control inside it, so one flag switches all colour
        ' and mode inputs on or off together.
        If CheckBox_LoadMessageActive.Checked Then
            Panel_BG.Enabled = True
            Panel_FG.Enabled = True
            Panel_DisplayMode.Enabled = True
            Label_Test.Enabled = True
        Else
            Panel_BG.Enabled = False
            Panel_FG.Enabled = False
            Panel_DisplayMode.Enabled = False
            Label_Test.Enabled = False
        End If
    End Sub

    Private Sub RadioButton_DisplayMode0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_DisplayMode0.CheckedChanged
        ' CheckedChanged also fires for the radio button being unchecked; the If makes only the
        ' newly checked mode apply its layout. Mode 0 disables the spec panel.
        If RadioButton_DisplayMode0.Checked Then
            Panel_Spec.Enabled = False
            Label_MsgFile.Visible = False
            Label_MsgText.Visible = True
            ' Every mode switch overwrites TextBox_TextOrFile with that mode's default, discarding
            ' what was typed before.
            TextBox_TextOrFile.Text = "Loading . . ."
            TextBox_TextOrFile.Width = 264
            TextBox_TextOrFile.TextAlign = HorizontalAlignment.Left
            Button_Browse.Visible = False
        End If
    End Sub

    Private Sub RadioButton_DisplayMode1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_DisplayMode1.CheckedChanged
        If RadioButton_DisplayMode1.Checked Then
            ' Mode 1 has the same text layout as mode 0 but enables the spec panel.
            Panel_Spec.Enabled = True
            Label_MsgFile.Visible = False
            Label_MsgText.Visible = True
            TextBox_TextOrFile.Text = "Loading . . ."
            TextBox_TextOrFile.Width = 264
            TextBox_TextOrFile.TextAlign = HorizontalAlignment.Left
            Button_Browse.Visible = False
        End If
    End Sub

    Private Sub RadioButton_DisplayMode2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_DisplayMode2.CheckedChanged
        If RadioButton_DisplayMode2.Checked Then
            Panel_Spec.Enabled = True
            Label_MsgFile.Visible = True
            Label_MsgText.Visible = False
            ' Mode 2 turns the box into a file-path field with a starting folder and shows the
            ' browse button.
            TextBox_TextOrFile.Text = "\StorageCard"
            ' The box narrows by the button's width plus a 2-pixel gap so both fit in the 264
            ' pixels the text modes use; a 72-pixel button leaves 190.
            TextBox_TextOrFile.Width = 264 - Button_Browse.Width - 2
            TextBox_TextOrFile.TextAlign = HorizontalAlignment.Right
            Button_Browse.Visible = True
        End If
    End Sub

    Private Sub Button_Browse_Click(sender As System.Object, e As System.EventArgs) Handles Button_Browse.Click
        With OpenFileDialog_GIF
            ' Only OK replaces the path; cancelling the dialog leaves the previous text untouched.
            If (.ShowDialog = Windows.Forms.DialogResult.OK) Then
                TextBox_TextOrFile.Text = .FileName

            End If
        End With
    End Sub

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
    ''' Uses the same cleanup and rejection rules as the colour check, but with no 0..255 range, so
    ''' negative numbers and any value that fits in an Integer are accepted.
    ''' </summary>
    Private Sub checkSPECsettings(ByVal control As TextBox, ByVal e As CancelEventArgs)
        control.Text = control.Text.Replace(" ", "")

        If control.Text = "" Then
            control.BackColor = Color.Red
            e.Cancel = True
            Exit Sub

        End If

        If (control.Text.IndexOf(","c) <> -1) Or (control.Text.IndexOf("."c) <> -1) Then
            control.ForeColor = Color.Red
            e.Cancel = True
            Exit Sub
        End If

        If Not (IsNumeric(control.Text)) Then
            control.ForeColor = Color.Red
            e.Cancel = True
            Exit Sub
        End If

        ' A numeric string too large for Integer, such as "3000000000", passes IsNumeric but makes
        ' CInt throw. The catch treats it like any other bad entry.
        Try
            Dim retVal As Integer = CInt(control.Text)
            control.Text = retVal.ToString
            control.TextAlign = HorizontalAlignment.Right
        Catch myException As Exception
            control.ForeColor = Color.Red
            e.Cancel = True
            Exit Sub
        End Try

        'if everything went fine:

        control.ForeColor = Color.Black
        ' Success clears any red left by an earlier failed attempt.
        control.BackColor = Color.White
    End Sub
End Class
