Imports VB_NET_Example.LB2_Declarations

Partial Public Class RgrTest_Tabbed

    ''' <summary>
    ''' The units the sensor was last set to or reported, for the labels of the CW and pulse
    ''' readings. Starts at DBM, the sensor's own default.
    ''' </summary>
    Dim currUnits As PWR_UNITS = PWR_UNITS.DBM

#Region "Init, CW & Pulse Mod Tab"

    ''' <summary>
    ''' The wait text is painted before the blocking call. The sensor is chosen by currSN, the
    ''' trimmed text of txtSerNo or the serial number of the sensor last picked in the list.
    ''' </summary>
    Private Sub btnLB_InitializeSensor_SN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_InitializeSensor_SN.Click
        lblLB_InitializeSensor_SN.Text = MSG_PLEASE_WAIT
        lblLB_InitializeSensor_SN.Refresh()

        ' Only a positive result counts as success. Zero and negative results both show the
        ' failure text, so the label cannot tell the two apart.
        If LB_InitializeSensor_SN(currSN) > 0 Then
            lblLB_InitializeSensor_SN.Text = MSG_SUCCESS
        Else
            lblLB_InitializeSensor_SN.Text = MSG_FAILURE
        End If
    End Sub

    ''' <summary>
    ''' TryParse with no culture argument uses the current culture, so the decimal separator typed
    ''' must match the user's locale. For example, "1.5" parses differently under a comma-decimal
    ''' culture.
    ''' </summary>
    Private Sub btnLB_SetFrequency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetFrequency.Click
        Dim freq As Double

        ' Empty or non-numeric text is not sent.
        If Not Double.TryParse(txtLB_SetFrequency.Text, freq) Then
            ' A parse failure shows the error text. The failure text is kept for a value the
            ' sensor rejects, so the two labels tell input mistakes apart from device refusals.
            lblLB_SetFrequency.Text = MSG_ERROR
        ElseIf LB_SetFrequency(currAddr, freq) > 0 Then
            ' The box is rewritten only after the sensor accepts, showing the value in
            ' DFLT_1_NUM_FMT. On failure the user's typing stays in place for correction.
            txtLB_SetFrequency.Text = freq.ToString(DFLT_1_NUM_FMT)
            lblLB_SetFrequency.Text = MSG_SUCCESS
        Else
            lblLB_SetFrequency.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_GetFrequency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetFrequency.Click
        Dim freq As Double

        ' freq is read only when the call reports success. Otherwise its value is not used.
        If LB_GetFrequency(currAddr, freq) > 0 Then
            txtLB_GetFrequency.Text = freq.ToString(DFLT_1_NUM_FMT)
            lblLB_GetFrequency.Text = MSG_SUCCESS
        Else
            ' A dash replaces any earlier reading, so a stale frequency is not left beside the
            ' failure message.
            txtLB_GetFrequency.Text = "-"
            lblLB_GetFrequency.Text = MSG_FAILURE
        End If
    End Sub

    ''' <summary>
    ''' Integer.TryParse rejects fractions and values beyond Int32, so "10.5" or "3000000000" shows
    ''' the error text without any call. Leading and trailing spaces and a sign are accepted.
    ''' </summary>
    Private Sub btnLB_SetAverages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetAverages.Click
        Dim numAvgs As Integer

        ' Empty or non-numeric text is not sent.
        If Not Integer.TryParse(txtLB_SetAverages.Text, numAvgs) Then
            lblLB_SetAverages.Text = MSG_ERROR
        ElseIf LB_SetAverages(currAddr, numAvgs) > 0 Then
            ' The box is rewritten from the parsed number, so input such as " 016" is shown as
            ' "16" once the sensor accepts it.
            txtLB_SetAverages.Text = numAvgs.ToString
            lblLB_SetAverages.Text = MSG_SUCCESS
        Else
            lblLB_SetAverages.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_GetAverages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetAverages.Click
        Dim numAvgs As Integer

        If LB_GetAverages(currAddr, numAvgs) > 0 Then
            txtLB_GetAverages.Text = numAvgs.ToString
            lblLB_GetAverages.Text = MSG_SUCCESS
        Else
            ' Unlike the frequency getter, a failure leaves the text box holding its previous
            ' value. Only the result label tells that the read did not succeed.
            lblLB_GetAverages.Text = MSG_FAILURE
        End If
    End Sub

    ''' <summary>
    ''' Assigning the Integer SelectedIndex to a PWR_UNITS variable compiles only with Option Strict
    ''' Off. No range check is made before the value is sent.
    ''' </summary>
    Private Sub btnLB_SetMeasurementPowerUnits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetMeasurementPowerUnits.Click
        ' The combo items are in PWR_UNITS order, so the position is the unit.
        Dim units As PWR_UNITS = cboLB_SetMeasurementPowerUnits.SelectedIndex

        ' currUnits changes only after the sensor accepts the new units. PwrText therefore keeps
        ' labelling readings with the last units the sensor accepted or reported.
        If LB_SetMeasurementPowerUnits(currAddr, units) > 0 Then
            currUnits = units
            lblLB_SetMeasurementPowerUnits.Text = MSG_SUCCESS
        Else
            lblLB_SetMeasurementPowerUnits.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_GetMeasurementPowerUnits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetMeasurementPowerUnits.Click
        Dim units As PWR_UNITS

        If LB_GetMeasurementPowerUnits(currAddr, units) > 0 Then
            ' Reading the units also updates currUnits. CW and pulse labels then match the sensor
            ' even if the set button was never pressed in this session.
            currUnits = units
            ' Enum ToString gives the member name, for example "Units = DBM". A value with no
            ' matching member shows as its number.
            lblLB_GetMeasurementPowerUnits.Text = "Units = " + units.ToString
        Else
            lblLB_GetMeasurementPowerUnits.Text = MSG_FAILURE
        End If
    End Sub

    ''' <summary>
    ''' A reading with its unit. Watts and volts span many decades and are shown with an exponent,
    ''' for example "1.230E-004 W"; the log units are shown as in "-12.345 DBM".
    ''' </summary>
    Private Function PwrText(ByVal pwr As Double) As String
        ' currUnits is read each time a reading is formatted, so every value in one pulse label
        ' uses the same unit.
        If currUnits = PWR_UNITS.W OrElse currUnits = PWR_UNITS.V Then
            ' The exponent format always has three decimals and a signed exponent of at least
            ' three digits, so 2.5 becomes "2.500E+000".
            Return pwr.ToString("0.000E+000") + " " + currUnits.ToString
        End If
        ' Every unit other than W and V falls through to DFLT_2_NUM_FMT. This includes a value not
        ' defined in PWR_UNITS.
        Return pwr.ToString(DFLT_2_NUM_FMT) + " " + currUnits.ToString
    End Function

    ''' <summary>
    ''' Takes one CW reading at currAddr and writes it to lblLB_MeasureCW. It is shared by the
    ''' button, which initializes the sensor first, and by tmrCW ticks, which do not.
    ''' </summary>
    Private Sub MeasCW()
        Dim power As Double
        Dim passFail As PASS_FAIL_RESULT
        Dim retVal As Integer

        ' The pass/fail result is asked for and shown only while "Pass Fail" is checked.
        If ckCWPF.Checked Then
            ' Only this variant returns passFail. In the other branch it keeps its default value
            ' and is never shown.
            retVal = LB_MeasureCW_PF(currAddr, power, passFail)
        Else
            retVal = LB_MeasureCW(currAddr, power)
        End If

        If retVal > 0 Then
            ' ckCWPF is read again when building the text. The pass/fail name is appended after "
            ' - " only in the same case where it was requested.
            lblLB_MeasureCW.Text = PwrText(power) + If(ckCWPF.Checked, " - " + passFail.ToString, "")
        Else
            lblLB_MeasureCW.Text = MSG_FAILURE
        End If
    End Sub

    ''' <summary>
    ''' Takes one pulse reading at currAddr with four results. Like MeasCW, it serves both the
    ''' button and the timer.
    ''' </summary>
    Private Sub MeasPulse()
        Dim pulse, peak, avg, dc As Double
        Dim passFail As PASS_FAIL_RESULT
        Dim retVal As Integer

        If ckPulsePF.Checked Then
            ' pulse, peak, avg and dc are all filled by whichever call runs. passFail is filled
            ' only by the PF variant.
            retVal = LB_MeasurePulse_PF(currAddr, pulse, peak, avg, dc, passFail)
        Else
            retVal = LB_MeasurePulse(currAddr, pulse, peak, avg, dc)
        End If

        ' The duty cycle comes as a fraction and is shown in per cent.
        If retVal > 0 Then
            ' The three power values pass through PwrText and share currUnits, and avg is shown
            ' under the label CW. A dc of 0.25 is multiplied to 25 before it is formatted.
            lblLB_MeasurePulse.Text = "Pulse=" + PwrText(pulse) + ", Peak=" + PwrText(peak) + ", CW=" + PwrText(avg) +
                ", DC=" + (dc * 100).ToString(DFLT_2_NUM_FMT) + "%" + If(ckPulsePF.Checked, " - " + passFail.ToString, "")
        Else
            lblLB_MeasurePulse.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_MeasureCW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_MeasureCW.Click
        ' Every click initializes the sensor first; the timer ticks only measure.
        lblLB_MeasureCW.Text = MSG_PLEASE_WAIT
        lblLB_MeasureCW.Refresh()

        ' On a failed initialization no reading is taken. The timer's Enabled state is not
        ' touched, so a sequence already running keeps ticking.
        If LB_InitializeSensor_Addr(currAddr) > 0 Then
            MeasCW()
            ' Cont unchecked sets Enabled to False, so a click both takes a single reading and
            ' stops any running sequence.
            tmrCW.Enabled = cbLB_MeasureCW.Checked
        Else
            lblLB_MeasureCW.Text = MSG_INIT_ERROR
        End If
    End Sub

    Private Sub tmrCW_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCW.Tick
        ' Unchecking "Cont" stops the repeats at the next tick.
        tmrCW.Enabled = cbLB_MeasureCW.Checked
        ' Enabled is set before the reading. A tick that finds Cont cleared turns the timer off
        ' and skips the measurement in the same step.
        If tmrCW.Enabled Then MeasCW()
    End Sub

    Private Sub btnLB_MeasurePulse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_MeasurePulse.Click
        lblLB_MeasurePulse.Text = MSG_PLEASE_WAIT
        lblLB_MeasurePulse.Refresh()

        ' Same flow as the CW button. The pulse timer is controlled only by its own checkbox.
        If LB_InitializeSensor_Addr(currAddr) > 0 Then
            MeasPulse()
            tmrPulse.Enabled = cbLB_MeasurePulse.Checked
        Else
            lblLB_MeasurePulse.Text = MSG_INIT_ERROR
        End If
    End Sub

    Private Sub tmrPulse_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPulse.Tick
        tmrPulse.Enabled = cbLB_MeasurePulse.Checked
        ' Pulse ticks reuse the initialization from the last pulse or CW button click, because
        ' neither tick initializes the sensor.
        If tmrPulse.Enabled Then MeasPulse()
    End Sub

    Private Sub btnLB_MeasureBurst_DBM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_MeasureBurst_DBM.Click
        Dim peak, avg, min As Double

        ' Delay and time are in usec; the three results are in dBm.
        Dim retVal As Integer = LB_MeasureBurst_DBM(currAddr, udBurstDelay.Value, udBurstTime.Value, If(chkBurstTrigExt.Checked, 1, 0), peak, avg, min)

        ' On failure all three labels show the error text, so none of them keeps a value from an
        ' earlier burst.
        If retVal > 0 Then
            ' The burst values are in dBm whatever currUnits holds, so they are formatted directly
            ' and not passed through PwrText.
            lblBurstPeak.Text = peak.ToString(DFLT_1_NUM_FMT)
            lblBurstAvg.Text = avg.ToString(DFLT_1_NUM_FMT)
            lblBurstMin.Text = min.ToString(DFLT_1_NUM_FMT)
        Else
            lblBurstPeak.Text = MSG_ERROR
            lblBurstAvg.Text = MSG_ERROR
            lblBurstMin.Text = MSG_ERROR
        End If
    End Sub

#End Region

#Region "Meas Criteria & Offsets Tab"

    ' The On/Off combo boxes list ST_OFF, ST_ON in FEATURE_STATE order, so the position is the
    ' state; with nothing selected, -1 is sent and the sensor refuses it.

    Private Sub btnLB_SetAntiAliasing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetAntiAliasing.Click
        ' Success means only that the sensor accepted the value. The matching Get button reads the
        ' state back to show what it now holds.
        If LB_SetAntiAliasingEnabled(currAddr, cboLB_SetAntiAliasing.SelectedIndex) > 0 Then
            lblLB_SetAntiAliasing.Text = MSG_SUCCESS
        Else
            lblLB_SetAntiAliasing.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_GetAntiAliasing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetAntiAliasing.Click
        Dim state As FEATURE_STATE

        If LB_GetAntiAliasingEnabled(currAddr, state) > 0 Then
            ' state.ToString shows the FEATURE_STATE member name, such as ST_ON, in front of the
            ' success text.
            lblLB_GetAntiAliasing.Text = state.ToString + ": " + MSG_SUCCESS
        Else
            lblLB_GetAntiAliasing.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnSetAutoPulseEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetAutoPulseEnabled.Click
        ' Same pattern as anti-aliasing. The combo position is sent as the FEATURE_STATE value.
        If LB_SetAutoPulseEnabled(currAddr, cboSetAutoPulseEnabled.SelectedIndex) > 0 Then
            lblSetAutoPulseEnabled.Text = MSG_SUCCESS
        Else
            lblSetAutoPulseEnabled.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnGetAutoPulseEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetAutoPulseEnabled.Click
        Dim state As FEATURE_STATE

        If LB_GetAutoPulseEnabled(currAddr, state) > 0 Then
            lblGetAutoPulseEnabled.Text = state.ToString + ": " + MSG_SUCCESS
        Else
            lblGetAutoPulseEnabled.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_SetPulseCriteria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetPulseCriteria.Click
        ' The Decimal Value is converted implicitly for the call. The control's Minimum, Maximum
        ' and DecimalPlaces therefore bound what can be sent.
        If LB_SetPulseCriteria(currAddr, udLB_SetPulseCriteria.Value) > 0 Then
            lblLB_SetPulseCriteria.Text = MSG_SUCCESS
        Else
            lblLB_SetPulseCriteria.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_GetPulseCriteria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetPulseCriteria.Click
        Dim criteria As Double

        If LB_GetPulseCriteria(currAddr, criteria) > 0 Then
            ' The criteria is shown in DFLT_2_NUM_FMT with no unit suffix.
            lblLB_GetPulseCriteria.Text = criteria.ToString(DFLT_2_NUM_FMT) + " : " + MSG_SUCCESS
        Else
            lblLB_GetPulseCriteria.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnSetDutyCycleEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetDutyCycleEnabled.Click
        If LB_SetDutyCycleEnabled(currAddr, cboSetDutyCycleEnabled.SelectedIndex) > 0 Then
            lblSetDutyCycleEnabled.Text = MSG_SUCCESS
        Else
            lblSetDutyCycleEnabled.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnGetDutyCycleEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetDutyCycleEnabled.Click
        Dim state As FEATURE_STATE

        If LB_GetDutyCycleEnabled(currAddr, state) > 0 Then
            lblGetDutyCycleEnabled.Text = state.ToString + ": " + MSG_SUCCESS
        Else
            lblGetDutyCycleEnabled.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnSetDutyCyclePerCent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetDutyCyclePerCent.Click
        ' The getter appends "%" without scaling, so this value is handled as a per cent, for
        ' example 25. MeasPulse, by contrast, multiplies its fraction by 100.
        If LB_SetDutyCyclePerCent(currAddr, udSetDutyCyclePerCent.Value) > 0 Then
            lblSetDutyCyclePerCent.Text = MSG_SUCCESS
        Else
            lblSetDutyCyclePerCent.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnGetDutyCyclePerCent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetDutyCyclePerCent.Click
        Dim dutyCycle As Double

        If LB_GetDutyCyclePerCent(currAddr, dutyCycle) > 0 Then
            lblGetDutyCyclePerCent.Text = dutyCycle.ToString(DFLT_2_NUM_FMT) + "% : " + MSG_SUCCESS
        Else
            lblGetDutyCyclePerCent.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_SetOffsetEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetOffsetEnabled.Click
        If LB_SetOffsetEnabled(currAddr, cboLB_SetOffsetEnabled.SelectedIndex) > 0 Then
            lblLB_SetOffsetEnabled.Text = MSG_SUCCESS
        Else
            lblLB_SetOffsetEnabled.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_GetOffsetEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetOffsetEnabled.Click
        Dim state As FEATURE_STATE

        If LB_GetOffsetEnabled(currAddr, state) > 0 Then
            lblLB_GetOffsetEnabled.Text = state.ToString + ": " + MSG_SUCCESS
        Else
            lblLB_GetOffsetEnabled.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_SetOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetOffset.Click
        ' The offset goes out with no unit argument. The getter labels it dB, independent of
        ' currUnits.
        If LB_SetOffset(currAddr, udLB_SetOffset.Value) > 0 Then
            lblLB_SetOffset.Text = MSG_SUCCESS
        Else
            lblLB_SetOffset.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_GetOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetOffset.Click
        Dim offset As Double

        If LB_GetOffset(currAddr, offset) > 0 Then
            lblLB_GetOffset.Text = offset.ToString(DFLT_2_NUM_FMT) + " dB : " + MSG_SUCCESS
        Else
            lblLB_GetOffset.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_SetCWReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetCWReference.Click
        ' The reference is always sent in dBm.
        If LB_SetCWReference(currAddr, udLB_SetCWReference.Value, PWR_UNITS.DBM) > 0 Then
            lblLB_SetCWReference.Text = MSG_SUCCESS
        Else
            lblLB_SetCWReference.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_GetCWReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetCWReference.Click
        Dim power As Double
        Dim units As PWR_UNITS

        ' The units come back from the sensor, and they are shown in place of currUnits.
        If LB_GetCWReference(currAddr, power, units) > 0 Then
            lblLB_GetCWReference.Text = power.ToString(DFLT_2_NUM_FMT) + " " + units.ToString + ": " + MSG_SUCCESS
        Else
            lblLB_GetCWReference.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_SetPulseReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetPulseReference.Click
        Dim pulse, peak, avg, dcRef As Double
        Dim units As PWR_UNITS

        ' The current reference is read first so that the dialog opens with the sensor's values.
        ' If that read fails, the dialog is never shown and nothing is written.
        If LB_GetPulseReference(currAddr, pulse, peak, avg, dcRef, units) <= 0 Then
            lblLB_SetPulseReference.Text = MSG_ERROR
            Exit Sub
        End If

        ' The dialog edits the four numbers; the units read are written back unchanged.
        Using dlg As New RgrTst_SetPulseRef
            dlg.Addr = currAddr
            dlg.Pulse = pulse
            dlg.Peak = peak
            dlg.Avg = avg
            dlg.DCRef = dcRef

            ' Any result other than OK, including closing the window, counts as cancelled, and the
            ' sensor is left unchanged.
            If dlg.ShowDialog(Me) <> DialogResult.OK Then
                lblLB_SetPulseReference.Text = MSG_CANCELLED
            ElseIf LB_SetPulseReference(currAddr, dlg.Pulse, dlg.Peak, dlg.Avg, dlg.DCRef, units) > 0 Then
                lblLB_SetPulseReference.Text = MSG_SUCCESS
            Else
                lblLB_SetPulseReference.Text = MSG_FAILURE
            End If
        End Using
    End Sub

    Private Sub btnLB_SetResponse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetResponse.Click
        ' Room for 201 points; the call returns in numPts how many it filled.
        Dim numPts As Integer = 201
        ' numPts - 1 gives indices 0 to 200, which is 201 elements and matches the count passed to
        ' the read.
        Dim resp(numPts - 1) As ResponsePoints

        ' Only resp(0) and the count are passed, so the array must be at least as long as numPts
        ' before the call.
        If LB_GetResponse(currAddr, resp(0), numPts) <= 0 Then
            lblLB_SetResponse.Text = MSG_ERROR
            Exit Sub
        End If

        Using dlg As New RgrTst_SetGetResponse
            dlg.Response = resp

            If dlg.ShowDialog(Me) <> DialogResult.OK Then
                lblLB_SetResponse.Text = MSG_CANCELLED
            ElseIf LB_SetResponse(currAddr, dlg.Response(0), dlg.numPts) > 0 Then
                lblLB_SetResponse.Text = MSG_SUCCESS
            Else
                lblLB_SetResponse.Text = MSG_FAILURE
            End If
        End Using
    End Sub

    Private Sub btnLB_SetResponseEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetResponseEnabled.Click
        ' The combo position is sent as the FEATURE_STATE value. The response data set through the
        ' dialog is a separate call.
        If LB_SetResponseEnabled(currAddr, cboLB_SetResponseEnabled.SelectedIndex) > 0 Then
            lblLB_SetResponseEnabled.Text = MSG_SUCCESS
        Else
            lblLB_SetResponseEnabled.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_GetResponseEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetResponseEnabled.Click
        Dim state As FEATURE_STATE

        If LB_GetResponseEnabled(currAddr, state) > 0 Then
            lblLB_GetResponseEnabled.Text = state.ToString + ": " + MSG_SUCCESS
        Else
            lblLB_GetResponseEnabled.Text = MSG_FAILURE
        End If
    End Sub

#End Region

#Region "Limits Tab"

    Private Sub btnLB_SetLimitEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetLimitEnabled.Click
        ' The combo items are in LIMIT_STYLE order.
        If LB_SetLimitEnabled(currAddr, cboLB_SetLimitEnabled_State.SelectedIndex) > 0 Then
            lblLB_SetLimitEnabled_Rslt.Text = MSG_SUCCESS
        Else
            lblLB_SetLimitEnabled_Rslt.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_GetLimitEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetLimitEnabled.Click
        Dim style As LIMIT_STYLE

        If LB_GetLimitEnabled(currAddr, style) > 0 Then
            ' The style is shown in its own label. On failure only the result label changes, so
            ' the state label may still show an older style.
            lblLB_GetLimitEnabled_State.Text = style.ToString
            lblLB_GetLimitEnabled_Rslt.Text = MSG_SUCCESS
        Else
            lblLB_GetLimitEnabled_Rslt.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnSetSingleSidedLimit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetSingleSidedLimit.Click
        ' The limit is sent in dBm; the rule combo lists SS_RULE in order.
        If LB_SetSingleSidedLimit(currAddr, udSetSingleSidedLimit.Value, PWR_UNITS.DBM, cboSetSingleSidedLimit_Rule.SelectedIndex) > 0 Then
            lblSetSingleSidedLimit.Text = MSG_SUCCESS
        Else
            lblSetSingleSidedLimit.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_GetSingleSidedLimit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetSingleSidedLimit.Click
        Dim limit As Double
        Dim units As PWR_UNITS
        Dim rule As SS_RULE

        ' Limit, units and rule are filled by the call. All three are shown together in one label
        ' with no separate result text.
        If LB_GetSingleSidedLimit(currAddr, limit, units, rule) > 0 Then
            lblGetSingleSidedLimit.Text = limit.ToString(DFLT_2_NUM_FMT) + " " + units.ToString + ": " + rule.ToString
        Else
            lblGetSingleSidedLimit.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnSetDoubleSidedLimit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetDoubleSidedLimit.Click
        ' Both limits are sent in dBm; the rule combo lists DS_RULE in order.
        If LB_SetDoubleSidedLimit(currAddr, udLB_SetDoubleSidedLimit_Lower.Value, udLB_SetDoubleSidedLimit_Upper.Value, PWR_UNITS.DBM, cboLB_SetDoubleSidedLimit_Rule.SelectedIndex) > 0 Then
            lblLB_SetDoubleSidedLimit.Text = MSG_SUCCESS
        Else
            lblLB_SetDoubleSidedLimit.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnGetDoubleSidedLimit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetDoubleSidedLimit.Click
        Dim lower, upper As Double
        Dim units As PWR_UNITS
        Dim rule As DS_RULE

        If LB_GetDoubleSidedLimit(currAddr, lower, upper, units, rule) > 0 Then
            lblGetDoubleSidedLimit.Text = "LL: " + lower.ToString(DFLT_2_NUM_FMT) + "  UL: " + upper.ToString(DFLT_2_NUM_FMT) + "  " + units.ToString + ": " + rule.ToString
            lblGetDoubleSidedLimit_Rslt.Text = MSG_SUCCESS
        Else
            ' A dash replaces old limits, so they are not left beside the failure message.
            lblGetDoubleSidedLimit.Text = "-"
            lblGetDoubleSidedLimit_Rslt.Text = MSG_FAILURE
        End If
    End Sub

#End Region

#Region "Triggering Tab"

    Private Sub btnSetTTLTriggerInEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetTTLTriggerInEnabled.Click
        ' Each trigger setting is sent as the combo position, read as FEATURE_STATE. The four
        ' enable and invert settings use separate calls and are independent.
        If LB_SetTTLTriggerInEnabled(currAddr, cboSetTTLTriggerInEnabled.SelectedIndex) > 0 Then
            lblSetTTLTriggerInEnabled.Text = MSG_SUCCESS
        Else
            lblSetTTLTriggerInEnabled.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnGetTTLTriggerInEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetTTLTriggerInEnabled.Click
        Dim state As FEATURE_STATE

        If LB_GetTTLTriggerInEnabled(currAddr, state) > 0 Then
            lblGetTTLTriggerInEnabled.Text = state.ToString + ": " + MSG_SUCCESS
        Else
            lblGetTTLTriggerInEnabled.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnSetTTLTriggerInInverted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetTTLTriggerInInverted.Click
        If LB_SetTTLTriggerInInverted(currAddr, cboSetTTLTriggerInInverted.SelectedIndex) > 0 Then
            lblSetTTLTriggerInInverted.Text = MSG_SUCCESS
        Else
            lblSetTTLTriggerInInverted.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnGetTTLTriggerInInverted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetTTLTriggerInInverted.Click
        Dim state As FEATURE_STATE

        If LB_GetTTLTriggerInInverted(currAddr, state) > 0 Then
            lblGetTTLTriggerInInverted.Text = state.ToString + ": " + MSG_SUCCESS
        Else
            lblGetTTLTriggerInInverted.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnSetTTLTriggerOutEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetTTLTriggerOutEnabled.Click
        If LB_SetTTLTriggerOutEnabled(currAddr, cboSetTTLTriggerOutEnabled.SelectedIndex) > 0 Then
            lblSetTTLTriggerOutEnabled.Text = MSG_SUCCESS
        Else
            lblSetTTLTriggerOutEnabled.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnGetTTLTriggerOutEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetTTLTriggerOutEnabled.Click
        Dim state As FEATURE_STATE

        If LB_GetTTLTriggerOutEnabled(currAddr, state) > 0 Then
            lblGetTTLTriggerOutEnabled.Text = state.ToString + ": " + MSG_SUCCESS
        Else
            lblGetTTLTriggerOutEnabled.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnSetTTLTriggerOutInverted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetTTLTriggerOutInverted.Click
        If LB_SetTTLTriggerOutInverted(currAddr, cboSetTTLTriggerOutInverted.SelectedIndex) > 0 Then
            lblSetTTLTriggerOutInverted.Text = MSG_SUCCESS
        Else
            lblSetTTLTriggerOutInverted.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnGetTTLTriggerOutInverted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetTTLTriggerOutInverted.Click
        Dim state As FEATURE_STATE

        If LB_GetTTLTriggerOutInverted(currAddr, state) > 0 Then
            lblGetTTLTriggerOutInverted.Text = state.ToString + ": " + MSG_SUCCESS
        Else
            lblGetTTLTriggerOutInverted.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnSetTTLTriggerInTimeOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetTTLTriggerInTimeOut.Click
        ' The up-down value is sent with no scaling. The getter labels the result msec, so the
        ' value must be entered in the same unit.
        If LB_SetTTLTriggerInTimeOut(currAddr, udSetTTLTriggerInTimeOut.Value) > 0 Then
            lblSetTTLTriggerInTimeOut.Text = MSG_SUCCESS
        Else
            lblSetTTLTriggerInTimeOut.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnGetTTLTriggerInTimeOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetTTLTriggerInTimeOut.Click
        Dim timeOut As Integer

        If LB_GetTTLTriggerInTimeOut(currAddr, timeOut) > 0 Then
            ' The timeout is shown as a whole number followed by " msec".
            lblGetTTLTriggerInTimeOut.Text = timeOut.ToString + " msec : " + MSG_SUCCESS
        Else
            lblGetTTLTriggerInTimeOut.Text = MSG_FAILURE
        End If
    End Sub

#End Region

#Region "Recorder Out Tab"

    Private Sub btnSetRecorderOutEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetRecorderOutEnabled.Click
        ' Same set pattern as the trigger settings. The combo position is the FEATURE_STATE value.
        If LB_SetRecorderOutEnabled(currAddr, cboSetRecorderOutEnabled.SelectedIndex) > 0 Then
            lblSetRecorderOutEnabled.Text = MSG_SUCCESS
        Else
            lblSetRecorderOutEnabled.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnGetRecorderOutEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetRecorderOutEnabled.Click
        Dim state As FEATURE_STATE

        If LB_GetRecorderOutEnabled(currAddr, state) > 0 Then
            lblGetRecorderOutEnabled.Text = state.ToString + ": " + MSG_SUCCESS
        Else
            lblGetRecorderOutEnabled.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnSetRecorderOutSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetRecorderOutSetup.Click
        ' The power levels for 0.0 V and 1.0 V are sent in dBm.
        If LB_SetRecorderOutSetup(currAddr, udSetRecorderOutSetup_Zero.Value, udSetRecorderOutSetup_One.Value, PWR_UNITS.DBM) > 0 Then
            lblSetRecorderOutSetup.Text = MSG_SUCCESS
        Else
            lblSetRecorderOutSetup.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnGetRecorderOutSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetRecorderOutSetup.Click
        Dim lowPower, highPower As Double
        Dim units As PWR_UNITS

        If LB_GetRecorderOutSetup(currAddr, lowPower, highPower, units) > 0 Then
            ' Low and high powers are shown as "low : high" followed by the units the sensor
            ' returns, which need not be the dBm used when setting them.
            lblGetRecorderOutSetup.Text = lowPower.ToString(DFLT_2_NUM_FMT) + " : " + highPower.ToString(DFLT_2_NUM_FMT) + " " + units.ToString + ": " + MSG_SUCCESS
        Else
            lblGetRecorderOutSetup.Text = MSG_FAILURE
        End If
    End Sub

#End Region

End Class
