''' <summary>
''' Shows and edits a set of per-user registry settings: a default path, a socket number and three
''' true/false flags shown in combo boxes. Values are read into the controls when the form loads and
''' again on demand, and written back only when the save button is clicked. Flags are stored as the
''' strings "0" and "1", and the numeric value of each is used directly as the combo-box index (0 is
''' FALSE, 1 is TRUE), so reading and saving both depend on the lists keeping that order. Stored
''' values that are out of range fall back to fixed defaults.
''' </summary>
Public Class frmRegistryEditor


    ''' <summary>
    ''' Both bounds count as inside, e.g. with 10000 and 60000, 60000 passes and 60001 fails; And
    ''' evaluates both comparisons.
    ''' </summary>
    Public Function InRangeInclusive(ByVal low As Integer, ByVal hi As Integer, ByVal val As Integer) As Boolean

        InRangeInclusive = val >= low And val <= hi

    End Function

    ''' <summary>
    ''' Each full key path is used with an empty value name, so every setting lives in that key's
    ''' default value.
    ''' </summary>
    Const pathKeyName As String = "HKEY_CURRENT_USER\Software\LadyBug\DefaultPath"
    Const socketNumberKeyName As String = "HKEY_CURRENT_USER\Software\LadyBug\SocketNumber"
    Const makeSensorVisibleKeyName As String = "HKEY_CURRENT_USER\Software\LadyBug\TrueFalseMakeServerVisible"
    Const startServerKeyName As String = "HKEY_CURRENT_USER\Software\LadyBug\TrueFalseStartServer"

    Const useINIFileKeyName As String = "HKEY_CURRENT_USER\Software\LadyBug\TrueFalseUseINIFile"

    Const falseValueKeyName As String = "HKEY_CURRENT_USER\Software\LadyBug\TrueFalseValues\FalseValue"
    Const trueValueKeyName As String = "HKEY_CURRENT_USER\Software\LadyBug\TrueFalseValues\TrueValue"

    ' these are the defaults 
    Const defaultPath As String = "not set"
    Const defaultSocketString As String = "27713"
    Const falseValue_Reg As String = "0"
    Const trueValue_Reg As String = "1"

    ''' <summary>
    ''' Combo-box positions that stand for false and true, matching the stored "0" and "1".
    ''' </summary>
    Const falseIndex_List As Integer = 0
    Const trueIndex_List As Integer = 1
    Const falseValue_GUI As String = "FALSE"
    Const trueValue_GUI As String = "TRUE"

    Private Sub GetRegistryValues()

        ' GetValue returns Nothing when the key itself is missing, so If() supplies the default in
        ' that case too.
        txtDefaultPath.Text = If(My.Computer.Registry.GetValue(pathKeyName, "", defaultPath), defaultPath)
        Dim str As String = My.Computer.Registry.GetValue(socketNumberKeyName, "", defaultSocketString)
        ' CInt needs numeric text; a stored "8080" is below 10000, so the control gets 27713
        ' instead.
        Dim val As Integer = CInt(str)
        If InRangeInclusive(10000, 60000, val) Then
            udSocketNumber.Value = val
        Else
            udSocketNumber.Value = CDec(defaultSocketString)
        End If
        str = If(My.Computer.Registry.GetValue(startServerKeyName, "", trueValue_Reg), trueValue_Reg)
        val = CInt(str)
        ' A stored 0 or 1 is used directly as the list index; anything else selects the default.
        If InRangeInclusive(0, 1, val) Then
            cboStartServer.SelectedIndex = val
        Else
            cboStartServer.SelectedIndex = trueIndex_List
        End If
        str = My.Computer.Registry.GetValue(useINIFileKeyName, "", falseValue_Reg)
        val = CInt(str)
        If InRangeInclusive(0, 1, val) Then
            cboUseINIFile.SelectedIndex = val
        Else
            cboUseINIFile.SelectedIndex = falseIndex_List
        End If
        str = My.Computer.Registry.GetValue(makeSensorVisibleKeyName, "", falseValue_Reg)
        val = CInt(str)
        If InRangeInclusive(0, 1, val) Then
            cboMakeServerVisible.SelectedIndex = val
        Else
            cboMakeServerVisible.SelectedIndex = falseIndex_List
        End If
    End Sub


    Private Sub SaveRegistryValues()

        My.Computer.Registry.SetValue(pathKeyName, "", txtDefaultPath.Text)

        My.Computer.Registry.SetValue(socketNumberKeyName, "", udSocketNumber.Value.ToString)
        ' Any index other than 0, including -1 for no selection, is saved as "1".
        My.Computer.Registry.SetValue(startServerKeyName, "", IIf((cboStartServer.SelectedIndex = falseIndex_List), falseValue_Reg, trueValue_Reg))
        My.Computer.Registry.SetValue(useINIFileKeyName, "", IIf((cboUseINIFile.SelectedIndex = falseIndex_List), falseValue_Reg, trueValue_Reg))
        My.Computer.Registry.SetValue(makeSensorVisibleKeyName, "", IIf((cboMakeServerVisible.SelectedIndex = falseIndex_List), falseValue_Reg, trueValue_Reg))

        ' Records which stored strings mean true and false alongside the settings.
        My.Computer.Registry.SetValue(trueValueKeyName, "", trueValue_Reg)
        My.Computer.Registry.SetValue(falseValueKeyName, "", falseValue_Reg)


    End Sub


    Private Sub btnGetRegistryEntries_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGetRegistryEntries.Click
        GetRegistryValues()
    End Sub

    Private Sub frmRegistryEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        GetRegistryValues()
    End Sub

    Private Sub btnSaveRegistryEntries_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveRegistryEntries.Click
        SaveRegistryValues()
    End Sub

    ''' <summary>
    ''' Closes without saving, so unsaved edits in the controls are lost.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
