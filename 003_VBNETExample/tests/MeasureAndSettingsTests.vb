' Issue 4: measurements, settings and the two dialogs, on sensor 1 (address 5). Settings that change
' readings (units, limits, feature states) are set back to the sensor's starting values.
Public Class MeasureAndSettingsTests

    ''' <summary>
    ''' Selects sensor 1 by address only, without the sensor list. Tests that need the serial number
    ''' set txtSerNo themselves. The caller owns the form and disposes it through Using.
    ''' </summary>
    Private Shared Function Sensor1Form() As Form
        Dim form As New RgrTest_Tabbed()
        form.Show()
        Ctl(Of NumericUpDown)(form, "udAddress").Value = 5
        Return form
    End Function

    ''' <summary>Runs act on the dialog of type T as soon as it is open (it must close it).</summary>
    Private Shared Sub OnDialog(Of T As Form)(ByVal act As Action(Of T))
        ' The dialog opens inside the Click call that follows OnDialog, so the timer must be
        ' started before that Click. A WinForms Timer ticks on the UI thread, so the handler can
        ' find and act on the dialog while the message loop that shows it is running. It polls
        ' every 50 ms until a form of type T is open.
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 Dim dlg As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                 If dlg Is Nothing Then Return
                                 ' The timer is disposed before act runs, so a later tick cannot
                                 ' run act a second time on the same dialog.
                                 tmr.Dispose()
                                 act(dlg)
                             End Sub
        tmr.Start()
    End Sub

    ''' <summary>
    ''' Waits while still processing window messages, so WinForms Timer ticks such as the Cont
    ''' measurements can run. A plain Sleep for the whole time would block them. The 10 ms sleep
    ''' keeps the loop from spinning.
    ''' </summary>
    Private Shared Sub Pump(ByVal ms As Integer)
        Dim sw As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Each row names a Set method, and the matching Get name comes from replacing "Set". Replace
    ''' is case-sensitive, so "LB_SetOffsetEnabled" becomes "LB_GetOffsetEnabled" and the lower-case
    ''' "set" inside "Offset" is left alone. Control names are "cbo", "btn" or "lbl" plus these
    ''' names.
    ''' </summary>
    <Theory>
    <InlineData("LB_SetAntiAliasing")>
    <InlineData("SetAutoPulseEnabled")>
    <InlineData("SetDutyCycleEnabled")>
    <InlineData("LB_SetOffsetEnabled")>
    <InlineData("LB_SetResponseEnabled")>
    <InlineData("SetTTLTriggerInEnabled")>
    <InlineData("SetTTLTriggerInInverted")>
    <InlineData("SetTTLTriggerOutEnabled")>
    <InlineData("SetTTLTriggerOutInverted")>
    <InlineData("SetRecorderOutEnabled")>
    Public Sub OnOffSettingReadsBack(ByVal setName As String)
        Dim getName As String = setName.Replace("Set", "Get")
        Using form As Form = Sensor1Form()
            ' Combo index 1 reads back as ST_ON and index 0 as ST_OFF. The test ends with the
            ' setting off again.
            Ctl(Of ComboBox)(form, "cbo" + setName).SelectedIndex = 1
            Click(form, "btn" + setName)
            Assert.Equal("Success", Text(form, "lbl" + setName))
            Click(form, "btn" + getName)
            Assert.Equal("ST_ON: Success", Text(form, "lbl" + getName))

            Ctl(Of ComboBox)(form, "cbo" + setName).SelectedIndex = 0
            Click(form, "btn" + setName)
            Click(form, "btn" + getName)
            Assert.Equal("ST_OFF: Success", Text(form, "lbl" + getName))
        End Using
    End Sub

    ''' <summary>
    ''' The expected strings follow each Get label's format: three decimals with the unit, or a
    ''' whole number of msec for the timeout.
    ''' </summary>
    <Theory>
    <InlineData("LB_SetPulseCriteria", 3.5, "3.500 : Success")>
    <InlineData("SetDutyCyclePerCent", 12.5, "12.500% : Success")>
    <InlineData("LB_SetOffset", -1.5, "-1.500 dB : Success")>
    <InlineData("LB_SetCWReference", -10, "-10.000 DBM: Success")>
    <InlineData("SetTTLTriggerInTimeOut", 250, "250 msec : Success")>
    Public Sub NumberSettingReadsBack(ByVal setName As String, ByVal value As Double, ByVal expected As String)
        Dim getName As String = setName.Replace("Set", "Get")
        Using form As Form = Sensor1Form()
            Ctl(Of NumericUpDown)(form, "ud" + setName).Value = value
            Click(form, "btn" + setName)
            Assert.Equal("Success", Text(form, "lbl" + setName))
            Click(form, "btn" + getName)
            Assert.Equal(expected, Text(form, "lbl" + getName))
        End Using
    End Sub

    <Fact>
    Public Sub FrequencyAndAveragesReadBack()
        Using form As Form = Sensor1Form()
            ' Controls.Find with True searches nested containers such as tab pages. " 008" shows
            ' that Set parses the text and writes it back as "8". Frequency reads back with one
            ' decimal.
            form.Controls.Find("txtLB_SetFrequency", True)(0).Text = "2000000000"
            Click(form, "btnLB_SetFrequency")
            form.Controls.Find("txtLB_SetAverages", True)(0).Text = " 008"
            Click(form, "btnLB_SetAverages")
            Assert.Equal("8", Text(form, "txtLB_SetAverages"))

            Click(form, "btnLB_GetFrequency")
            Click(form, "btnLB_GetAverages")
            Assert.Equal({"2000000000.0", "Success", "8", "Success"},
                         {Text(form, "txtLB_GetFrequency"), Text(form, "lblLB_GetFrequency"), Text(form, "txtLB_GetAverages"), Text(form, "lblLB_GetAverages")})

            ' Restores the frequency that the other readings are taken at.
            form.Controls.Find("txtLB_SetFrequency", True)(0).Text = "1000000000"
            Click(form, "btnLB_SetFrequency")
        End Using
    End Sub

    <Fact>
    Public Sub EmptyOrNonNumericTextIsNotSent()
        Using form As Form = Sensor1Form()
            ' Text that is not a number, or that is empty, makes both labels show "Error".
            form.Controls.Find("txtLB_SetFrequency", True)(0).Text = "abc"
            Click(form, "btnLB_SetFrequency")
            form.Controls.Find("txtLB_SetAverages", True)(0).Text = ""
            Click(form, "btnLB_SetAverages")
            Assert.Equal("Error", Text(form, "lblLB_SetFrequency"))
            Assert.Equal("Error", Text(form, "lblLB_SetAverages"))
        End Using
    End Sub

    <Fact>
    Public Sub InitializeBySerialNumber()
        Using form As Form = Sensor1Form()
            ' 100231 is sensor 1's serial, the same sensor Sensor1Form picked by address.
            form.Controls.Find("txtSerNo", True)(0).Text = "100231"
            Click(form, "btnLB_InitializeSensor_SN")
            Assert.Equal("Success", Text(form, "lblLB_InitializeSensor_SN"))
        End Using
    End Sub

    <Fact>
    Public Sub LimitsReadBack()
        Using form As Form = Sensor1Form()
            ' State index 1 reads back as SINGLE_SIDED, single-sided rule index 2 as PASS_GT, and
            ' double-sided rule index 1 as PASS_BETWEEN_INC. The double-sided values use "udLB_"
            ' names while its button does not. Only the enabled state is set back at the end.
            Ctl(Of ComboBox)(form, "cboLB_SetLimitEnabled_State").SelectedIndex = 1
            Click(form, "btnLB_SetLimitEnabled")
            Ctl(Of NumericUpDown)(form, "udSetSingleSidedLimit").Value = -20
            Ctl(Of ComboBox)(form, "cboSetSingleSidedLimit_Rule").SelectedIndex = 2
            Click(form, "btnSetSingleSidedLimit")
            Ctl(Of NumericUpDown)(form, "udLB_SetDoubleSidedLimit_Lower").Value = -30
            Ctl(Of NumericUpDown)(form, "udLB_SetDoubleSidedLimit_Upper").Value = -5
            Ctl(Of ComboBox)(form, "cboLB_SetDoubleSidedLimit_Rule").SelectedIndex = 1
            Click(form, "btnSetDoubleSidedLimit")

            Click(form, "btnLB_GetLimitEnabled")
            Click(form, "btnLB_GetSingleSidedLimit")
            Click(form, "btnGetDoubleSidedLimit")
            Assert.Equal("SINGLE_SIDED", Text(form, "lblLB_GetLimitEnabled_State"))
            Assert.Equal("-20.000 DBM: PASS_GT", Text(form, "lblGetSingleSidedLimit"))
            Assert.Equal("LL: -30.000  UL: -5.000  DBM: PASS_BETWEEN_INC", Text(form, "lblGetDoubleSidedLimit"))

            Ctl(Of ComboBox)(form, "cboLB_SetLimitEnabled_State").SelectedIndex = 0
            Click(form, "btnLB_SetLimitEnabled")
            Assert.Equal("Success", Text(form, "lblLB_SetLimitEnabled_Rslt"))
        End Using
    End Sub

    <Fact>
    Public Sub RecorderOutSetupReadsBack()
        Using form As Form = Sensor1Form()
            ' The zero and one points, -30 and 10, read back together with three decimals and the
            ' unit.
            Ctl(Of NumericUpDown)(form, "udSetRecorderOutSetup_Zero").Value = -30
            Ctl(Of NumericUpDown)(form, "udSetRecorderOutSetup_One").Value = 10
            Click(form, "btnSetRecorderOutSetup")
            Click(form, "btnGetRecorderOutSetup")
            Assert.Equal("-30.000 : 10.000 DBM: Success", Text(form, "lblGetRecorderOutSetup"))
        End Using
    End Sub

    <Fact>
    Public Sub CWReadingFollowsTheUnitsAndRepeatsWhileCont()
        Using form As Form = Sensor1Form()
            ' The first reading is 0.000 DBM. Clicking with Cont checked keeps measuring on a
            ' timer. Units index 6 is W, and 0 dBm is 1 mW, so the next tick shows 1.000E-003 W.
            Click(form, "btnLB_MeasureCW")
            Assert.Equal("0.000 DBM", Text(form, "lblLB_MeasureCW"))

            ' With Cont checked the timer measures again, in the units set meanwhile.
            Ctl(Of CheckBox)(form, "cbLB_MeasureCW").Checked = True
            Click(form, "btnLB_MeasureCW")
            Ctl(Of ComboBox)(form, "cboLB_SetMeasurementPowerUnits").SelectedIndex = 6
            Click(form, "btnLB_SetMeasurementPowerUnits")
            Click(form, "btnLB_GetMeasurementPowerUnits")
            Assert.Equal("Units = W", Text(form, "lblLB_GetMeasurementPowerUnits"))
            Pump(600)
            Assert.Equal("1.000E-003 W", Text(form, "lblLB_MeasureCW"))

            ' Unchecked, the next tick stops the timer.
            Ctl(Of CheckBox)(form, "cbLB_MeasureCW").Checked = False
            Pump(600)
            Ctl(Of ComboBox)(form, "cboLB_SetMeasurementPowerUnits").SelectedIndex = 0
            Click(form, "btnLB_SetMeasurementPowerUnits")
            Pump(600)
            Assert.Equal("1.000E-003 W", Text(form, "lblLB_MeasureCW"))
        End Using
    End Sub

    <Fact>
    Public Sub PulseReadingWithPassFail()
        Using form As Form = Sensor1Form()
            ' With pass/fail checked, the verdict is appended. The figures agree: a 10 dBm pulse
            ' (10 mW) at 10% duty averages 1 mW, which is the 0 dBm CW value.
            Ctl(Of CheckBox)(form, "ckPulsePF").Checked = True
            Click(form, "btnLB_MeasurePulse")
            Assert.Equal("Pulse=10.000 DBM, Peak=10.000 DBM, CW=0.000 DBM, DC=10.000% - NO_DETERMINATION", Text(form, "lblLB_MeasurePulse"))
        End Using
    End Sub

    <Fact>
    Public Sub BurstReading()
        Using form As Form = Sensor1Form()
            ' Burst values show one decimal each.
            Click(form, "btnLB_MeasureBurst_DBM")
            Assert.Equal({"10.0", "0.0", "-70.0"}, {Text(form, "lblBurstPeak"), Text(form, "lblBurstAvg"), Text(form, "lblBurstMin")})
        End Using
    End Sub

    <Fact>
    Public Sub WithoutASensorTheCallsFail()
        ' No sensor has address 1 (they sit at 5 and 9). No OnDialog is armed here, so the
        ' pulse-reference and response buttons are expected to report "Error" without leaving a
        ' dialog open.
        Using form As New RgrTest_Tabbed()
            form.Show()
            Ctl(Of NumericUpDown)(form, "udAddress").Value = 1
            Click(form, "btnLB_InitializeSensor_SN")
            Click(form, "btnLB_MeasureCW")
            Click(form, "btnLB_MeasureBurst_DBM")
            Click(form, "btnLB_GetOffset")
            Click(form, "btnLB_SetPulseReference")
            Click(form, "btnLB_SetResponse")
            Assert.Equal({"Failure", "Error: Initialize sensor", "Error", "Failure", "Error", "Error"},
                         {Text(form, "lblLB_InitializeSensor_SN"), Text(form, "lblLB_MeasureCW"), Text(form, "lblBurstPeak"),
                          Text(form, "lblLB_GetOffset"), Text(form, "lblLB_SetPulseReference"), Text(form, "lblLB_SetResponse")})
        End Using
    End Sub

    <Fact>
    Public Sub PulseReferenceDialogWritesOnlyOnOK()
        Using form As Form = Sensor1Form()
            ' The first opening sets both reference values and presses OK. The second opening
            ' records what the dialog was filled with (address 5, then 5.5 and 50, the values just
            ' written), changes Peak, and cancels.
            OnDialog(Of RgrTst_SetPulseRef)(Sub(d)
                                                d.Peak = 5.5
                                                d.DCRef = 50
                                                Ctl(Of Button)(d, "OK_Button").PerformClick()
                                            End Sub)
            Click(form, "btnLB_SetPulseReference")
            Assert.Equal("Success", Text(form, "lblLB_SetPulseReference"))

            ' shown is assigned from the timer handler, which runs during the following Click, so
            ' it is set before the asserts.
            Dim shown As Double() = Nothing
            OnDialog(Of RgrTst_SetPulseRef)(Sub(d)
                                                shown = {d.Addr, d.Peak, d.DCRef}
                                                d.Peak = 7
                                                Ctl(Of Button)(d, "Cancel_Button").PerformClick()
                                            End Sub)
            Click(form, "btnLB_SetPulseReference")
            Assert.Equal("Cancelled", Text(form, "lblLB_SetPulseReference"))
            Assert.Equal({5, 5.5, 50}, shown)
        End Using
    End Sub

    <Fact>
    Public Sub ResponseDialogWritesOnlyOnOK()
        Using form As Form = Sensor1Form()
            ' Row 2's response is set to -1.5 and written with OK. On reopening, the row count
            ' minus the grid's empty new-row line gives 3 points. Row 2 shows frequency
            ' 6000000000.0 with the written -1.5.
            OnDialog(Of RgrTst_SetGetResponse)(Sub(d)
                                                   Ctl(Of DataGridView)(d, "dgvResponse").Rows(2).Cells(1).Value = -1.5
                                                   Ctl(Of Button)(d, "OK_Button").PerformClick()
                                               End Sub)
            Click(form, "btnLB_SetResponse")
            Assert.Equal("Success", Text(form, "lblLB_SetResponse"))

            Dim shown As Object() = Nothing
            OnDialog(Of RgrTst_SetGetResponse)(Sub(d)
                                                   Dim rows As DataGridViewRowCollection = Ctl(Of DataGridView)(d, "dgvResponse").Rows
                                                   shown = {rows.Count - 1, rows(2).Cells(0).Value, rows(2).Cells(1).Value}
                                                   Ctl(Of Button)(d, "Cancel_Button").PerformClick()
                                               End Sub)
            Click(form, "btnLB_SetResponse")
            Assert.Equal("Cancelled", Text(form, "lblLB_SetResponse"))
            Assert.Equal(New Object() {3, 6000000000.0, -1.5}, shown)
        End Using
    End Sub

End Class
