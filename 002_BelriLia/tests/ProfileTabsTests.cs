// Pages PP Setup, Get Trace, PP Markers, PP Gates, Options, Diag on the stand-in's sensor 1 (addr 5, SN 100231):
// 10 dBm pulses, 10 us every 100 us; 500-point traces starting 10 % of the sweep before a rising edge.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using LB = VB_NET_Example.LB2_Declarations;

/// <summary>
/// Each test builds a fresh form and talks to the sensor at address 5. It changes that sensor's
/// settings both through the form and through the LB calls. Dispose runs after every test, so a
/// test never depends on what an earlier one left behind.
/// </summary>
public class ProfileTabsTests : IDisposable
{
    /// <summary>
    /// The folder name is unique to each test instance: the "N" format writes the Guid as 32 hex
    /// digits with no dashes. Dispose deletes the folder together with any log file in it.
    /// </summary>
    readonly string dir = Path.Combine(Path.GetTempPath(), "diaglog" + Guid.NewGuid().ToString("N"));
    /// <summary>
    /// This stays null in tests that write no log, so Dispose skips the file delete.
    /// </summary>
    string file; // a log file, named the form's way: dir + "\\" + name
    /// <summary>
    /// The exact text of one diagnostic reading. It is compared whole against a list entry and as
    /// the ending of every log file line.
    /// </summary>
    const string Diag = "51.250   1.500   2510   2490   2475   2480   50.750   1.500   30211   30187   1200   1180";

    /// <summary>
    /// Address, index and serial number are filled in before any button is clicked, because every
    /// test's calls and file names read them. Ctl throws unless exactly one control has the name.
    /// </summary>
    static Form Open()
    {
        var f = FormDriver.Start();
        f.Ctl<NumericUpDown>("udAddress").Value = 5;
        f.Ctl<NumericUpDown>("udIndex").Value = 1;
        f.Ctl<Control>("txtSerNo").Text = "100231";
        return f;
    }


    static void Set(Form f, string btn, string input, decimal v)
    {
        // A combo box gets v as an item index, so 5 selects the sixth entry. Any other input must
        // be a NumericUpDown, or the cast in Ctl throws. Click then brings the button's tab
        // forward and presses it.
        if (f.Ctl<Control>(input) is ComboBox cb) cb.SelectedIndex = (int)v; else f.Ctl<NumericUpDown>(input).Value = v;
        Click(f, btn);
    }

    // Sweep 500 us from -50 us, one point per us: pulses start at points 50, 150, 250, 350, 450.
    static void Prepare(Form f)
    {
        // All three settings go through the form's own buttons, so each later test starts from the
        // same sweep and trigger.
        Set(f, "btnPP_SetSweepTime", "cboSetSweepTime", 5);
        Set(f, "btnSetSweepDelayMode", "cboSetSweepDelayMode", 0);
        Set(f, "btnPP_SetTriggerSoure", "cboPP_SetTriggerSoure", 0);
    }

    // Removes log files; puts back sensor 1's starting settings (the stand-in is shared by all tests).
    public void Dispose()
    {
        // The test's log file is deleted first, then the folder and anything else in it.
        if (file != null) File.Delete(file);
        if (Directory.Exists(dir)) Directory.Delete(dir, true);
        // Sensor 5 is reset directly through LB rather than through the form, whose controls are
        // already gone. The next test starts from these values whatever this one changed.
        LB.PP_SetSweepTime(5, 300); LB.PP_SetSweepDelay(5, 0); LB.PP_SetSweepDelayMode(5, 0);
        LB.PP_SetTraceAvgs(5, 1); LB.PP_SetAvgMode(5, LB.AVG_MODE.AVG_OFF); LB.PP_SetTriggerLevel(5, -20);
        LB.PP_SetTriggerSoure(5, LB.TRIGGER_SOURCE.INT_AUTO_LEVEL); LB.PP_SetFilter(5, LB.FLT_CO_FREQ.FLT_1MHZ);
        LB.PP_SetPoles(5, LB.FLT_POLES.ONE_POLE); LB.PP_SetTriggerOut(5, LB.TRIGGER_OUT_MODE.TRG_OUT_DISABLED);
        LB.PP_SetTimeOut(5, 1000);
    }

