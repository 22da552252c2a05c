' Jobs of the "Index & Address Functions" tab and the sensor list, on the stand-in's two sensors:
' index 1 at address 5 with serial 100231 (LB480A), index 2 at address 9 with serial 100587 (LB579A).
Public Class IndexAddressTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance of the test class for each test, so every test gets its own
    ''' form. The sensors themselves are not rebuilt per test, which is why tests that change an
    ''' address or date set it back.
    ''' </summary>
    Private ReadOnly form As New RgrTest_Tabbed()

    ''' <summary>
    ''' The constructor fills the sensor list and selects its first entry, so each test starts with
    ''' sensor 1 (index 1, address 5, serial 100231) as the current device. Without the list click,
    ''' udIndex, udAddress and txtSerNo would not name a sensor, and every lookup below would fail.
    ''' </summary>
    Public Sub New()
        form.Show()
        Click(form, "btnLB_SensorList")
        ClickItem(form, "lstLB_SensorList", 0)
    End Sub

    ''' <summary>
    ''' xUnit calls Dispose after each test because the class implements IDisposable, so each form
    ''' is closed even when an assertion fails.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Every action button writes its result into one label. Shown pairs the two: it clicks the
    ''' button and then reads that label's text.
    ''' </summary>
    Private Function Shown(ByVal button As String, ByVal label As String) As String
        Click(form, button)
        Return Ctl(Of Label)(form, label).Text
    End Function

    <Fact>
    Public Sub TheHarnessStartsAndCloseEndsIt()
        ' Checks that the assembly's startup form is the tabbed harness, and that its Close button
        ' disposes the form rather than just hiding it.
        Dim main As Form = StartupForm(GetType(RgrTest_Tabbed).Assembly)
        Assert.IsType(Of RgrTest_Tabbed)(main)
        main.Show()
        Click(main, "btnClose")
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub SensorCountAndListShowTheConnectedSensors()
        ' List entries are fixed-width text columns of index, address and serial. Any change in
        ' the padding or column widths breaks this exact comparison.
        Assert.Equal("2", Shown("btnLB_SensorCount", "lblLB_SensorCount"))
        Dim list As ListBox = Ctl(Of ListBox)(form, "lstLB_SensorList")
        Assert.Equal({"  1       5     100231", "  2       9     100587"}, list.Items.Cast(Of String)().ToArray())
    End Sub

    <Fact>
    Public Sub SelectingASensorFillsTheCurrentDeviceAndClearEmptiesIt()
        ' These values come from the first list entry, selected in the constructor. The options
        ' list is compared line by line, in order.
        Assert.Equal(1D, Ctl(Of NumericUpDown)(form, "udIndex").Value)
        Assert.Equal(5D, Ctl(Of NumericUpDown)(form, "udAddress").Value)
        Assert.Equal("100231", Ctl(Of TextBox)(form, "txtSerNo").Text)
        Assert.Equal("LB480A", Ctl(Of Label)(form, "lblCurrMN").Text)
        Assert.Equal({"Filter Option: On", "Trigger Option: On", "Recorder Option: Off", "Cal & Warranty Option: On",
                      "Cal Option Exp Date: 6/30/27", "Warranty Option Exp Date: 12/31/27", "Cal Due Date: 3/15/26"},
                     Ctl(Of ListBox)(form, "lstOptions").Items.Cast(Of String)().ToArray())
        ' Clear sets index and address to -1 rather than 0, and empties the serial box and the
        ' options list.
        Click(form, "btnClear")
        Assert.Equal(-1D, Ctl(Of NumericUpDown)(form, "udIndex").Value)
        Assert.Equal(-1D, Ctl(Of NumericUpDown)(form, "udAddress").Value)
        Assert.Equal("", Ctl(Of TextBox)(form, "txtSerNo").Text)
        Assert.Empty(Ctl(Of ListBox)(form, "lstOptions").Items)
    End Sub

    <Fact>
    Public Sub AddressAndIndexAreFoundByEachOther()
        ' Each lookup starts from the current device: by index 1 or serial 100231 the address is
        ' 5, and by address 5 or serial 100231 the index is 1.
        Assert.Equal("5", Shown("btnLB_GetAddress_Idx", "lblLB_GetAddress_Idx"))
        Assert.Equal("5", Shown("btnLB_GetAddress_SN", "lblLB_GetAddress_SN"))
        Assert.Equal("1", Shown("btnLB_GetIndex_Addr", "lblLB_GetIndex_Addr"))
        Assert.Equal("1", Shown("btnLB_GetIndex_SN", "lblLB_GetIndex_SN"))
    End Sub

    <Fact>
    Public Sub SetAndChangeAddressReadBack()
        ' The address is set by index to 20, then by serial to 21. ChangeAddress works from the
        ' udAddress field, so that field is first set to the sensor's current address, 21, before
        ' the sensor is moved back to 5. Other tests select sensor 1 by address 5.
        Ctl(Of NumericUpDown)(form, "udLB_SetAddress_Idx_Address").Value = 20
        Assert.Equal("Success", Shown("btnLB_SetAddress_Idx", "lblLB_SetAddress_Idx"))
        Assert.Equal("20", Shown("btnLB_GetAddress_Idx", "lblLB_GetAddress_Idx"))
        Ctl(Of NumericUpDown)(form, "udLB_SetAddress_SN_Addr").Value = 21
        Assert.Equal("Success", Shown("btnLB_SetAddress_SN", "lblLB_SetAddress_SN"))
        Assert.Equal("21", Shown("btnLB_GetAddress_SN", "lblLB_GetAddress_SN"))
        Ctl(Of NumericUpDown)(form, "udAddress").Value = 21
        Ctl(Of NumericUpDown)(form, "udLB_ChangeAddress_NewAddress").Value = 5
        Assert.Equal("Success", Shown("btnLB_ChangeAddress", "lblLB_ChangeAddress"))
        Assert.Equal("5", Shown("btnLB_GetAddress_Idx", "lblLB_GetAddress_Idx"))
    End Sub

    <Fact>
    Public Sub AddressConflictsCompareTheSensorsAddresses()
        ' The sensors sit at 5 and 9, so at first no conflict exists. Asking about 9 clashes with
        ' sensor 2, while 30 does not. Moving sensor 1 to 9 makes a conflict exist, and the final
        ' set puts it back at 5.
        Assert.Equal("False", Shown("btnLB_AddressConflictExists", "lblLB_AddressConflictExists"))
        Ctl(Of NumericUpDown)(form, "udLB_WillAddressConflict").Value = 9
        Assert.Equal("True", Shown("btnLB_WillAddressConflict", "lblLB_WillAddressConflict"))
        Ctl(Of NumericUpDown)(form, "udLB_WillAddressConflict").Value = 30
        Assert.Equal("False", Shown("btnLB_WillAddressConflict", "lblLB_WillAddressConflict"))
        Ctl(Of NumericUpDown)(form, "udLB_SetAddress_Idx_Address").Value = 9
        Click(form, "btnLB_SetAddress_Idx")
        Assert.Equal("True", Shown("btnLB_AddressConflictExists", "lblLB_AddressConflictExists"))
        Ctl(Of NumericUpDown)(form, "udLB_SetAddress_Idx_Address").Value = 5
        Click(form, "btnLB_SetAddress_Idx")
    End Sub

    <Fact>
    Public Sub SerialNumbersVersionsAndModelNumbers()
        ' Serial lookups prefix the result with "Success: ". The firmware label is checked only
        ' for its start, so extra text after the version does not fail the test.
        Assert.Equal("Success: 100231", Shown("btnLB_GetSerNo_Idx", "lblLB_GetSerNo_Idx"))
        Assert.Equal("Success: 100231", Shown("btnLB_GetSerNo_Addr", "lblLB_GetSerNo_Addr"))
        Assert.Equal("2010", Shown("btnLB_DriverVersion", "lblLB_DriverVersion"))
        Assert.StartsWith("2.10.4", Shown("btnLB_GetFirmwareVersion", "lblVersion"))
        Assert.Equal("LB480A", Shown("btnLB_GetModelNumber_SN", "lblLB_GetModelNumber_SN"))
        Assert.Equal("LB480A", Shown("btnLB_GetModelNumber_Idx", "lblLB_GetModelNumber_Idx"))
        Assert.Equal("LB480A", Shown("btnLB_GetModelNumber_Addr", "lblLB_GetModelNumber_Addr"))
    End Sub

    <Fact>
    Public Sub BlinkConnectedAndInitializeSucceedForTheSelectedSensor()
        ' Blink runs on the selected sensor by each of its three keys. The connected checks
        ' instead name sensor 2, by serial 100587 and by address 9, so they do not depend on the
        ' current device.
        Assert.Equal("Success", Shown("btnLB_BlinkLED_Idx", "lblLB_BlinkLED_Idx"))
        Assert.Equal("Success", Shown("btnLB_BlinkLED_Addr", "lblLB_BlinkLED_Addr"))
        Assert.Equal("Success", Shown("btnLB_BlinkLED_SN", "lblLB_BlinkLED_SN"))
        Ctl(Of TextBox)(form, "txtLB_IsSensorConnected_SN").Text = "100587"
        Assert.Equal("Yes", Shown("btnLB_IsSensorConnected_SN", "lblLB_IsSensorConnected_SN"))
        Ctl(Of NumericUpDown)(form, "udLB_IsSensorConnected_Addr").Value = 9
        Assert.Equal("Yes", Shown("btnLB_IsSensorConnected_Addr", "lblLB_IsSensorConnected_Addr"))
        Assert.Equal("Success", Shown("btnLB_InitializeSensor_Idx", "lblLB_InitializeSensor_Idx"))
        Assert.Equal("Success", Shown("btnLB_InitializeSensor_Addr", "lblLB_InitializeSensor_Addr"))
    End Sub

    <Fact>
    Public Sub CalDueDateSetReadsBack()
        ' The due date is read back as month/day/two-digit year. The last two steps restore the
        ' starting due date, which the options-list test expects.
        Ctl(Of DateTimePicker)(form, "dtLB_SetCalDueDate").Value = New Date(2031, 7, 4)
        Assert.Equal("Success", Shown("btnLB_SetCalDueDate", "lblLB_SetCalDueDate"))
        Assert.Equal("7/4/31", Shown("btnLB_GetCalDueDate", "lblLB_GetCalDueDate"))
        Ctl(Of DateTimePicker)(form, "dtLB_SetCalDueDate").Value = New Date(2026, 3, 15)
        Click(form, "btnLB_SetCalDueDate")
    End Sub

    <Fact>
    Public Sub CallsNamingNoConnectedSensorFail()
        ' Index 7, address 77 and serial 999999 match no sensor. Lookups report "Error", calls
        ' that act on a device report "Failure", and the connected check answers "No" rather than
        ' failing.
        Ctl(Of NumericUpDown)(form, "udIndex").Value = 7
        Ctl(Of NumericUpDown)(form, "udAddress").Value = 77
        Ctl(Of TextBox)(form, "txtSerNo").Text = "999999"
        Assert.Equal("Error", Shown("btnLB_GetAddress_Idx", "lblLB_GetAddress_Idx"))
        Assert.Equal("Error", Shown("btnLB_GetIndex_Addr", "lblLB_GetIndex_Addr"))
        Assert.Equal("Failure", Shown("btnLB_GetSerNo_Addr", "lblLB_GetSerNo_Addr"))
        Assert.Equal("Failure", Shown("btnLB_GetModelNumber_SN", "lblLB_GetModelNumber_SN"))
        Assert.Equal("Failure", Shown("btnLB_InitializeSensor_Idx", "lblLB_InitializeSensor_Idx"))
        Ctl(Of TextBox)(form, "txtLB_IsSensorConnected_SN").Text = "999999"
        Assert.Equal("No", Shown("btnLB_IsSensorConnected_SN", "lblLB_IsSensorConnected_SN"))
    End Sub

End Class
