// The C# harness's top area and first six tabs. Stand-in sensors: list row 0 = index 1, address 5,
// SN 100231, LB480A, CW 0.00 dBm (10 dBm pulses, 10 % duty); row 1 = index 2, address 9, SN 100587,
// LB579A, CW -11.02 dBm (-5 dBm pulses, 25 % duty). Changed settings are set back to their start.
using System;
using System.Collections.Generic;
using System.Linq;

/// <summary>
/// Tests for the form's top area and its first six tabs. Each test drives controls by name through
/// the helpers below and compares the text that the form shows. Tests that write a sensor setting
/// write the start value back at the end, so the order of tests does not matter.
/// </summary>
public class FirstTabsTests
{
    /// <summary>
    /// Expected pulse text for list row 1. An average of -11.02 dBm is the -5 dBm pulse at 25 %
    /// duty: -5 + 10·log10(0.25) ≈ -5 - 6.02.
    /// </summary>
    const string Pulse2 = "Pulse=-5.00 dBm,  Peak=-5.00 dBm, CW=-11.02 dBm, DC=25.00%,";

    // Starts the form, lists the sensors and selects one (auto fill is on).
    static Form Open(int row)
    {
        var f = FormDriver.Start();
        // The list must be filled first, because setting SelectedIndex on an empty ListBox throws
        // ArgumentOutOfRangeException.
        Do(f, "LB_SensorList", "lstLB_SensorList");
        // Rows are 0-based, so row 1 is sensor index 2 at address 9.
        f.Ctl<ListBox>("lstLB_SensorList").SelectedIndex = row;
        return f;
    }

    // Clicks btn+name and reads lbl+name, or the control given.
    static string Do(Form f, string name, string read = null)
    {
        Click(f, "btn" + name);
        // For example, Do(f, "LB_GetAverages") clicks btnLB_GetAverages and reads
        // lblLB_GetAverages. Passing read picks a textbox or list box instead.
        return Text(f, read ?? "lbl" + name);
    }

    static void Ok(string label) => Assert.Equal("Success", label);

    static void Set(Form f, string name, object v)
    {
        // Type pattern cases are tried in order, so the catch-all var case must stay last. v is
        // cast directly, so a ComboBox needs an int, a CheckBox a bool, a DateTimePicker a
        // DateTime and other controls a string. Any other type throws InvalidCastException.
        switch (f.Ctl<Control>(name))
        {
            // Convert.ToDecimal lets int, double or decimal values all reach a NumericUpDown, for
            // example 1.5 for the pulse criteria.
            case NumericUpDown u: u.Value = Convert.ToDecimal(v); break;
            case ComboBox c: c.SelectedIndex = (int)v; break;
            case CheckBox k: k.Checked = (bool)v; break;
            case DateTimePicker d: d.Value = (DateTime)v; break;
            case var c: c.Text = (string)v; break;
        }
    }

    // Sets the input, then clicks the button named as the input without its prefix (cboLB_SetX: btnLB_SetX).
    static string Put(Form f, string input, object v)
    {
        Set(f, input, v);
        // SkipWhile drops the leading lowercase prefix. For example, "udSetDutyCyclePerCent"
        // becomes "SetDutyCyclePerCent" and "txtLB_SetAverages" becomes "LB_SetAverages".
        return Do(f, new string(input.SkipWhile(char.IsLower).ToArray()));
    }

    /// <summary>
    /// Recurses depth-first, each child before its own descendants, so buttons nested inside panels
    /// or group boxes of a dialog are found too.
    /// </summary>
    static IEnumerable<Control> All(Control c) => c.Controls.Cast<Control>().SelectMany(x => All(x).Prepend(x));

