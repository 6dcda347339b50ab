''' <summary>
''' Fills a group title box and ten user field name boxes with one of five fixed label sets (motors,
''' pumps, general, HVAC, gear box), picked by the position of the selected drop-down entry. The
''' labels are written only when the set-fields button is clicked, because the list's selection
''' handler is empty. The OK button sets the dialog result and hides the form, so the text boxes
''' keep their values for code that reads them afterwards.
''' </summary>
Public Class frmAssemblies


#Region "Set Pre-Defined PM Group Fields"
    Private Sub btnSetFields_Click(sender As System.Object, e As System.EventArgs) Handles btnSetFields.Click

        ' The index picks the set: 1 to 5 each match one case below, so index 0 (the first list
        ' entry) or -1 (nothing selected) matches no case and leaves every box unchanged.
        Dim cValue As Integer = cboPreDefined.SelectedIndex

        ' Each case overwrites all eleven boxes, so any text typed there earlier is replaced
        ' without a prompt.
        Select Case cValue
            Case 1 ' MOTORS                 
                txtGroupTitle.Text = "Motor Information"
                txtUser1.Text = "Horse Power (HP)"
                txtUser2.Text = "Frame"
                txtUser3.Text = "Rated Voltage"
                txtUser4.Text = "Full Load Amps"
                txtUser5.Text = "Frequency"
                txtUser6.Text = "RPM"
                txtUser7.Text = "Brush Number"
                txtUser8.Text = "Date Last Checked"
                txtUser9.Text = "Condition"
                txtUser10.Text = "Last Rebuild"
            Case 2 ' PUMPS
                txtGroupTitle.Text = "Pump Information"
                txtUser1.Text = "Pump Type"
                txtUser2.Text = "Model Number"
                txtUser3.Text = "Gallons Per Minute (GPM)"
                txtUser4.Text = "Head in Feet (Feet)"
                txtUser5.Text = "Horse Power (HP)"
                txtUser6.Text = "Maximum PSI (Max PSI)"
                txtUser7.Text = "Max Fluid Temp (F Max)"
                txtUser8.Text = "Date Last Checked"
                txtUser9.Text = "Condition"
                txtUser10.Text = "Last Rebuild"
            Case 3 ' GENERAL
                txtGroupTitle.Text = "General Information"
                txtUser1.Text = "Machine Type"
                txtUser2.Text = "Date of Mfg"
                txtUser3.Text = "Electrical Dwg"
                txtUser4.Text = "Pneumatic Dwg"
                txtUser5.Text = "Mechanical Dwg"
                txtUser6.Text = "Supply Voltage"
                txtUser7.Text = "Full Load Amps"
                txtUser8.Text = "Phases"
                txtUser9.Text = "Air Supply"
                txtUser10.Text = "Last Rebuild"
            ' The HVAC set has no Last Rebuild entry; all ten boxes hold compressor, fan and
            ' circuit details instead.
            Case 4 ' HVAC
                txtGroupTitle.Text = "HVAC Information"
                txtUser1.Text = "Compressor Model No"
                txtUser2.Text = "Compressor (VAC/HZ/PH)"
                txtUser3.Text = "Compressor (RLA/LRA)"
                txtUser4.Text = "Fan Information"
                txtUser5.Text = "Fan Motor (VAC/HZ/PH)"
                txtUser6.Text = "Fan Motor (RLA/LR/FLA)"
                txtUser7.Text = "Branch Circuit Current"
                txtUser8.Text = "Min Circuit Ampacity"
                txtUser9.Text = "Max Fuse/HACR Breaker"
                txtUser10.Text = "Operating VAC Range"
            ' Unlike the motor and pump sets, Condition and Last Rebuild sit in boxes 8 and 9
            ' here, with box 10 holding the oil change date.
            Case 5 'GEAR BOX
                txtGroupTitle.Text = "Gear Box Information"
                txtUser1.Text = "Name"
                txtUser2.Text = "Description"
                txtUser3.Text = "Model Number"
                txtUser4.Text = "Frame"
                txtUser5.Text = "Ratio"
                txtUser6.Text = "Lubrication"
                txtUser7.Text = "Manufacturer"
                txtUser8.Text = "Condition"
                txtUser9.Text = "Last Rebuild"
                txtUser10.Text = "Last Oil Change"
        End Select
    End Sub
#End Region

#Region "OK Button Clicked"
    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        ' Setting the result before hiding lets the caller see OK once the form is no longer
        ' shown.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Me.Hide()
    End Sub
#End Region

    Private Sub LabelControl4_Click(sender As System.Object, e As System.EventArgs) Handles LabelControl4.Click

    End Sub

    Private Sub cboPreDefined_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboPreDefined.SelectedIndexChanged

    End Sub
End Class