    // Runs act while a timer answers each modal dialog it opens with OK; returns the dialogs' messages.
    static string Answer(Form main, Action act)
    {
        // Text from every dialog answered during act is joined in the order the dialogs were
        // found.
        var seen = "";
        // A WinForms timer ticks on the UI thread only while a message loop runs. During act that
        // loop is the modal dialog's own loop, so the tick fires while the dialog is open.
        using var t = new Timer { Interval = 50 };
        t.Tick += (s, e) =>
        {
            // ToList takes a snapshot first, because closing a dialog changes
            // Application.OpenForms while it is being walked.
            foreach (var d in Application.OpenForms.Cast<Form>().Where(d => d != main && d.Modal).ToList())
            {
                // Reads the private msgbox_text field by reflection when the dialog type has one
                // and it is not null. Otherwise it takes the window caption.
                seen += d.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance)?.GetValue(d) ?? d.Text;
                // A folder dialog gets its first node selected, so that OK returns a path.
                foreach (var tv in All(d).OfType<TreeView>()) tv.SelectedNode = tv.Nodes[0]; // first folder
                var ok = All(d).OfType<Button>().FirstOrDefault(b => b.Text == "OK");
                // Dialogs with no button labelled OK are simply closed.
                if (ok != null) ok.PerformClick(); else d.Close();
            }
        };
        // If act throws, Stop is skipped, but the using declaration still disposes the timer.
        t.Start(); act(); t.Stop();
        return seen;
    }

    /// <summary>
    /// Walks depth first and yields each control before its own descendants.
    /// </summary>
    static IEnumerable<Control> All(Control c) => c.Controls.Cast<Control>().SelectMany(x => All(x).Prepend(x));

    /// <summary>
    /// Messages are pumped every 10 ms until done() holds or ms milliseconds pass. done() is
    /// checked once more at the end, so a change at the deadline still counts. Tests call it with
    /// 400 ms and expect false to show that nothing changed.
    /// </summary>
    static bool Pump(Func<bool> done, int ms = 3000)
    {
        for (var end = DateTime.Now.AddMilliseconds(ms); !done() && DateTime.Now < end; System.Threading.Thread.Sleep(10))
            Application.DoEvents();
        return done();
    }

    [Fact]
    public void PPSetup_EachSettingIsSetThenGot()
    {
        using var f = Open();
        // The sensor is initialised before the trace length and the settings are read.
        Click(f, "btnPPInitializeSensor_Addr");
        Assert.Equal("Success", Text(f, "lblPPInitializeSensor_Addr"));
        Click(f, "btnPP_GetTraceLength");
        Assert.Equal("500 : Success", Text(f, "lblPP_GetTraceLength"));
        // Maps a button name to its label. "btnPP_SetSweepTime" loses "btn" and becomes
        // "PP_SetSweepTime", then "SetSweepTime", giving "lblSetSweepTime". "btnPP_SetSweepDelay"
        // has no "PP_SetSweepT" and keeps its prefix.
        string L(string b) => Text(f, "lbl" + b.Substring(3).Replace("PP_SetSweepT", "SetSweepT"));
        // Each row holds: set button, input, value (a combo index or a number), get button, and
        // the get label's expected text.
        foreach (var (set, input, v, get, shown) in new[] {
            ("btnPP_SetSweepTime", "cboSetSweepTime", 3m, "btnGetSweepTime", "100 usec : Success"),
            ("btnPP_SetSweepDelay", "udPP_SetSweepDelay_Delay", 2500m, "btnPP_GetSweepDelay", "2500 : Success"),
            ("btnSetSweepDelayMode", "cboSetSweepDelayMode", 1m, "btnGetSweepDelayMode", "ON : Success"),
            ("btnPP_SetTraceAvgs", "udPP_SetTraceAvgs_Avgs", 8m, "btnPP_GetTraceAvgs", "8 : Success"),
            ("btnPP_SetAvgMode", "cboPP_SetAvgMode", 1m, "btnPP_GetAvgMode", "AVG_LINEAR : Success"),
            ("btnPP_SetTriggerLevel", "udPP_SetTriggerLevel_Level", -12.5m, "btnPP_GetTriggerLevel", "-12.500 dBm : Success"),
            ("btnPP_SetTriggerSoure", "cboPP_SetTriggerSoure", 1m, "btnPP_GetTriggerSoure", "INT_LEVEL : Success"),
            ("btnPP_SetFilter", "cboPP_SetFilter", 4m, "btnPP_GetFilter", "FLT_10MHZ : Success"),
            ("btnPP_SetPoles", "cboPP_SetPoles", 1m, "btnPP_GetPoles", "TWO_POLES : Success"),
            ("btnPP_SetTriggerOut", "cboPP_SetTriggerOut", 2m, "btnPP_GetTriggerOut", "Success: TRG_OUT_DURING_SWEEP"),
            ("btnPP_SetTimeOut", "udPP_SetTimeOut", 2500m, "btnPP_GetTimeOut", "2500") })
        {
            Set(f, set, input, v);
            Click(f, get);
            // Both labels are compared as one tuple. The time-out row's set label shows the value
            // "2500" rather than "Success".
            Assert.Equal((set.EndsWith("TimeOut") ? "2500" : "Success", shown), (L(set), L(get)));
        }
    }

    [Fact]
    public void Trace_SweepIsListedAndCopied()
    {
        using var f = Open();
        Prepare(f);
        Click(f, "btnPP_GetTrace");
        // The expected text matches the form's own wording and spelling exactly.
        Assert.Equal("Sweep taken at addr 5 array sized to 500 points and 500 points were retrived", Text(f, "lblPP_GetTrace"));
        var list = f.Ctl<ListBox>("lstPP_GetTrace").Items;
        // The list holds 501 items, and item i+1 shows point i. So list[50] is point 49 on the
        // floor and list[51] is point 50, where the first pulse starts.
        Assert.Equal((501, "    49     -70.000", "    50      10.000"), (list.Count, list[50], list[51]));
        Click(f, "btnCopy");
        var lines = Clipboard.GetText().Split('\n');
        // On the clipboard, line i is point i, with no extra leading line.
        Assert.Equal((501, "49\t-70"), (lines.Length, lines[49]));
        // Only the prefix is checked, since the copied value carries more digits than the list's
        // three decimals.
        Assert.StartsWith("50\t10.00000004", lines[50]);
    }

    [Fact]
    public void FailedSweep_TraceErrorAndDiagErrorCount()
    {
        using var f = Open();
        Prepare(f);
        // Trigger index 2 makes the sweep fail, and the form then shows a dialog with the result
        // and length.
        Set(f, "btnPP_SetTriggerSoure", "cboPP_SetTriggerSoure", 2); // EXT_TTL while TTL trigger-in is disabled
        Assert.Equal("Result = 0, Lenght = 500", Answer(f, () => Click(f, "btnPP_GetTrace")));
        Assert.Equal("Unable to take a sweep and get the trace from addr 5", Text(f, "lblPP_GetTrace"));
        // Only one item is left, so no points were listed.
        Assert.Single(f.Ctl<ListBox>("lstPP_GetTrace").Items);
        Click(f, "cmdDiagSweep");
        Assert.Equal(("Error: 1", ""), (Text(f, "lblDiagSweepFail"), Text(f, "lblDiagSweepPass")));
    }

    [Fact]
    public void Markers_PeaksMovesPositionsAndEdges()
    {
        using var f = Open();
        Prepare(f);
        // Index 0 makes the copy to the analysis trace report Failed. Index 3 below then succeeds.
        f.Ctl<NumericUpDown>("udPP_GetPeaks_Idx_PkCrit_Mkrs").Value = 0; // a pulse criteria the driver refuses
        Click(f, "btnPP_CurrTrace2AnalysisTrace_Mrks");
        Assert.Equal("Failed", Text(f, "lblPP_CurrTrace2AnalysisTrace_Mrks"));
        f.Ctl<NumericUpDown>("udPP_GetPeaks_Idx_PkCrit_Mkrs").Value = 3;
        Click(f, "btnPP_CurrTrace2AnalysisTrace_Mrks");
        Assert.Equal("Success", Text(f, "lblPP_CurrTrace2AnalysisTrace_Mrks"));
        Click(f, "btnPP_GetAnalysisTraceLength");
        Assert.Equal("500 : Success", Text(f, "lblPP_GetAnalysisTraceLength"));
        foreach (var p in new[] { "Idx", "Val" })
        {
            // Both peak buttons must find the same five pulses, at points 50 to 450.
            Click(f, p == "Idx" ? "btnPP_GetPeaks_Idx" : "btnPP_GetPeaksFromTr_Val");
            var pk = f.Ctl<ListBox>("lstPP_GetPeaks_" + p).Items;
            Assert.Equal(("Count = 5", "    50     10.00 dBm", "   450     10.00 dBm"), (Text(f, $"lblPP_GetPeaks_{p}_Count"), pk[0], pk[4]));
        }
        // Marker 0 moves; the pulses are identical, so there is no higher or lower one.
        foreach (var b in new[] { "ToLastPk", "PrevPk", "ToPk", "ToFirstPk", "ToLowestPk", "NextPk", "PkHigher", "PkLower" })
            Click(f, "btnPP_Marker" + b);
        string L(string b) => Text(f, "lblPP_Marker" + b);
        Assert.Equal(("Idx = 450  10.0 dBm  400.0E+00", "Idx = 350  10.0 dBm  300.0E+00", "Idx = 150  10.0 dBm  100.0E+00"), (L("ToLastPk"), L("PrevPk"), L("NextPk")));
        Assert.All(new[] { L("ToPk"), L("ToFirstPk"), L("ToLowestPk") }, s => Assert.StartsWith("Idx = 50  10.0 dBm  ", s));
        Assert.Equal(("Failed", "Failed"), (L("PkHigher"), L("PkLower")));
        // Marker 1 in delta mode at point 49 (-1 us, floor), against marker 0 at point 150 (100 us).
        f.Ctl<NumericUpDown>("udMkrIdx").Value = 1;
        // Mode index 2 puts marker 1 in MKR_DELTA.
        Set(f, "btnPP_SetMarkerMode", "cboPP_SetMarkerMode", 2);
        Click(f, "btnPP_GetMarkerMode");
        Set(f, "btnSetGetMarkerPosition", "udSetGetMarkerPosition", 49);
        foreach (var b in new[] { "btnGetMarkerPosition", "btnPP_GetMarkerPositionTime", "btnGetMarkerAmp", "btnGetMarkerDeltaAmp", "btnGetDeltaMarkerTime" })
            Click(f, b);
        // Marker 1 at point 49 reads -70.0 dBm at -1 us. Its delta against marker 0 at point 150
        // (10 dBm, 100 us) is -70 - 10 = -80 dBm, and its delta time is -1 - 100 = -101 us.
        Assert.Equal(new[] { "Success", "MKR_DELTA", "Success", "49  -70.0", "-1.00 usec:   -70.0", "-70.0 dBm", "-80.0 dBm", "-101.00 usec:   -80.0" },
            new[] { "lblPP_SetMarkerMode", "lblPP_GetMarkerMode", "lblSetGetMarkerPosition", "lblGetMarkerPosition", "lblGetMarkerTime",
                    "lblGetMarkerAmp", "lblGetMarkerDeltaAmp", "lblGetDeltaMarkerTime" }.Select(n => Text(f, n)));
        // The last valid point is 499.
        Set(f, "btnSetGetMarkerPosition", "udSetGetMarkerPosition", 500); // past the 500-point analysis trace
        Assert.Equal("Failed", Text(f, "lblSetGetMarkerPosition"));
        // Marker 1 goes back to mode index 0 before the edges are read.
        Set(f, "btnPP_SetMarkerMode", "cboPP_SetMarkerMode", 0);
        // Edges of the first pulse at 50 % of the top: points 50 to 59, 0 to 9 us.
        Click(f, "btnPP_GetPulseEdgesPosition");
        Click(f, "btnPP_GetPulseEdgesTime");
        // Points 50 to 59 sit 0 to 9 us after the sweep's zero time.
        Assert.Equal(("Left: 50    Right: 59", "Left: 0.000usec    Right: 9.000usec"), (Text(f, "lblPulseEdgesPos"), Text(f, "lblPulseEdgesTime")));
    }

    [Fact]
    public void Gates_FirstPulseOvershootAndPower()
    {
        using var f = Open();
        Prepare(f);
        // The gate readings are taken only after the copy to the analysis trace reports Success.
        Click(f, "btnPP_CurrTrace2AnalysisTrace");
        Assert.Equal("Success", Text(f, "lblPP_CurrTrace2AnalysisTrace"));
        Click(f, "btnPP_GetGateOverShoot");
        Click(f, "btnPP_GetGatePulsePower");
        Assert.Equal(("Success: 0.000 dB", "Success: 10.000 dB"), (Text(f, "lblPP_GetGateOverShoot"), Text(f, "lblPP_GetGatePulsePower")));
    }

    [Fact]
    public void Options_FactoryCallsRefusedAndShownFailed()
    {
        using var f = Open();
        // With this password the form passes each request on. The Failed labels therefore come
        // from the sensor's answer, not from the form's checks.
        f.Ctl<Control>("txtPassWord").Text = "1234";
        foreach (var o in new[] { "RecorderOutOption", "BestMatchOpt", "TriggerOpt", "FilterOpt", "ModelNumber" })
        {
            Set(f, "btnLB_Set" + o, "cboLB_Set" + o, 1);
            Assert.Equal("Failed", Text(f, "lblLB_Set" + o));
        }
        f.Ctl<Control>("txtLB_SetSerialNumber").Text = "100999";
        // Setting the serial number reports failure through a dialog as well as through its label.
        Assert.Equal("Error occurred while setting the serial number...", Answer(f, () => Click(f, "btnLB_SetSerialNumber")));
        Assert.Equal("Failed", Text(f, "lblLB_SetSerialNumber"));
    }

    [Fact]
    public void Options_BadPasswordOrSerialStoppedByForm()
    {
        using var f = Open();
        f.Ctl<ComboBox>("cboLB_SetFilterOpt").SelectedIndex = 1;
        f.Ctl<Control>("txtLB_SetSerialNumber").Text = "12345";
        f.Ctl<Control>("txtPassWord").Text = "abc";
        // A bad password stops both calls with a dialog before anything is sent.
        Assert.Equal("Invalid password", Answer(f, () => Click(f, "btnLB_SetFilterOpt")));
        Assert.Equal("Invalid password...enter password and retry!", Answer(f, () => Click(f, "btnLB_SetSerialNumber")));
        f.Ctl<Control>("txtPassWord").Text = "1234";
        // "12345" has only five characters. Next, the five-character txtSerNo blocks the filter
        // option too.
        Assert.StartsWith("Serial number must be exactly 6 characters...\n", Answer(f, () => Click(f, "btnLB_SetSerialNumber")));
        f.Ctl<Control>("txtSerNo").Text = "10023";
        Assert.StartsWith("Serial number must be exactly 6 characters...re-enter", Answer(f, () => Click(f, "btnLB_SetFilterOpt")));
        // Both labels stay empty, because no call was made.
        Assert.Equal(("", ""), (Text(f, "lblLB_SetFilterOpt"), Text(f, "lblLB_SetSerialNumber")));
    }

    [Fact]
    public void Diag_CWReadingListedThenCleared()
    {
        using var f = Open();
        Click(f, "btnLB_DiagCW");
        var list = f.Ctl<ListBox>("lstDiagRslt").Items;
        // Items is a live collection, so the same reference shows the list being cleared below.
        Assert.Equal(new object[] { Diag }, list.Cast<object>());
        Click(f, "btnClrDiagList");
        Assert.Empty(list);
    }

    [Fact]
    public void Diag_LogFileNamedBrowsedOverwrittenOrAppended()
    {
        using var f = Open();
        // The first folder in the browse dialog gives the Desktop path.
        Assert.Equal("Browse For Folder", Answer(f, () => Click(f, "btnBrowse"))); // picks the dialog's first folder
        Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), Text(f, "txtPath"));
        f.Ctl<Control>("txtPath").Text = Directory.CreateDirectory(dir).FullName;
        Click(f, "btnNewDefault");
        // The name is the serial number followed by a date and a time.
        Assert.Matches(@"^100231_20\d{6}_\d{6}\.txt$", Text(f, "txtFileName"));
        file = dir + "\\" + Text(f, "txtFileName");
        f.Ctl<CheckBox>("chkLog2File").Checked = true;
        Click(f, "btnLB_DiagCW");
        Click(f, "btnLB_DiagCW");
        // In the default mode each reading overwrites the file, so two clicks leave one line.
        Assert.Single(File.ReadAllLines(file));
        f.Ctl<RadioButton>("rbAppend").Checked = true;
        Click(f, "btnLB_DiagCW");
        var lines = File.ReadAllLines(file);
        Assert.Equal(2, lines.Length);
        // An appended line holds a date, a time and the reading, separated by tabs.
        Assert.Matches(@"^20\d\d/\d\d/\d\d\t[\d:.]+\t" + Diag + "$", lines[1]);
    }

    [Fact]
    public void Diag_ContinuousReadingsUntilUnchecked()
    {
        file = Directory.CreateDirectory(dir).FullName + "\\diag.txt";
        // The old line must be gone afterwards, even though append mode is set.
        File.WriteAllText(file, "old run\n");
        using var f = Open();
        f.Ctl<Control>("txtPath").Text = dir;
        f.Ctl<Control>("txtFileName").Text = "diag.txt";
        f.Ctl<CheckBox>("chkLog2File").Checked = true;
        f.Ctl<RadioButton>("rbAppend").Checked = true;
        f.Ctl<NumericUpDown>("udAverages").Value = 200; // 100 ms period
        var list = f.Ctl<ListBox>("lstDiagRslt").Items;
        var box = f.Ctl<CheckBox>("chkContinuousDiag");
        box.Checked = true;
        // This waits up to three seconds for at least three readings.
        Assert.True(Pump(() => list.Count >= 3));
        box.Checked = false;
        var n = list.Count;
        Assert.False(Pump(() => list.Count > n, 400));
        // The run's first reading overwrites the file; each later one appends.
        var lines = File.ReadAllLines(file);
        // The file has exactly as many lines as readings, which proves the old line was
        // overwritten.
        Assert.Equal(n, lines.Length);
        Assert.All(lines, l => Assert.EndsWith(Diag, l));
    }

    [Fact]
    public void Diag_RawBuffersListedAndCopied()
    {
        using var f = Open();
        Click(f, "btnLB_DiagGetRawBuff");
        var list = f.Ctl<ListBox>("lstRawBuff").Items;
        // There are two buffers of 126 values, listed one after the other.
        Assert.Equal((252, "2048", "2173", "2048", "1923"), (list.Count, list[0], list[125], list[126], list[251]));
        var clip = Clipboard.GetText().Split('\n');
        Assert.Equal(new[] { "126", "1", "2048", "2173", "126", "2", "2048", "1923", "" },
        new[] { 0, 1, 2, 127, 128, 129, 130, 255, 256 }.Select(i => clip[i]));
        Click(f, "btnClearRawBuff");
        Assert.Empty(list);
    }

    [Fact]
    public void Diag_SweepsSingleAndContinuousCounted()
    {
        using var f = Open();
        Set(f, "btnPP_SetTriggerSoure", "cboPP_SetTriggerSoure", 0);
        Click(f, "cmdDiagSweep");
        Assert.Equal("Success: 1", Text(f, "lblDiagSweepPass"));
        f.Ctl<RadioButton>("rbDiagCont").PerformClick();
        // Choosing continuous resets both counters and disables the single-sweep button.
        Assert.Equal((" - success: 0", " - error: 0", false), (Text(f, "lblDiagSweepPass"), Text(f, "lblDiagSweepFail"), f.Ctl<Button>("cmdDiagSweep").Enabled));
        // This waits for the pass label to read "Success: 2".
        Assert.True(Pump(() => Text(f, "lblDiagSweepPass") == "Success: 2"));
        f.Ctl<RadioButton>("rbDiagSgl").PerformClick();
        var shown = Text(f, "lblDiagSweepPass");
        // Going back to single stops the sweeps: the label stays frozen and the button is enabled
        // again.
        Assert.False(Pump(() => Text(f, "lblDiagSweepPass") != shown, 400));
        Assert.True(f.Ctl<Button>("cmdDiagSweep").Enabled);
    }
}