    // Has the next dialog or message box get edit, then the button with that text.
    static void Answer(string button, Action<Form> edit = null)
    {
        // The Tick event runs on the UI thread, and it keeps firing while a modal dialog runs its
        // own message loop. For that reason Answer must be called before the click that opens the
        // dialog, because that click only returns once the dialog has closed.
        var t = new Timer { Interval = 50 };
        t.Tick += (s, e) =>
        {
            // Until a visible form other than the main one appears, the tick returns and polling
            // goes on every 50 ms.
            var d = Application.OpenForms.Cast<Form>().FirstOrDefault(x => x.Visible && !(x is BelriLia.RgrTest_Tabbed));
            if (d == null) return;
            // The timer is disposed before clicking, so each Answer handles exactly one dialog and
            // cannot catch a later one.
            t.Dispose();
            edit?.Invoke(d);
            All(d).OfType<Button>().First(b => b.Text == button).PerformClick();
        };
        t.Start();
    }

    [Fact]
    public void SensorCountAndList()
    {
        using var f = FormDriver.Start();
        // The count comes from its own button, before the list is built.
        Assert.Equal("2", Do(f, "LB_SensorCount", "lblLB_SensorCount"));
        Do(f, "LB_SensorList", "lstLB_SensorList");
        // Each row holds index, address and serial number in fixed-width columns.
        Assert.Equal(new[] { "  1      5    100231", "  2      9    100587" }, f.Ctl<ListBox>("lstLB_SensorList").Items.Cast<string>());
    }

    [Fact]
    public void SelectingSensorAutoFillsAndClearEmpties()
    {
        using var f = Open(1);
        var opts = f.Ctl<ListBox>("lstOptions").Items;
        Assert.Equal(new[] { "100587", "9", "2", "LB579A" }, new[] { "txtSerNo", "udAddress", "udIndex", "lblCurrMN" }.Select(n => Text(f, n)));
        Assert.Equal(new[] { "Flt Opt = ST_OFF", "Trg Opt = ST_ON", "Rec Out Opt = ST_ON", "Conn type = SMA_TYPE", "Cal & Wty Opt = ST_OFF",
            "Best Match Opt = ST_ON", "Wty Opt Exp = 09/30/26", "Cal Opt Exp = 09/30/26" }, opts.Cast<string>());
        // With auto fill off, selecting row 0 leaves the fields as they were, so the serial number
        // is still row 1's 100587.
        Set(f, "chkAutoFill", false);
        f.Ctl<ListBox>("lstLB_SensorList").SelectedIndex = 0;
        Assert.Equal("100587", Text(f, "txtSerNo"));

        // Clear empties the serial number, sets address and index to -1 and empties the options
        // list.
        Do(f, "Clear", "txtSerNo");
        Assert.Equal(new[] { "", "-1", "-1" }, new[] { "txtSerNo", "udAddress", "udIndex" }.Select(n => Text(f, n)));
        Assert.Empty(opts);
    }

    [Fact]
    public void CloseAllClosesTheForm()
    {
        var f = FormDriver.Start();
        Click(f, "btnCloseAll");
        // No using here: the button itself must close and dispose the form.
        Assert.True(f.IsDisposed);
    }

    /// <summary>
    /// Every case runs against row 1. Cases with one argument expect the default "Success".
    /// </summary>
    [Theory]
    [InlineData("LB_GetAddress_Idx", "9")]
    [InlineData("LB_GetAddress_SN", "9")]
    [InlineData("LB_GetIndex_Addr", "2")]
    [InlineData("LB_GetIndex_SN", "2")]
    [InlineData("LB_GetSerNo_Idx", "100587")]
    [InlineData("LB_GetSerNo_Addr", "100587")]
    [InlineData("LB_GetModelNumber_Idx", "LB579A")]
    [InlineData("LB_GetModelNumber_Addr", "LB579A")]
    [InlineData("LB_GetModelNumber_SN", "LB579A")]
    [InlineData("LB_BlinkLED_Idx")]
    [InlineData("LB_BlinkLED_Addr")]
    [InlineData("LB_BlinkLED_SN")]
    [InlineData("LB_DriverVersion", "2010")]
    [InlineData("LB_AddressConflictExists", "No")]
    [InlineData("LB_InitializeSensor_Idx")]
    [InlineData("LB_InitializeSensor_Addr")]
    [InlineData("LB_InitializeSensor_SN")]
    [InlineData("LB_MeasureCW", "-11.02 dBm")]
    [InlineData("LB_MeasurePulse", Pulse2)]
    public void SelectedSensorCall(string name, string expected = "Success")
    {
        using var f = Open(1);
        Assert.Equal(expected, Do(f, name));
    }

