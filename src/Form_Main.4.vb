' Handles events on the main settings form: buttons that close it, open helper forms or launch
' external programs, checkboxes and radio buttons that enable or disable dependent controls, and
' validation of the address octet boxes for two network adapters. Every octet box's Validating
' handler passes its own box to checkLANsettings, which either cancels the event and recolours the
' box or rewrites the text as a plain integer. The web-visualisation viewer options share one tab
' slot at index 5 of TabCtrlMain: RemoveTab saves whatever page sits there into one of three
' saved-page fields before removing it, and InsertTab puts back the saved page for the checked
' viewer, so a swap must remove before it inserts. The tab helpers and viewer handlers do nothing
' until Init_Complete is set. Several checkboxes set other checkboxes, so one click can run a
' chain of handlers.
Partial Public Class Form_Main
  Inherits System.Windows.Forms.Form

  Private Sub Button_Cancel_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs _
  ) Handles Button_Cancel.Click

    ' The dialog's default is No (DefaultButton2), so pressing Enter keeps the form open. Only an
    ' explicit Yes calls Close, which raises the form's normal closing events.
    If MsgBox(MsgInfo_ButtonCancel, MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question, Text) = MsgBoxResult.Yes Then
      ' Just Quit
      Me.Close()
    End If

  End Sub

  Private Sub Button_General_Version_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs _
  ) Handles Button_General_Version.Click

    ' Show opens the version form modeless and returns at once, so the main form stays usable
    ' while it is open.
    Frm_Version.Show()

  End Sub

  Private Sub Button_DisplayCalibration_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs _
  ) Handles Button_DisplayCalibration.Click

    ' Launches the calibration program with no arguments and does not wait for it to finish.
    With New Process()
      .EnableRaisingEvents = False
      With .StartInfo
        ' Leading and trailing double quotes are stripped, so a path stored in quotes (as it would
        ' be on a command line) is still taken as a plain file name.
        .FileName = App_Calibrate.Trim(""""c)
        .Arguments = ""
      End With
      .Start()
      ' Dispose releases only this Process object; the program it started keeps running.
      .Dispose()
    End With

  End Sub

  Private Sub Button_DisplayOrientation_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs _
  ) Handles Button_DisplayOrientation.Click

    ' Same launch pattern as the calibration button, using App_Rotate with quotes stripped and no
    ' arguments.
    With New Process()
      .EnableRaisingEvents = False
      With .StartInfo
        .FileName = App_Rotate.Trim(""""c)
        .Arguments = ""
      End With
      .Start()
      .Dispose()
    End With

  End Sub

  Private Sub CheckBox_AutoBackLight_CheckedChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles CheckBox_AutoBackLight.CheckedChanged

    ' The off-time box and its label are usable only while automatic backlight is checked.
    ' Disabling them leaves the chosen time unchanged.
    If CheckBox_AutoBackLight.Checked Then
      ' Enable Time
      NumericUpDown_BackLightTimeOff.Enabled = True
      Label_BacklightTimeOff.Enabled = True
    Else
      ' Disable Time
      NumericUpDown_BackLightTimeOff.Enabled = False
      Label_BacklightTimeOff.Enabled = False
    End If

  End Sub

  Private Sub RadioButton_LAN1_DHCP_CheckedChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles RadioButton_LAN1_DHCP.CheckedChanged

    ' When DHCP is checked, all static settings for LAN1 are disabled: five labels, five help
    ' buttons and twenty octet boxes (four each for IP, mask, gateway, DNS1 and DNS2). Every octet
    ' is then reset to "0".
    If RadioButton_LAN1_DHCP.Checked Then
      Label_LAN1_DNS1.Enabled = False
      Label_LAN1_DNS2.Enabled = False
      Label_LAN1_Gateway.Enabled = False
      Label_LAN1_IP.Enabled = False
      Label_LAN1_SubNet.Enabled = False
      Button_HelpLAN1_DNS1.Enabled = False
      Button_HelpLAN1_DNS2.Enabled = False
      Button_HelpLAN1_Gateway.Enabled = False
      Button_HelpLAN1_IP.Enabled = False
      Button_HelpLAN1_SubNet.Enabled = False
      TextBox_LAN1_IP1.Enabled = False
      TextBox_LAN1_IP2.Enabled = False
      TextBox_LAN1_IP3.Enabled = False
      TextBox_LAN1_IP4.Enabled = False
      TextBox_LAN1_Msk1.Enabled = False
      TextBox_LAN1_Msk2.Enabled = False
      TextBox_LAN1_Msk3.Enabled = False
      TextBox_LAN1_Msk4.Enabled = False
      TextBox_LAN1_Gw1.Enabled = False
      TextBox_LAN1_Gw2.Enabled = False
      TextBox_LAN1_Gw3.Enabled = False
      TextBox_LAN1_Gw4.Enabled = False
      TextBox_LAN1_DNS1_1.Enabled = False
      TextBox_LAN1_DNS1_2.Enabled = False
      TextBox_LAN1_DNS1_3.Enabled = False
      TextBox_LAN1_DNS1_4.Enabled = False
      TextBox_LAN1_DNS2_1.Enabled = False
      TextBox_LAN1_DNS2_2.Enabled = False
      TextBox_LAN1_DNS2_3.Enabled = False
      TextBox_LAN1_DNS2_4.Enabled = False
      ' These assignments do not trigger checkLANsettings, because Validating only fires when
      ' focus leaves a box. "0" would pass that check in any case.
      TextBox_LAN1_IP1.Text = "0"
      TextBox_LAN1_IP2.Text = "0"
      TextBox_LAN1_IP3.Text = "0"
      TextBox_LAN1_IP4.Text = "0"
      TextBox_LAN1_Msk1.Text = "0"
      TextBox_LAN1_Msk2.Text = "0"
      TextBox_LAN1_Msk3.Text = "0"
      TextBox_LAN1_Msk4.Text = "0"
      TextBox_LAN1_Gw1.Text = "0"
      TextBox_LAN1_Gw2.Text = "0"
      TextBox_LAN1_Gw3.Text = "0"
      TextBox_LAN1_Gw4.Text = "0"
      TextBox_LAN1_DNS1_1.Text = "0"
      TextBox_LAN1_DNS1_2.Text = "0"
      TextBox_LAN1_DNS1_3.Text = "0"
      TextBox_LAN1_DNS1_4.Text = "0"
      TextBox_LAN1_DNS2_1.Text = "0"
      TextBox_LAN1_DNS2_2.Text = "0"
      TextBox_LAN1_DNS2_3.Text = "0"
      TextBox_LAN1_DNS2_4.Text = "0"
    Else
      ' Switching back to manual re-enables the same thirty controls but does not restore the old
      ' addresses. The boxes keep the zeros written when DHCP was chosen.
      Label_LAN1_DNS1.Enabled = True
      Label_LAN1_DNS2.Enabled = True
      Label_LAN1_Gateway.Enabled = True
      Label_LAN1_IP.Enabled = True
      Label_LAN1_SubNet.Enabled = True
      Button_HelpLAN1_DNS1.Enabled = True
      Button_HelpLAN1_DNS2.Enabled = True
      Button_HelpLAN1_Gateway.Enabled = True
      Button_HelpLAN1_IP.Enabled = True
      Button_HelpLAN1_SubNet.Enabled = True
      TextBox_LAN1_IP1.Enabled = True
      TextBox_LAN1_IP2.Enabled = True
      TextBox_LAN1_IP3.Enabled = True
      TextBox_LAN1_IP4.Enabled = True
      TextBox_LAN1_Msk1.Enabled = True
      TextBox_LAN1_Msk2.Enabled = True
      TextBox_LAN1_Msk3.Enabled = True
      TextBox_LAN1_Msk4.Enabled = True
      TextBox_LAN1_Gw1.Enabled = True
      TextBox_LAN1_Gw2.Enabled = True
      TextBox_LAN1_Gw3.Enabled = True
      TextBox_LAN1_Gw4.Enabled = True
      TextBox_LAN1_DNS1_1.Enabled = True
      TextBox_LAN1_DNS1_2.Enabled = True
      TextBox_LAN1_DNS1_3.Enabled = True
      TextBox_LAN1_DNS1_4.Enabled = True
      TextBox_LAN1_DNS2_1.Enabled = True
      TextBox_LAN1_DNS2_2.Enabled = True
      TextBox_LAN1_DNS2_3.Enabled = True
      TextBox_LAN1_DNS2_4.Enabled = True
    End If

  End Sub

  Private Sub RadioButton_LAN2_DHCP_CheckedChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles RadioButton_LAN2_DHCP.CheckedChanged

    ' Mirrors the LAN1 handler for the second adapter: the same five labels, five help buttons and
    ' twenty octet boxes are disabled and zeroed, or re-enabled.
    If RadioButton_LAN2_DHCP.Checked Then
      Label_LAN2_DNS1.Enabled = False
      Label_LAN2_DNS2.Enabled = False
      Label_LAN2_Gateway.Enabled = False
      Label_LAN2_IP.Enabled = False
      Label_LAN2_SubNet.Enabled = False
      Button_HelpLAN2_DNS1.Enabled = False
      Button_HelpLAN2_DNS2.Enabled = False
      Button_HelpLAN2_Gateway.Enabled = False
      Button_HelpLAN2_IP.Enabled = False
      Button_HelpLAN2_SubNet.Enabled = False
      TextBox_LAN2_IP1.Enabled = False
      TextBox_LAN2_IP2.Enabled = False
      TextBox_LAN2_IP3.Enabled = False
      TextBox_LAN2_IP4.Enabled = False
      TextBox_LAN2_Msk1.Enabled = False
      TextBox_LAN2_Msk2.Enabled = False
      TextBox_LAN2_Msk3.Enabled = False
      TextBox_LAN2_Msk4.Enabled = False
      TextBox_LAN2_Gw1.Enabled = False
      TextBox_LAN2_Gw2.Enabled = False
      TextBox_LAN2_Gw3.Enabled = False
      TextBox_LAN2_Gw4.Enabled = False
      TextBox_LAN2_DNS1_1.Enabled = False
      TextBox_LAN2_DNS1_2.Enabled = False
      TextBox_LAN2_DNS1_3.Enabled = False
      TextBox_LAN2_DNS1_4.Enabled = False
      TextBox_LAN2_DNS2_1.Enabled = False
      TextBox_LAN2_DNS2_2.Enabled = False
      TextBox_LAN2_DNS2_3.Enabled = False
      TextBox_LAN2_DNS2_4.Enabled = False

      TextBox_LAN2_IP1.Text = "0"
      TextBox_LAN2_IP2.Text = "0"
      TextBox_LAN2_IP3.Text = "0"
      TextBox_LAN2_IP4.Text = "0"
      TextBox_LAN2_Msk1.Text = "0"
      TextBox_LAN2_Msk2.Text = "0"
      TextBox_LAN2_Msk3.Text = "0"
      TextBox_LAN2_Msk4.Text = "0"
      TextBox_LAN2_Gw1.Text = "0"
      TextBox_LAN2_Gw2.Text = "0"
      TextBox_LAN2_Gw3.Text = "0"
      TextBox_LAN2_Gw4.Text = "0"
      TextBox_LAN2_DNS1_1.Text = "0"
      TextBox_LAN2_DNS1_2.Text = "0"
      TextBox_LAN2_DNS1_3.Text = "0"
      TextBox_LAN2_DNS1_4.Text = "0"
      TextBox_LAN2_DNS2_1.Text = "0"
      TextBox_LAN2_DNS2_2.Text = "0"
      TextBox_LAN2_DNS2_3.Text = "0"
      TextBox_LAN2_DNS2_4.Text = "0"
    Else
      Label_LAN2_DNS1.Enabled = True
      Label_LAN2_DNS2.Enabled = True
      Label_LAN2_Gateway.Enabled = True
      Label_LAN2_IP.Enabled = True
      Label_LAN2_SubNet.Enabled = True
      Button_HelpLAN2_DNS1.Enabled = True
      Button_HelpLAN2_DNS2.Enabled = True
      Button_HelpLAN2_Gateway.Enabled = True
      Button_HelpLAN2_IP.Enabled = True
      Button_HelpLAN2_SubNet.Enabled = True
      TextBox_LAN2_IP1.Enabled = True
      TextBox_LAN2_IP2.Enabled = True
      TextBox_LAN2_IP3.Enabled = True
      TextBox_LAN2_IP4.Enabled = True
      TextBox_LAN2_Msk1.Enabled = True
      TextBox_LAN2_Msk2.Enabled = True
      TextBox_LAN2_Msk3.Enabled = True
      TextBox_LAN2_Msk4.Enabled = True
      TextBox_LAN2_Gw1.Enabled = True
      TextBox_LAN2_Gw2.Enabled = True
      TextBox_LAN2_Gw3.Enabled = True
      TextBox_LAN2_Gw4.Enabled = True
      TextBox_LAN2_DNS1_1.Enabled = True
      TextBox_LAN2_DNS1_2.Enabled = True
      TextBox_LAN2_DNS1_3.Enabled = True
      TextBox_LAN2_DNS1_4.Enabled = True
      TextBox_LAN2_DNS2_1.Enabled = True
      TextBox_LAN2_DNS2_2.Enabled = True
      TextBox_LAN2_DNS2_3.Enabled = True
      TextBox_LAN2_DNS2_4.Enabled = True
    End If

  End Sub

  ''' <summary>
  ''' Each of the forty octet boxes (twenty per adapter) has its own Validating handler, and every
  ''' one forwards only its own box and event args to checkLANsettings. Adding a new octet box needs
  ''' a matching handler of this form.
  ''' </summary>
  Private Sub TextBox_LAN1_IP1_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_IP1.Validating

    checkLANsettings(TextBox_LAN1_IP1, e)

  End Sub

  Private Sub TextBox_LAN1_IP2_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_IP2.Validating

    checkLANsettings(TextBox_LAN1_IP2, e)

  End Sub

  Private Sub TextBox_LAN1_IP3_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_IP3.Validating

    checkLANsettings(TextBox_LAN1_IP3, e)

  End Sub

  Private Sub TextBox_LAN1_IP4_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_IP4.Validating

    checkLANsettings(TextBox_LAN1_IP4, e)

  End Sub

  Private Sub TextBox_LAN1_Msk1_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_Msk1.Validating

    checkLANsettings(TextBox_LAN1_Msk1, e)

  End Sub

  Private Sub TextBox_LAN1_Msk2_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_Msk2.Validating

    checkLANsettings(TextBox_LAN1_Msk2, e)

  End Sub

  Private Sub TextBox_LAN1_Msk3_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_Msk3.Validating

    checkLANsettings(TextBox_LAN1_Msk3, e)

  End Sub

  Private Sub TextBox_LAN1_Msk4_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_Msk4.Validating

    checkLANsettings(TextBox_LAN1_Msk4, e)

  End Sub

  Private Sub TextBox_LAN1_Gw1_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_Gw1.Validating

    checkLANsettings(TextBox_LAN1_Gw1, e)

  End Sub

  Private Sub TextBox_LAN1_Gw2_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_Gw2.Validating

    checkLANsettings(TextBox_LAN1_Gw2, e)

  End Sub

  Private Sub TextBox_LAN1_Gw3_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_Gw3.Validating

    checkLANsettings(TextBox_LAN1_Gw3, e)

  End Sub

  Private Sub TextBox_LAN1_Gw4_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_Gw4.Validating

    checkLANsettings(TextBox_LAN1_Gw4, e)

  End Sub

  Private Sub TextBox_LAN1_DNS1_1_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_DNS1_1.Validating

    checkLANsettings(TextBox_LAN1_DNS1_1, e)

  End Sub

  Private Sub TextBox_LAN1_DNS1_2_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_DNS1_2.Validating

    checkLANsettings(TextBox_LAN1_DNS1_2, e)

  End Sub

  Private Sub TextBox_LAN1_DNS1_3_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_DNS1_3.Validating

    checkLANsettings(TextBox_LAN1_DNS1_3, e)

  End Sub

  Private Sub TextBox_LAN1_DNS1_4_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_DNS1_4.Validating

    checkLANsettings(TextBox_LAN1_DNS1_4, e)

  End Sub

  Private Sub TextBox_LAN1_DNS2_1_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_DNS2_1.Validating

    checkLANsettings(TextBox_LAN1_DNS2_1, e)

  End Sub

  Private Sub TextBox_LAN1_DNS2_2_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_DNS2_2.Validating

    checkLANsettings(TextBox_LAN1_DNS2_2, e)

  End Sub

  Private Sub TextBox_LAN1_DNS2_3_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_DNS2_3.Validating

    checkLANsettings(TextBox_LAN1_DNS2_3, e)

  End Sub

  Private Sub TextBox_LAN1_DNS2_4_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN1_DNS2_4.Validating

    checkLANsettings(TextBox_LAN1_DNS2_4, e)

  End Sub

  ''' <summary>
  ''' The LAN2 handlers follow the same pattern as the LAN1 handlers above.
  ''' </summary>
  Private Sub TextBox_LAN2_IP1_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_IP1.Validating

    checkLANsettings(TextBox_LAN2_IP1, e)

  End Sub

  Private Sub TextBox_LAN2_IP2_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_IP2.Validating

    checkLANsettings(TextBox_LAN2_IP2, e)

  End Sub

  Private Sub TextBox_LAN2_IP3_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_IP3.Validating

    checkLANsettings(TextBox_LAN2_IP3, e)

  End Sub

  Private Sub TextBox_LAN2_IP4_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_IP4.Validating

    checkLANsettings(TextBox_LAN2_IP4, e)

  End Sub

  Private Sub TextBox_LAN2_Msk1_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_Msk1.Validating

    checkLANsettings(TextBox_LAN2_Msk1, e)

  End Sub

  Private Sub TextBox_LAN2_Msk2_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_Msk2.Validating

    checkLANsettings(TextBox_LAN2_Msk2, e)

  End Sub

  Private Sub TextBox_LAN2_Msk3_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_Msk3.Validating

    checkLANsettings(TextBox_LAN2_Msk3, e)

  End Sub

  Private Sub TextBox_LAN2_Msk4_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_Msk4.Validating

    checkLANsettings(TextBox_LAN2_Msk4, e)

  End Sub

  Private Sub TextBox_LAN2_Gw1_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_Gw1.Validating

    checkLANsettings(TextBox_LAN2_Gw1, e)

  End Sub

  Private Sub TextBox_LAN2_Gw2_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_Gw2.Validating

    checkLANsettings(TextBox_LAN2_Gw2, e)

  End Sub

  Private Sub TextBox_LAN2_Gw3_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_Gw3.Validating

    checkLANsettings(TextBox_LAN2_Gw3, e)

  End Sub

  Private Sub TextBox_LAN2_Gw4_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_Gw4.Validating

    checkLANsettings(TextBox_LAN2_Gw4, e)

  End Sub

  Private Sub TextBox_LAN2_DNS1_1_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_DNS1_1.Validating

    checkLANsettings(TextBox_LAN2_DNS1_1, e)

  End Sub

  Private Sub TextBox_LAN2_DNS1_2_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_DNS1_2.Validating

    checkLANsettings(TextBox_LAN2_DNS1_2, e)

  End Sub

  Private Sub TextBox_LAN2_DNS1_3_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_DNS1_3.Validating

    checkLANsettings(TextBox_LAN2_DNS1_3, e)

  End Sub

  Private Sub TextBox_LAN2_DNS1_4_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_DNS1_4.Validating

    checkLANsettings(TextBox_LAN2_DNS1_4, e)

  End Sub

  Private Sub TextBox_LAN2_DNS2_1_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_DNS2_1.Validating

    checkLANsettings(TextBox_LAN2_DNS2_1, e)

  End Sub

  Private Sub TextBox_LAN2_DNS2_2_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_DNS2_2.Validating

    checkLANsettings(TextBox_LAN2_DNS2_2, e)

  End Sub

  Private Sub TextBox_LAN2_DNS2_3_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_DNS2_3.Validating

    checkLANsettings(TextBox_LAN2_DNS2_3, e)

  End Sub

  Private Sub TextBox_LAN2_DNS2_4_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_LAN2_DNS2_4.Validating

    checkLANsettings(TextBox_LAN2_DNS2_4, e)

  End Sub

  ''' <summary>
  ''' Checks one octet box in a fixed order: empty, separator characters, numeric, above 255, below
  ''' 0. The first failing check sets e.Cancel, which keeps focus in the box, and the method exits.
  ''' An empty box is marked with a red background; every other failure is marked with red text. On
  ''' success the number is normalised and both colours are reset.
  ''' </summary>
  Private Sub checkLANsettings( _
    ByVal control As TextBox, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  )
    ' Spaces are removed and written back before any check, so " 12 " becomes "12" in the box even
    ' if a later check fails.
    control.Text = control.Text.Replace(" ", "")

    ' Check if empty
    If control.Text = "" Then
      ' An empty box has no text to colour, so the background is painted instead. A later
      ' successful check resets it to white.
      control.BackColor = Color.Red
      e.Cancel = True
      Exit Sub
    End If

    ' Check if it has ',' or '.' in it
    If control.Text.IndexOf(","c) <> -1 Or control.Text.IndexOf("."c) <> -1 Then
      control.ForeColor = Color.Red
      e.Cancel = True
      Exit Sub
    End If

    ' Make sure its a number
    If Not IsNumeric(control.Text) Then
      control.ForeColor = Color.Red
      e.Cancel = True
      Exit Sub
    End If

    ' See if its > 255
    If control.Text > 255 Then
      control.ForeColor = Color.Red
      e.Cancel = True
      Exit Sub
    End If

    ' See if its < 0
    If control.Text < 0 Then
      control.ForeColor = Color.Red
      e.Cancel = True
      Exit Sub
    End If


    ' Fix the Read Values Nice
    Dim value As Integer
    ' Implicit conversion to Integer drops leading zeros and signs, so "007" becomes "7" and "-0"
    ' becomes "0" before the text is written back right-aligned.
    value = control.Text
    control.Text = value.ToString
    control.TextAlign = HorizontalAlignment.Right

    ' Set the Color back to black
    control.ForeColor = Color.Black
    ' Both colours are reset, clearing whichever marker (red text or red background) an earlier
    ' failed attempt left on the box.
    control.BackColor = Color.White

  End Sub

  Private Sub CheckBox_WebVisuAutoStart_CheckedChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles CheckBox_WebVisuAutoStart.CheckedChanged

    ' Checking autostart enables the start page, the viewer choice, the help buttons and the delay
    ' checkbox, then calls InsertTab to add the page for the checked viewer. Unchecking disables
    ' all of these and calls RemoveTab. Both tab calls do nothing before Init_Complete is set.
    If CheckBox_WebVisuAutoStart.Checked Then
      ' Enable Start page
      Label_WebVisuStartPage.Enabled = True
      Label_WebVisuViewer.Enabled = True
      TextBox_WebVisuStartPage.Enabled = True
      RadioButton_WebVisuAppletViewer.Enabled = True
      RadioButton_WebVisuIE.Enabled = True
      RadioButton_WebVisuMicroBrowser.Enabled = True
      Button_HelpWebVisuStartPage.Enabled = True
      Button_HelpBrowser.Enabled = True
      CheckBox_WebVisuDelay.Enabled = True
      Button_HelpWebVisuDelay.Enabled = True

      ' The delay label and number box are re-enabled only if their own checkbox is checked,
      ' matching CheckBox_WebVisuDelay_CheckedChanged. The Else branch below disables them
      ' unconditionally.
      If CheckBox_WebVisuDelay.Checked Then
        Label_WebVisuDelay.Enabled = True
        NumericUpDown_WebVisuDelay.Enabled = True
      End If

      ' Insert the Tab
      Call InsertTab()
    Else
      ' RemoveTab removes whatever page is at index 5, so this branch relies on the viewer page
      ' being the one in that slot.
      Label_WebVisuStartPage.Enabled = False
      Label_WebVisuViewer.Enabled = False
      TextBox_WebVisuStartPage.Enabled = False
      RadioButton_WebVisuAppletViewer.Enabled = False
      RadioButton_WebVisuIE.Enabled = False
      RadioButton_WebVisuMicroBrowser.Enabled = False
      Button_HelpWebVisuStartPage.Enabled = False
      Button_HelpBrowser.Enabled = False
      CheckBox_WebVisuDelay.Enabled = False
      Button_HelpWebVisuDelay.Enabled = False
      Label_WebVisuDelay.Enabled = False
      NumericUpDown_WebVisuDelay.Enabled = False

      ' Remove the Tab
      Call RemoveTab()
    End If

  End Sub

  Private Sub TextBox_WebVisuStartPage_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs _
  ) Handles TextBox_WebVisuStartPage.Validating

    If Not (TextBox_WebVisuStartPage.Text.ToLower.StartsWith("http://") Or TextBox_WebVisuStartPage.Text.ToLower.StartsWith("https://")) Then
      ' Automaticly add it
      TextBox_WebVisuStartPage.Text = "http://" & _
        TextBox_WebVisuStartPage.Text
    End If

  End Sub

  Private Sub RadioButton_WebVisuMicroBrowser_CheckedChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles RadioButton_WebVisuMicroBrowser.CheckedChanged

    ' Returns until Init_Complete is set, so Checked changes made before then do not touch the tab
    ' pages.
    If Not Init_Complete Then Exit Sub

    ' In a radio group, the button being unchecked also raises CheckedChanged. Only the newly
    ' checked button passes this test, so the swap runs once per change.
    If RadioButton_WebVisuMicroBrowser.Checked Then
      ' Change Tab
      Call RemoveTab()
      ' RemoveTab has just saved and removed the previous viewer's page from index 5. InsertTab
      ' now inserts the saved page for this viewer in the same slot, and the tab just before it is
      ' selected.
      Call InsertTab()
      TabCtrlMain.SelectedIndex() = 4
    End If

  End Sub

  Private Sub RadioButton_WebVisuAppletViewer_CheckedChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles RadioButton_WebVisuAppletViewer.CheckedChanged

    ' Same guard and swap as the micro-browser handler, for the applet viewer.
    If Not Init_Complete Then Exit Sub

    If RadioButton_WebVisuAppletViewer.Checked Then
      'Change Tab
      Call RemoveTab()
      Call InsertTab()
      TabCtrlMain.SelectedIndex() = 4
    End If

  End Sub

  Private Sub RadioButton_WebVisuIE_CheckedChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles RadioButton_WebVisuIE.CheckedChanged

    ' Same guard and swap as the micro-browser handler, for the IE viewer.
    If Not Init_Complete Then Exit Sub

    If RadioButton_WebVisuIE.Checked Then
      ' Change Tab
      Call RemoveTab()
      Call InsertTab()
      TabCtrlMain.SelectedIndex() = 4
    End If

  End Sub

  ''' <summary>
  ''' Inserts, at index 5, the saved page for each checked viewer. With radio buttons normally only
  ''' one is checked; if none is checked, nothing is inserted. Insert at 5 requires that at least
  ''' five pages already precede it.
  ''' </summary>
  Private Sub InsertTab()
    ' Add WebVisuBrowser Option

    If Not Init_Complete Then Exit Sub

    If RadioButton_WebVisuMicroBrowser.Checked Then
      TabCtrlMain.TabPages.Insert(5, Tab_MicroBrowser_Save)
    End If

    If RadioButton_WebVisuAppletViewer.Checked Then
      TabCtrlMain.TabPages.Insert(5, Tab_AppletViewer_Save)
    End If

    If RadioButton_WebVisuIE.Checked Then
      TabCtrlMain.TabPages.Insert(5, Tab_IE_Save)
    End If

  End Sub

  ''' <summary>
  ''' Identifies the page at index 5 by its Name and stores it in the matching saved-page field, so
  ''' InsertTab can later put back the same page object with its controls' current values. The page
  ''' is then removed whatever its name. This requires at least six pages.
  ''' </summary>
  Private Sub RemoveTab()
    ' Remove Tabs not used (where its checked)

    If Not Init_Complete Then Exit Sub

    If TabCtrlMain.TabPages.Item(5).Name = "Tab_MicroBrowser" Then
      Tab_MicroBrowser_Save = TabCtrlMain.TabPages.Item(5)
    End If

    If TabCtrlMain.TabPages.Item(5).Name = "Tab_AppletViewer" Then
      Tab_AppletViewer_Save = TabCtrlMain.TabPages.Item(5)
    End If

    If TabCtrlMain.TabPages.Item(5).Name = "Tab_IE" Then
      Tab_IE_Save = TabCtrlMain.TabPages.Item(5)
    End If

    TabCtrlMain.TabPages.RemoveAt(5)
    ' Selects the tab just before the emptied slot, so the selection never points at the removed
    ' page.
    TabCtrlMain.SelectedIndex() = 4

  End Sub

  Private Sub CheckBox_WebVisuDelay_CheckedChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles CheckBox_WebVisuDelay.CheckedChanged

    ' The delay label and number box follow this checkbox. When web-visu autostart is off, this
    ' checkbox is itself disabled, but a programmatic check still enables the delay controls.
    If CheckBox_WebVisuDelay.Checked Then
      Label_WebVisuDelay.Enabled = True
      NumericUpDown_WebVisuDelay.Enabled = True
    Else
      Label_WebVisuDelay.Enabled = False
      NumericUpDown_WebVisuDelay.Enabled = False
    End If

  End Sub

  Private Sub CheckBox_MB_TaskBarOnTop_CheckedChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles CheckBox_MB_TaskBarOnTop.CheckedChanged

    ' Auto-hide is offered only while the taskbar-on-top option is checked. Its checked state is
    ' kept when it is disabled.
    If CheckBox_MB_TaskBarOnTop.Checked Then
      CheckBox_MB_TaskBarAutoHide.Enabled = True
      Button_HelpMBTaskbarAutoHide.Enabled = True
    Else
      CheckBox_MB_TaskBarAutoHide.Enabled = False
      Button_HelpMBTaskbarAutoHide.Enabled = False
    End If

  End Sub

  Private Sub Button_MB_LoadingMessage_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs _
  ) Handles Button_MB_LoadingMessage.Click

    ' Both message forms are opened modeless, like the version form, and this handler returns at
    ' once.
    Frm_LoadMessage.Show()

  End Sub

  Private Sub Button_MB_WarningButton_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs _
  ) Handles Button_MB_WarningButton.Click

    Frm_Warning.Show()

  End Sub

  Private Sub CheckBox_AV_TaskBarOnTop_CheckedChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles CheckBox_AV_TaskBarOnTop.CheckedChanged

    ' Same dependency as the micro-browser taskbar options, for the applet viewer's auto-hide
    ' checkbox and its help button.
    If CheckBox_AV_TaskBarOnTop.Checked Then
      CheckBox_AV_TaskBarAutoHide.Enabled = True
      Button_AV_HelpTaskBarAutoHide.Enabled = True
    Else
      CheckBox_AV_TaskBarAutoHide.Enabled = False
      Button_AV_HelpTaskBarAutoHide.Enabled = False
    End If

  End Sub

  Private Sub CheckBox_AV_AntiAliasing_CheckedChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles CheckBox_AV_AntiAliasing.CheckedChanged

    ' The anti-aliasing level box is usable only while anti-aliasing is checked. The level itself
    ' is kept when it is disabled.
    If CheckBox_AV_AntiAliasing.Checked Then
      NumericUpDown_AV_AntiAliasing.Enabled = True
    Else
      NumericUpDown_AV_AntiAliasing.Enabled = False
    End If

  End Sub

  Private Sub CheckBox_IE_TaskBarOnTop_CheckedChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles CheckBox_IE_TaskBarOnTop.CheckedChanged

    ' Same dependency as the other taskbar options, for the IE viewer.
    If CheckBox_IE_TaskBarOnTop.Checked Then
      CheckBox_IE_TaskBarAutoHide.Enabled = True
      Button_IE_HelpTaskBarAutoHide.Enabled = True
    Else
      CheckBox_IE_TaskBarAutoHide.Enabled = False
      Button_IE_HelpTaskBarAutoHide.Enabled = False
    End If

  End Sub

  Private Sub CheckBox_WebConnectAutoStart_CheckedChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles CheckBox_WebConnectAutoStart.CheckedChanged

    ' Checking web-connect autostart forces the web-visu delay on, which runs that checkbox's
    ' handler and enables the delay controls. Unchecking web-connect autostart leaves the delay as
    ' it is.
    If CheckBox_WebConnectAutoStart.Checked Then
      'Delay soll ausgewaehlt werden
      CheckBox_WebVisuDelay.Checked = True
    End If

  End Sub

  Private Sub CheckBox_SEnergyAutoStart_CheckedChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles CheckBox_SEnergyAutoStart.CheckedChanged

    ' The two panels are usable only while energy autostart is checked.
    If CheckBox_SEnergyAutoStart.Checked Then
      Panel_SEnergyRuntime.Enabled = True
      Panel_SEnergyWebVisu.Enabled = True

    Else
      Panel_SEnergyRuntime.Enabled = False
      Panel_SEnergyWebVisu.Enabled = False
      ' Clearing both sub-options runs their own handlers. For example, unchecking the web-visu
      ' option disables the local option and its label and help button.
      CheckBox_SEnergyWebVisuAutoStart.Checked = False
      CheckBox_SEnergyWebVisuLocal.Checked = False

    End If

  End Sub

  Private Sub CheckBox_SEnergyWebVisuAutoStart_CheckedChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles CheckBox_SEnergyWebVisuAutoStart.CheckedChanged

    ' The local option is offered only when both the energy web-visu option and energy autostart
    ' are checked. Checking it also checks web-connect autostart, which in turn checks the
    ' web-visu delay. The Else branch unchecks the local option; its handler then finds the
    ' condition false and does nothing.
    If CheckBox_SEnergyWebVisuAutoStart.Checked And CheckBox_SEnergyAutoStart.Checked Then
      CheckBox_SEnergyWebVisuLocal.Enabled = True
      Label_SEnergyWebVisuLocal.Enabled = True
      Button_HelpSEnergyWebVisuLocal.Enabled = True

      CheckBox_WebConnectAutoStart.Checked = True
    Else
      CheckBox_SEnergyWebVisuLocal.Enabled = False
      CheckBox_SEnergyWebVisuLocal.Checked = False
      Label_SEnergyWebVisuLocal.Enabled = False
      Button_HelpSEnergyWebVisuLocal.Enabled = False

    End If

  End Sub

  Private Sub Button_SEnergyConfigFile_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs _
  ) Handles Button_SEnergyConfigFile.Click

    ' Only an OK result copies the chosen path; Cancel leaves the existing text unchanged.
    If OpenFileDialogSEConfig.ShowDialog() = DialogResult.OK Then
      TextBox_SEnergyConfigFile.Text = OpenFileDialogSEConfig.FileName

    End If

  End Sub

  Private Sub CheckBox_SEnergyWebVisuLocal_CheckedChanged( _
    ByVal sender As Object, _
    ByVal e As System.EventArgs _
  ) Handles CheckBox_SEnergyWebVisuLocal.CheckedChanged

    If CheckBox_SEnergyWebVisuLocal.Checked And CheckBox_SEnergyAutoStart.Checked Then
      CheckBox_WebVisuAutoStart.Checked = True
      TextBox_WebVisuStartPage.Text = EnergyLoggerStartPage

    End If
  End Sub

  Private Sub Button_VNCStart_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs _
  ) Handles Button_VNCStart.Click

    ' The arguments are the client port, web port, read password and full password, joined by
    ' single spaces. For example, ports 5900 and 5800 with passwords "ro" and "rw" give "5900 5800
    ' ro rw".
    Dim AppVNC As String

    'Building the command line parameters

    AppVNC = NumericUpDown_VNCPortClient.Value.ToString _
      & " " & _
      NumericUpDown_VNCPortWeb.Value.ToString _
      & " " & _
      TextBox_VNCPWRead.Text _
      & " " & _
      TextBox_VNCPWFull.Text


    'Check if Programm already running
    Dim clsKill As KillCE
    clsKill = New KillCE
    Dim KillID As Integer
    ' The code treats -1 as meaning no running process matched App_VNC_FileName. Any other ID
    ' prompts the user: OK terminates that process and goes on to start a new one, while Cancel
    ' leaves without starting anything.
    KillID = clsKill.GetProcessID(App_VNC_FileName)
    If KillID <> -1 Then
      If MsgBox(MsgInfo_VNCStart, MsgBoxStyle.OkCancel + MsgBoxStyle.Question, Text) = MsgBoxResult.Ok Then
        clsKill.Terminate(KillID)
      Else
        Exit Sub
      End If

    End If

    Dim clsRunCE As RunCE
    clsRunCE = New RunCE

    ' The program path and the argument string are joined with one space into a single command
    ' line passed to RunCE.Start.
    clsRunCE.Start(App_VNC & " " & AppVNC)

  End Sub

End Class
