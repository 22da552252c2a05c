Imports Microsoft.Win32

''' <summary>
''' xUnit creates a new instance for every test and disposes it afterwards, so the constructor and
''' Dispose wipe the key before and after each test. Every test shares this one registry key, which
''' is why the assembly turns off parallel test runs.
''' </summary>
Public Class RegistryEditorTests
    Implements IDisposable

    Const keyName As String = "Software\LadyBug"

    Public Sub New()
        ' The False argument makes a missing key a no-op instead of an exception, so the first run
        ' on a clean machine still passes.
        Registry.CurrentUser.DeleteSubKeyTree(keyName, False)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Registry.CurrentUser.DeleteSubKeyTree(keyName, False)
    End Sub

    ''' <summary>
    ''' Show followed by DoEvents lets the form's load handling run, so the controls already hold
    ''' the loaded values when a test reads them.
    ''' </summary>
    Private Shared Function Started() As frmRegistryEditor
        Dim form As New frmRegistryEditor()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' The empty value name reads each key's default value. A name may hold backslashes, so
    ''' TrueFalseValues\TrueValue reaches a nested key. A missing key or value gives Nothing.
    ''' </summary>
    Private Shared Function Stored(ByVal name As String) As Object
        Return Registry.GetValue("HKEY_CURRENT_USER\" & keyName & "\" & name, "", Nothing)
    End Function

    <Fact>
    Public Sub StartupFormIsTheEditor()
        Assert.IsType(Of frmRegistryEditor)(StartupForm(GetType(frmRegistryEditor).Assembly))
    End Sub

    <Fact>
    Public Sub LoadShowsDefaultsWhenNothingIsStored()
        Using form As frmRegistryEditor = Started()
            Assert.Equal("not set", Ctl(Of TextBox)(form, "txtDefaultPath").Text)
            Assert.Equal(27713D, Ctl(Of NumericUpDown)(form, "udSocketNumber").Value)
            Assert.Equal("FALSE", Ctl(Of ComboBox)(form, "cboUseINIFile").Text)
            Assert.Equal("FALSE", Ctl(Of ComboBox)(form, "cboMakeServerVisible").Text)
            Assert.Equal("TRUE", Ctl(Of ComboBox)(form, "cboStartServer").Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveIsShownByGetAndByTheNextStart()
        Using form As frmRegistryEditor = Started()
            Ctl(Of TextBox)(form, "txtDefaultPath").Text = "/opt/sensors"
            Ctl(Of NumericUpDown)(form, "udSocketNumber").Value = 30001
            Ctl(Of ComboBox)(form, "cboUseINIFile").SelectedIndex = 1
            Ctl(Of ComboBox)(form, "cboMakeServerVisible").SelectedIndex = 1
            Ctl(Of ComboBox)(form, "cboStartServer").SelectedIndex = 0
            Click(form, "btnSaveRegistryEntries")
            Ctl(Of TextBox)(form, "txtDefaultPath").Text = "changed"
            Click(form, "btnGetRegistryEntries")
            Assert.Equal("/opt/sensors", Ctl(Of TextBox)(form, "txtDefaultPath").Text)
        End Using
        Assert.Equal("1", Stored("TrueFalseValues\TrueValue"))
        Assert.Equal("0", Stored("TrueFalseValues\FalseValue"))
        Using form As frmRegistryEditor = Started()
            Assert.Equal("/opt/sensors", Ctl(Of TextBox)(form, "txtDefaultPath").Text)
            Assert.Equal(30001D, Ctl(Of NumericUpDown)(form, "udSocketNumber").Value)
            Assert.Equal("TRUE", Ctl(Of ComboBox)(form, "cboUseINIFile").Text)
            Assert.Equal("TRUE", Ctl(Of ComboBox)(form, "cboMakeServerVisible").Text)
            Assert.Equal("FALSE", Ctl(Of ComboBox)(form, "cboStartServer").Text)
        End Using
    End Sub

    <Fact>
    Public Sub OutOfRangeValuesFallBackToTheDefaults()
        ' Each stored value lies outside what the form accepts, and the form must show the same
        ' defaults as an empty key: 27713, TRUE for starting the server and FALSE for the INI
        ' file.
        Registry.SetValue("HKEY_CURRENT_USER\" & keyName & "\SocketNumber", "", "70000")
        Registry.SetValue("HKEY_CURRENT_USER\" & keyName & "\TrueFalseStartServer", "", "2")
        Registry.SetValue("HKEY_CURRENT_USER\" & keyName & "\TrueFalseUseINIFile", "", "-1")
        Using form As frmRegistryEditor = Started()
            Assert.Equal(27713D, Ctl(Of NumericUpDown)(form, "udSocketNumber").Value)
            Assert.Equal("TRUE", Ctl(Of ComboBox)(form, "cboStartServer").Text)
            Assert.Equal("FALSE", Ctl(Of ComboBox)(form, "cboUseINIFile").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CancelClosesWithoutSaving()
        ' There is no Using block here because Cancel itself must close and dispose the form. The
        ' missing DefaultPath value shows that nothing was written.
        Dim form As frmRegistryEditor = Started()
        Ctl(Of TextBox)(form, "txtDefaultPath").Text = "/unsaved"
        Click(form, "btnCancel")
        Assert.True(form.IsDisposed)
        Assert.Null(Stored("DefaultPath"))
    End Sub

End Class