    [Fact]
    public void FirmwareConnectionAndConflictChecks()
    {
        using var f = Open(1);
        // The whole 20-byte buffer is shown, NULs after the version included.
        Assert.Equal("2.08.1", Do(f, "LB_GetFirmwareVersion", "lblVersion").TrimEnd('\0'));
        // Address 9 is row 1's sensor, so it reads "Yes". Serial 100999 is in neither row, so it
        // reads "No". Address 5 is taken by row 0, so moving a sensor there would conflict.
        Set(f, "udLB_IsSensorConnected_Addr", 9);
        Assert.Equal("Yes", Do(f, "LB_IsSensorConnected_Addr"));
        Set(f, "txtLB_IsSensorConnected_SN", "100999");
        Assert.Equal("No", Do(f, "LB_IsSensorConnected_SN"));
        Set(f, "udLB_WillAddressConflict", 5);
        Assert.Equal("Yes", Do(f, "LB_WillAddressConflict"));
    }

    [Fact]
    public void CalDueDateReadsBack()
    {
        using var f = Open(1);
        // The date reads back as two-digit month, day and year. The second Put writes back the
        // start value, and its result is not checked.
        Ok(Put(f, "dtLB_SetCalDueDate", new DateTime(2028, 4, 20)));
        Assert.Equal("04/20/28", Do(f, "LB_GetCalDueDate"));
        Put(f, "dtLB_SetCalDueDate", new DateTime(2025, 11, 1));
    }

    [Fact]
    public void AddressChangesByIndexSerialAndAddress()
    {
        using var f = Open(0);   // each asks to reconnect the sensor, then checks the new address
        Set(f, "udLB_SetAddress_Idx_Address", 20);
        // Each address call shows a message box and blocks, so Answer is armed before every click.
        Answer("OK");
        Ok(Do(f, "LB_SetAddress_Idx"));
        Set(f, "udLB_SetAddress_SN_Addr", 30);
        Answer("OK");
        Ok(Do(f, "LB_SetAddress_SN"));
        // After the second call the sensor sits at address 30. ChangeAddress finds it there and
        // moves it back to its start address 5.
        Set(f, "udAddress", 30);
        Set(f, "udLB_ChangeAddress_NewAddress", 5);
        Answer("OK");
        Ok(Do(f, "LB_ChangeAddress"));
    }

    [Fact]
    public void NonNumericFrequencyOrAveragesIsNotSent()
    {
        using var f = Open(0);
        var before = Do(f, "LB_GetAverages", "txtLB_GetAverages");
        Set(f, "txtLB_SetAverages", "abc");
        // "abc" is not numeric, so the call reports Failed and the input is left as typed. The
        // unchanged averages on the next line show that nothing was sent.
        Assert.Equal(("Failed", "abc"), (Do(f, "LB_SetAverages"), Text(f, "txtLB_SetAverages")));
        Assert.Equal(before, Do(f, "LB_GetAverages", "txtLB_GetAverages"));
        Set(f, "txtLB_SetFrequency", "abc");
        Assert.Equal("Failed", Do(f, "LB_SetFrequency"));
    }

    [Theory]
    [InlineData("LB_MeasureCW", "-11.02 dBm")]
    [InlineData("LB_MeasurePulse", Pulse2)]
    public void ContinuousMeasurementUpdatesOnTimer(string name, string expected)
    {
        using var f = Open(1);
        var l = f.Ctl<Label>("lbl" + name);
        // The "-" marker lets the loop tell when the form's timer has written a reading.
        l.Text = "-";
        Set(f, "cb" + name, true);
        // Pumps messages so that timer can tick, for up to 200 × 10 ms, about 2 s. If no reading
        // comes, the assert fails on "-".
        for (int i = 0; i < 200 && l.Text == "-"; i++) { Application.DoEvents(); System.Threading.Thread.Sleep(10); }
        // The checkbox is turned off before asserting, so no more updates overwrite the label.
        Set(f, "cb" + name, false);
        Assert.Equal(expected, l.Text);
    }

    [Fact]
    public void BurstMeasurementAndItsExternalTriggerFailure()
    {
        using var f = Open(1);   // 500 us from 500 us on: a quarter of the time at the pulse top
        // Trigger-in index 0 is used here, so the burst measures without waiting for a trigger.
        Put(f, "cboSetTTLTriggerInEnabled", 0);
        Do(f, "LB_MeasureBurst_DBM", "lblBurstPeak");
        // Peak is the pulse top at -5.0 and min is the -70.0 floor. The average is the 25 % duty
        // value at about -11.02, shown with more digits.
        Assert.Equal(new[] { "-5.0", "-11.02059", "-70.0" }, new[] { "lblBurstPeak", "lblBurstAvg", "lblBurstMin" }.Select(n => Text(f, n)));
        Set(f, "chkBurstTrigExt", true);
        // With the external trigger checked, the burst measurement shows Error.
        Assert.Equal("Error", Do(f, "LB_MeasureBurst_DBM", "lblBurstPeak"));
    }

    [Fact]
    public void ReadingsFollowOffsetAndUnits()
    {
        using var f = Open(0);
        Put(f, "udLB_SetOffset", 3);
        Assert.Equal("3.000 dB :Success", Do(f, "LB_GetOffset"));
        Put(f, "cboLB_SetOffsetEnabled", 1);
        // Enabling the 3 dB offset lifts CW from 0.00 to 3.00 dBm.
        Assert.Equal("3.00 dBm", Do(f, "LB_MeasureCW"));
        Ok(Put(f, "cboLB_SetMeasurementPowerUnits", 6));
        Assert.Equal("Units = W", Do(f, "LB_GetMeasurementPowerUnits"));
        // 3 dBm is 10^0.3 mW ≈ 1.995263 mW, which is 1.995263E-003 W.
        Assert.Equal("1.995263E-003 W", Do(f, "LB_MeasureCW"));
        // Units, offset enable and offset are put back in reverse order.
        Put(f, "cboLB_SetMeasurementPowerUnits", 0);
        Put(f, "cboLB_SetOffsetEnabled", 0);
        Put(f, "udLB_SetOffset", 0);
    }

    /// <summary>
    /// Index 1 turns each setting on. The Get-named button must read it back. Recorder out formats
    /// its text with a different spacing.
    /// </summary>
    [Theory]
    [InlineData("LB_SetAntiAliasing")]
    [InlineData("SetAutoPulseEnabled")]
    [InlineData("SetDutyCycleEnabled")]
    [InlineData("LB_SetOffsetEnabled")]
    [InlineData("LB_SetResponseEnabled")]
    [InlineData("SetTTLTriggerInEnabled")]
    [InlineData("SetTTLTriggerInInverted")]
    [InlineData("SetTTLTriggerOutEnabled")]
    [InlineData("SetTTLTriggerOutInverted")]
    [InlineData("SetRecorderOutEnabled", "ST_ON : Success")]
    public void OnOffSettingReadsBack(string set, string expected = "ST_ON: Success")
    {
        using var f = Open(0);
        Ok(Put(f, "cbo" + set, 1));
        // Replace turns each name into its getter, for example "SetTTLTriggerInEnabled" into
        // "GetTTLTriggerInEnabled".
        Assert.Equal(expected, Do(f, set.Replace("Set", "Get")));
        Put(f, "cbo" + set, 0);
    }

    [Theory]
    [InlineData("udLB_SetPulseCriteria", 1.5, 3, "1.500 : Success")]
    [InlineData("udSetDutyCyclePerCent", 25, 100, "25.000% :Success")]
    [InlineData("udLB_SetCWReference", -10, 0, "-10.000 DBM: Success")]
    [InlineData("udSetTTLTriggerInTimeOut", 250, 1000, "250 msec :Success")]
    [InlineData("txtLB_SetFrequency", "2e9", "1e9", "2000000000.00")]
    [InlineData("txtLB_SetAverages", " 08", "16", "8")]
    public void ValueSettingReadsBack(string input, object value, object start, string expected)
    {
        using var f = Open(0);
        // The prefix "ud" is 2 characters and "txt" is 3. Text inputs read back into a txt box,
        // and the others into their label. " 08" reads back as "8", and "2e9" reads back as
        // "2000000000.00".
        string set = input.Substring(input[0] == 'u' ? 2 : 3), get = set.Replace("Set", "Get");
        Ok(Put(f, input, value));
        Assert.Equal(expected, Do(f, get, input.StartsWith("txt") ? "txt" + get : null));
        Put(f, input, start);
    }

    [Fact]
    public void RecorderOutSetupReadsBack()
    {
        using var f = Open(0);
        Set(f, "udSetRecorderOutSetup_Zero", -30);
        Set(f, "udSetRecorderOutSetup_One", 10);
        Ok(Do(f, "SetRecorderOutSetup"));
        // Zero and One read back with units DBM. The next Set calls restore -40 and 20.
        Assert.Equal("-30.000 :10.000 :DBM: Success", Do(f, "GetRecorderOutSetup"));
        Set(f, "udSetRecorderOutSetup_Zero", -40);
        Set(f, "udSetRecorderOutSetup_One", 20);
        Do(f, "SetRecorderOutSetup");
    }

    [Fact]
    public void LimitsReadBackAndDecidePassFail()
    {
        using var f = Open(0);   // CW 0.00 dBm, pulse 10.00 dBm
        // Index 1 reads back as SINGLE_SIDED. Index 2 is used for the double-sided check, and
        // index 0 is written back at the end.
        string Style(int i) { Set(f, "cboLB_SetLimitEnabled_State", i); return Do(f, "LB_SetLimitEnabled", "lblLB_SetLimitEnabled_Rslt"); }
        // With these checked, CW and pulse readings get "- PASS" or "- FAIL" appended.
        Set(f, "ckCWPF", true);
        Set(f, "ckPulsePF", true);
        Set(f, "udSetSingleSidedLimit", -10);
        // Rule index 2 reads back as PASS_GT. CW 0.00 is greater than -10, so it passes.
        Set(f, "cboSetSingleSidedLimit_Rule", 2);
        Ok(Do(f, "SetSingleSidedLimit"));
        Assert.Equal("-10.00 DBM:  PASS_GT", Do(f, "LB_GetSingleSidedLimit", "lblGetSingleSidedLimit"));
        Ok(Style(1));
        Assert.Equal("SINGLE_SIDED", Do(f, "LB_GetLimitEnabled", "lblLB_GetLimitEnabled_State"));
        Assert.Equal("0.00 dBm - PASS", Do(f, "LB_MeasureCW"));

        Set(f, "udLB_SetDoubleSidedLimit_Lower", 1);
        Set(f, "udLB_SetDoubleSidedLimit_Upper", 5);
        // Rule 0 is PASS_BETWEEN_EXC over 1 to 5 dBm. CW 0.00 and pulse 10.00 both fall outside,
        // so both fail once Style(2) takes effect.
        Set(f, "cboLB_SetDoubleSidedLimit_Rule", 0);
        Ok(Do(f, "SetDoubleSidedLimit", "lblLB_SetDoubleSidedLimit"));
        Assert.Equal("LL: 1.00  UL: 5.00  DBM  : PASS_BETWEEN_EXC", Do(f, "GetDoubleSidedLimit"));
        Style(2);
        Assert.Equal("0.00 dBm - FAIL", Do(f, "LB_MeasureCW"));
        Assert.EndsWith("DC=10.00%, - FAIL", Do(f, "LB_MeasurePulse"));
        Style(0);
    }

    [Fact]
    public void PulseReferenceDialogOkWritesCancelDoesNot()
    {
        using var f = Open(0);
        // 99 is never written, so it shows whether the dialog was seen at all.
        decimal seen = 99;   // the pulse reference the dialog opens with
        void Ref(string button, int v) => Answer(button, d =>
        {
            seen = d.Ctl<NumericUpDown>("udPulse").Value;
            foreach (var n in new[] { "udPulse", "udPeak", "udAvg", "udDC" }) Set(d, n, v);
        });
        Ref("OK", 7);
        Ok(Do(f, "LB_SetPulseReference"));
        // The Cancel dialog opens showing 7 from the first OK. The third dialog still opens with
        // 7, which proves Cancel wrote nothing. Its OK then writes 0 back.
        Ref("Cancel", 1);
        Assert.Equal("Cancelled", Do(f, "LB_SetPulseReference"));
        Assert.Equal(7m, seen);
        Ref("OK", 0);
        Do(f, "LB_SetPulseReference");
        Assert.Equal(7m, seen);
    }

    [Fact]
    public void ResponseDialogOkWritesCancelDoesNot()
    {
        using var f = Open(0);   // at 1 GHz with the response on, CW reads the response there
        void Resp(string button, params double[] pts) => Answer(button, d =>
        {
            var g = d.Ctl<DataGridView>("dgvResponse");
            g.Rows.Clear();
            // pts holds frequency and value pairs, one grid row per pair.
            for (int i = 0; i < pts.Length; i += 2) g.Rows.Add(pts[i], pts[i + 1]);
        });
        Put(f, "txtLB_SetFrequency", "1e9");
        Put(f, "cboLB_SetResponseEnabled", 1);
        // At 1 GHz, interpolating linearly in frequency between -2 dB at 0.5 GHz and -3 dB at 2
        // GHz gives -2 - 0.5/1.5 ≈ -2.33. CW 0.00 then reads -2.33 dBm.
        Resp("OK", 5e8, -2, 2e9, -3);
        Ok(Do(f, "LB_SetResponse"));
        Assert.Equal("-2.33 dBm", Do(f, "LB_MeasureCW"));
        Resp("Cancel", 1e9, -9);
        Assert.Equal("Cancelled", Do(f, "LB_SetResponse"));
        Assert.Equal("-2.33 dBm", Do(f, "LB_MeasureCW"));
        // These points restore the starting response table.
        Resp("OK", 50e6, 0, 1e9, -0.3, 6e9, -1.2);
        Do(f, "LB_SetResponse");
        Put(f, "cboLB_SetResponseEnabled", 0);
    }

    [Fact]
    public void CallsNamingNoConnectedSensorFail()
    {
        using var f = FormDriver.Start();   // nothing selected: address and index -1
        // Failures show different texts depending on the button: Failed, Error, "Error on get..."
        // or "Error - " plus the call name.
        Assert.Equal("Failed", Do(f, "LB_GetIndex_Addr"));
        Assert.Equal("Failed", Do(f, "LB_MeasureCW"));
        Assert.Equal("Failed", Do(f, "LB_GetLimitEnabled", "lblLB_GetLimitEnabled_Rslt"));
        Assert.Equal("Failed", Do(f, "GetTTLTriggerInTimeOut"));
        Assert.Equal("Error", Do(f, "LB_MeasureBurst_DBM", "lblBurstPeak"));
        Assert.Equal("Error on get...", Do(f, "LB_SetPulseReference"));
        Assert.Equal("Error - PP_GetPulseEdgesPosition", Do(f, "PP_GetPulseEdgesPosition", "lblPulseEdgesPos"));
        Assert.Equal("Error - PP_GetPulseEdgesTime", Do(f, "PP_GetPulseEdgesTime", "lblPulseEdgesTime"));
    }
}
