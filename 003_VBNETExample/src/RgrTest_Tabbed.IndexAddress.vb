' Handlers for the sensor-addressing tab: each button calls one LB_ library function, checks the
' Integer it returns (above zero counts as success) and writes a value or a status message into
' its paired label. The serial-number box and the index and address spinners are copied into
' currSN, currIdx and currAddr by change handlers, and most device buttons read those fields
' rather than the controls. Listing sensors fills sensDesc and the list box; clicking a row with
' auto-fill on copies that row into the fields and controls, then queries model and option data
' into lstOptions. Clear sets the fields back to an empty serial number and -1 for index and
' address.
Imports System.Text
Imports VB_NET_Example.LB2_Declarations
Imports VB_NET_Example.LB2_Declarations.LB2_Ranger
Imports VB_NET_Example.LB2_Declarations.LB2_SensorRanger
Imports VB_NET_Example.LB2_Declarations.LB2_SensorRanger3
Imports VB_NET_Example.LB2_Declarations.LB2_SensorRanger4

Imports System.Threading

Partial Public Class RgrTest_Tabbed
    Inherits System.Windows.Forms.Form

#Region "Private Class Members"
    ''' <summary>
    ''' Controls declared WithEvents so that Handles clauses can bind to their events; of these
    ''' fields, only btnClose has a handler in this part of the class.
    ''' </summary>
    Private WithEvents btnGetTTLTriggerInEnabled As System.Windows.Forms.Button
    Private WithEvents btnSetTTLTriggerInEnabled As System.Windows.Forms.Button
    Private WithEvents tabRecorderOut As System.Windows.Forms.TabPage
    Private WithEvents lblSetRecorderOutSetup_Parm2 As System.Windows.Forms.Label
    Private WithEvents lblSetRecorderOutSetup_Parm1 As System.Windows.Forms.Label
    Private WithEvents cboSetRecorderOutEnabled As System.Windows.Forms.ComboBox
    Private WithEvents lblSetRecorderOutEnabled As System.Windows.Forms.Label
    Private WithEvents lblGetRecorderOutEnabled As System.Windows.Forms.Label
    Private WithEvents btnGetRecorderOutEnabled As System.Windows.Forms.Button
    Private WithEvents btnSetRecorderOutEnabled As System.Windows.Forms.Button
    Private WithEvents udSetRecorderOutSetup_One As System.Windows.Forms.NumericUpDown
    Private WithEvents btnGetRecorderOutSetup As System.Windows.Forms.Button
    Private WithEvents lblGetRecorderOutSetup As System.Windows.Forms.Label
    Private WithEvents btnSetRecorderOutSetup As System.Windows.Forms.Button
    Private WithEvents lblSetRecorderOutSetup As System.Windows.Forms.Label
    Private WithEvents udSetRecorderOutSetup_Zero As System.Windows.Forms.NumericUpDown
    Private WithEvents btnClose As System.Windows.Forms.Button
    Private WithEvents btnLB_MeasureBurst_DBM As System.Windows.Forms.Button
    Private WithEvents lblBurstPeak As System.Windows.Forms.Label
    Private WithEvents udBurstTime As System.Windows.Forms.NumericUpDown
    Private WithEvents udBurstDelay As System.Windows.Forms.NumericUpDown
    Private WithEvents lblBurstAvg As System.Windows.Forms.Label
    Private WithEvents chkBurstTrigExt As System.Windows.Forms.CheckBox
    Private WithEvents lblBurstMin As System.Windows.Forms.Label
#End Region

#Region "LB_SensorNT Tab"

    ''' <summary>
    ''' The count returned by the library is shown as is, with no success check, so zero or a
    ''' negative value appears in the label unchanged.
    ''' </summary>
    Private Sub btnLB_SensorCount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SensorCount.Click
        lblLB_SensorCount.Text = LB_SensorCnt.ToString
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Trim keeps leading and trailing blanks in the box out of the serial number that the SN-based
    ''' calls receive.
    ''' </summary>
    Private Sub txtSerNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSerNo.TextChanged
        currSN = txtSerNo.Text.Trim
    End Sub

    ''' <summary>
    ''' The spinner's Decimal value is converted implicitly on assignment; the row-click handler
    ''' also sets this spinner, which re-enters here and writes the same value back.
    ''' </summary>
    Private Sub udIndex_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles udIndex.ValueChanged
        currIdx = udIndex.Value
    End Sub

    Private Sub udAddress_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles udAddress.ValueChanged
        currAddr = udAddress.Value

    End Sub

    ''' <summary>
    ''' Rebuilds the sensor list from scratch; sensDesc is resized to the current count so that the
    ''' row-click handler can map list rows to array elements one to one.
    ''' </summary>
    Private Sub btnLB_SensorList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SensorList.Click
        Dim sensCnt As Integer = LB_SensorCnt()

        ' The list is emptied even when no sensors are found, so an earlier listing never stays on
        ' screen.
        lstLB_SensorList.Items.Clear()

        If sensCnt > 0 Then
            ' ReDim with upper bound count-1 gives exactly count elements; for example, a count of
            ' 3 gives elements 0 to 2.
            ReDim sensDesc(sensCnt - 1)
            ' The first element is passed along with the element count, and the loop below reads
            ' its entries from sensDesc after the call.
            Dim retVal As Integer = LB_SensorList(sensDesc(0), sensCnt)

            If retVal >= 1 Then ' success
                Dim ctr As Integer
                For ctr = sensDesc.GetLowerBound(0) To sensDesc.GetUpperBound(0)
                    ' Each number is right-aligned in three characters, so index 2 at address 5
                    ' becomes "  2       5     " followed by the serial number, which keeps the
                    ' columns lined up.
                    lstLB_SensorList.Items.Add(String.Format("{0,3:d}     {1,3:d}     ", sensDesc(ctr).DeviceIndex, sensDesc(ctr).DeviceAddress) + sensDesc(ctr).SN)
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Auto-fill runs only when it is checked and a listing has already created sensDesc.
    ''' </summary>
    Private Sub lstLB_SensorList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstLB_SensorList.Click
        If chkAutoFill.Checked AndAlso Not IsNothing(sensDesc) Then
            ' The length check guards against a stale array: if the last listing found no sensors
            ' or its call failed, the row count no longer matches sensDesc and the click is
            ' ignored.
            If sensDesc.Length = lstLB_SensorList.Items.Count Then
                Dim selIdx As Integer = lstLB_SensorList.SelectedIndex

                ' SelectedIndex is -1 when the click lands on no item, so nothing is filled in.
                If selIdx >= 0 Then
                    currIdx = sensDesc(selIdx).DeviceIndex
                    udIndex.Value = currIdx

                    currAddr = sensDesc(selIdx).DeviceAddress
                    udAddress.Value = currAddr

                    currSN = sensDesc(selIdx).SN
                    txtSerNo.Text = currSN

                    ' load options
                    Dim retVal As Integer = LB_GetModelNumber_Addr(currAddr, currMN)
                    ' The model number is fetched by address and every later query by serial
                    ' number. The first failure shows a message and exits, so lstOptions keeps any
                    ' lines already added and the remaining queries are skipped.
                    If retVal <= 0 Then ' error
                        MessageBox.Show("Unable to retrieve model number")
                        Exit Sub
                    End If
                    lblCurrMN.Text = currMN.ToString

                    retVal = LB_GetFilterOpt(currSN, currFilterOpt)
                    If retVal <= 0 Then
                        MessageBox.Show("Unable to retrieve filter option value")
                        Exit Sub
                    End If
                    ' IIf picks the ON or OFF message by comparing the stored state with
                    ' FEATURE_STATE.ST_ON; any other value shows as off.
                    lstOptions.Items.Add("Filter Option: " & IIf(currFilterOpt = FEATURE_STATE.ST_ON, MSG_OPT_ON, MSG_OPT_OFF))

                    retVal = LB_GetTriggerOpt(currSN, currTriggerOpt)
                    If retVal <= 0 Then
                        MessageBox.Show("Unable to retrieve trigger option value")
                        Exit Sub
                    End If
                    lstOptions.Items.Add("Trigger Option: " & IIf(currTriggerOpt = FEATURE_STATE.ST_ON, MSG_OPT_ON, MSG_OPT_OFF))

                    retVal = LB_GetRecorderOutOption(currSN, currRecorderOutOpt)
                    If retVal <= 0 Then
                        MessageBox.Show("Unable to retrieve recorder out option value")
                        Exit Sub
                    End If
                    lstOptions.Items.Add("Recorder Option: " & IIf(currRecorderOutOpt = FEATURE_STATE.ST_ON, MSG_OPT_ON, MSG_OPT_OFF))

                    retVal = LB_GetCalAndWtyOption(currSN, currCalAndWtyOpt)
                    If retVal <= 0 Then
                        MessageBox.Show("Unable to retrieve calibration and warranty option value")
                        Exit Sub
                    End If
                    lstOptions.Items.Add("Cal & Warranty Option: " & IIf(currCalAndWtyOpt = FEATURE_STATE.ST_ON, MSG_OPT_ON, MSG_OPT_OFF))

                    ' The year, month and day fields of the stored structure are passed directly,
                    ' and the line added below shows them in month/day/year order.
                    retVal = LB_GetCalOptExpDate(currSN, currCalExpDate.YEAR, currCalExpDate.MONTH, currCalExpDate.DAY)
                    If retVal <= 0 Then
                        MessageBox.Show("Unable to retrieve cal option expiration date")
                        Exit Sub
                    End If
                    lstOptions.Items.Add("Cal Option Exp Date: " + currCalExpDate.MONTH.ToString + "/" + currCalExpDate.DAY.ToString + "/" + currCalExpDate.YEAR.ToString)

                    retVal = LB_GetWtyOptExpDate(currSN, currWtyExpDate.YEAR, currWtyExpDate.MONTH, currWtyExpDate.DAY)
                    If retVal <= 0 Then
                        MessageBox.Show("Unable to retrieve cal option expiration date")
                        Exit Sub
                    End If
                    lstOptions.Items.Add("Warranty Option Exp Date: " + currWtyExpDate.MONTH.ToString + "/" + currWtyExpDate.DAY.ToString + "/" + currWtyExpDate.YEAR.ToString)

                    retVal = LB_GetCalDueDate(currSN, currCalDueDate.YEAR, currCalDueDate.MONTH, currCalDueDate.DAY)
                    If retVal <= 0 Then
                        MessageBox.Show("Unable to retrieve cal option expiration date")
                        Exit Sub
                    End If
                    lstOptions.Items.Add("Cal Due Date: " + currCalDueDate.MONTH.ToString + "/" + currCalDueDate.DAY.ToString + "/" + currCalDueDate.YEAR.ToString)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets only the shared selection and the options list; result labels on the tab keep their
    ''' last text.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        currSN = ""
        txtSerNo.Text = ""

        currAddr = -1
        ' Assigning -1 needs the spinner's Minimum at or below -1, otherwise NumericUpDown throws;
        ' the ValueChanged handler then sets currAddr to -1 again.
        udAddress.Value = -1

        currIdx = -1
        udIndex.Value = -1

        lstOptions.Items.Clear()
    End Sub

    Private Sub btnLB_GetAddress_Idx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetAddress_Idx.Click
        ' The return value is itself the address: above zero it is displayed, and zero or less
        ' shows MSG_ERROR.
        Dim retVal As Integer = LB_GetAddress_Idx(currIdx)

        If retVal > 0 Then
            lblLB_GetAddress_Idx.Text = retVal.ToString
        Else
            lblLB_GetAddress_Idx.Text = MSG_ERROR
        End If

    End Sub

    Private Sub btnLB_GetAddress_SN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetAddress_SN.Click
        Dim retVal As Integer = LB_GetAddress_SN(currSN)

        If retVal > 0 Then
            lblLB_GetAddress_SN.Text = retVal.ToString
        Else
            lblLB_GetAddress_SN.Text = MSG_ERROR
        End If
    End Sub

    Private Sub btnLB_SetAddress_Idx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetAddress_Idx.Click
        ' The device is chosen by the shared index, and the new address comes straight from this
        ' tab's own spinner.
        Dim retVal As Integer = LB_SetAddress_Idx(currIdx, udLB_SetAddress_Idx_Address.Value)

        If retVal > 0 Then
            lblLB_SetAddress_Idx.Text = MSG_SUCCESS
        Else
            lblLB_SetAddress_Idx.Text = MSG_ERROR
        End If
    End Sub

    Private Sub btnLB_SetAddress_SN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetAddress_SN.Click
        ' Same as the index variant, except that the sensor is chosen by the trimmed serial number
        ' held in currSN.
        Dim retVal As Integer = LB_SetAddress_SN(currSN, udLB_SetAddress_SN_Addr.Value)

        If retVal > 0 Then
            lblLB_SetAddress_SN.Text = MSG_SUCCESS
        Else
            lblLB_SetAddress_SN.Text = MSG_ERROR
        End If

    End Sub

    Private Sub btnLB_ChangeAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_ChangeAddress.Click
        ' currAddr is the address the sensor has now, and the spinner gives the address it should
        ' take.
        Dim retVal As Integer = LB_ChangeAddress(currAddr, udLB_ChangeAddress_NewAddress.Value)

        If retVal > 0 Then
            lblLB_ChangeAddress.Text = MSG_SUCCESS
        Else
            lblLB_ChangeAddress.Text = MSG_ERROR
        End If
    End Sub

    Private Sub btnLB_GetIndex_Addr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetIndex_Addr.Click

        ' As with the address lookups, a positive return is the index itself and is displayed as
        ' is.
        Dim retVal As Integer = LB_GetIndex_Addr(currAddr)

        If retVal > 0 Then
            lblLB_GetIndex_Addr.Text = retVal.ToString
        Else
            lblLB_GetIndex_Addr.Text = MSG_ERROR
        End If
    End Sub

    Private Sub btnLB_GetIndex_SN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetIndex_SN.Click
        Dim retVal As Integer = LB_GetIndex_SN(currSN)

        If retVal > 0 Then
            lblLB_GetIndex_SN.Text = retVal.ToString
        Else
            lblLB_GetIndex_SN.Text = MSG_ERROR
        End If
    End Sub

    Private Sub btnLB_AddressConflictExists_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_AddressConflictExists.Click
        ' The call takes no arguments, and any positive return is shown as true.
        Dim retVal As Integer = LB_AddressConflictExists()

        If retVal > 0 Then
            lblLB_AddressConflictExists.Text = MSG_TRUE
        Else
            lblLB_AddressConflictExists.Text = MSG_FALSE
        End If
    End Sub

    Private Sub btnLB_WillAddressConflict_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_WillAddressConflict.Click
        ' Checks a candidate address from this tab's spinner, not currAddr, so a value can be
        ' tested before it is assigned.
        Dim retVal As Integer = LB_WillAddressConflict(udLB_WillAddressConflict.Value)

        If retVal > 0 Then
            lblLB_WillAddressConflict.Text = MSG_TRUE
        Else
            lblLB_WillAddressConflict.Text = MSG_FALSE
        End If
    End Sub

    Private Sub btnLB_GetSerNo_Idx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetSerNo_Idx.Click
        Dim retVal As Integer
        Dim serNo As String

        ' A buffer of 255 NUL characters is handed to the call, and only the first six characters
        ' are shown on success.
        serNo = New String(ChrW(0), 255)
        retVal = LB_GetSerNo_Idx(currIdx, serNo)

        If retVal > 0 Then
            lblLB_GetSerNo_Idx.Text = "Success: " + serNo.Substring(0, 6)
        Else
            lblLB_GetSerNo_Idx.Text = MSG_FAILURE
        End If

    End Sub

    Private Sub btnLB_GetSerNo_Addr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetSerNo_Addr.Click
        Dim retVal As Integer
        Dim serNo As String

        ' create a string with 255 chars initialized to 0
        serNo = New String(ChrW(0), 255)

        ' Same buffer handling as the index variant, with the sensor chosen by currAddr.
        retVal = LB_GetSerNo_Addr(currAddr, serNo)

        If retVal > 0 Then
            lblLB_GetSerNo_Addr.Text = "Success: " + serNo.Substring(0, 6)
        Else
            lblLB_GetSerNo_Addr.Text = MSG_FAILURE
        End If

    End Sub

    Private Sub btnLB_DriverVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_DriverVersion.Click
        Dim retVal As Integer
        ' A positive return is the version number itself and is shown as an integer.
        retVal = LB_DriverVersion()

        If retVal > 0 Then
            lblLB_DriverVersion.Text = retVal.ToString
        Else
            lblLB_DriverVersion.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_BlinkLED_Idx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_BlinkLED_Idx.Click
        ' Blinking targets one sensor; the three variants differ only in whether it is chosen by
        ' index, address or serial number.
        Dim retVal As Integer = LB_BlinkLED_Idx(currIdx)

        If retVal > 0 Then
            lblLB_BlinkLED_Idx.Text = MSG_SUCCESS
        Else
            lblLB_BlinkLED_Idx.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_BlinkLED_Addr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_BlinkLED_Addr.Click
        Dim retVal As Integer = LB_BlinkLED_Addr(currAddr)

        If retVal > 0 Then
            lblLB_BlinkLED_Addr.Text = MSG_SUCCESS
        Else
            lblLB_BlinkLED_Addr.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_BlinkLED_SN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_BlinkLED_SN.Click
        Dim retVal As Integer
        retVal = LB_BlinkLED_SN(currSN)

        If retVal > 0 Then
            lblLB_BlinkLED_SN.Text = MSG_SUCCESS
        Else
            lblLB_BlinkLED_SN.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_GetFirmwareVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetFirmwareVersion.Click
        Dim retVal As Integer
        Dim version(20) As Byte ' init to 0 for all elements

        ' Dim version(20) holds 21 bytes because VB array bounds are inclusive, and that full
        ' length is passed as the buffer size. GetString converts all 21 bytes, so any unused zero
        ' bytes become trailing NUL characters in the label.
        retVal = LB_GetFirmwareVersion(currAddr, version(0), version.Length)
        If retVal > 0 Then
            lblVersion.Text = System.Text.ASCIIEncoding.ASCII.GetString(version)
        Else
            lblVersion.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_GetCalDueDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetCalDueDate.Click
        Dim year, month, day, retVal As Integer

        year = 0
        month = 0
        day = 0

        ' The three parts start at zero and are read back after the call, then shown in
        ' month/day/year order.
        retVal = LB_GetCalDueDate(currSN, year, month, day)

        If retVal > 0 Then
            lblLB_GetCalDueDate.Text = month.ToString + "/" + day.ToString + "/" + year.ToString
        Else
            lblLB_GetCalDueDate.Text = MSG_FAILURE
        End If

    End Sub

    Private Sub btnLB_SetCalDueDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetCalDueDate.Click
        Dim year, month, day, retVal As Integer

        ' Only the last two digits of the year are sent; for example, a year ending in 07 is
        ' passed as 7.
        year = dtLB_SetCalDueDate.Value.Year Mod 100
        month = dtLB_SetCalDueDate.Value.Month
        day = dtLB_SetCalDueDate.Value.Day

        retVal = LB_SetCalDueDate(currSN, year, month, day)

        If retVal > 0 Then
            lblLB_SetCalDueDate.Text = MSG_SUCCESS
        Else
            lblLB_SetCalDueDate.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_GetModelNumber_SN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetModelNumber_SN.Click
        Dim mn As MODEL_NUMBER
        Dim retVal As Integer

        ' mn is filled by the call and shown with its ToString text; a failure shows MSG_FAILURE
        ' instead.
        retVal = LB_GetModelNumber_SN(currSN, mn)

        If retVal > 0 Then
            lblLB_GetModelNumber_SN.Text = mn.ToString
        Else
            lblLB_GetModelNumber_SN.Text = MSG_FAILURE
        End If

    End Sub

    Private Sub btnLB_GetModelNumber_Idx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetModelNumber_Idx.Click
        Dim mn As MODEL_NUMBER
        Dim retVal As Integer

        retVal = LB_GetModelNumber_Idx(currIdx, mn)

        If retVal > 0 Then
            lblLB_GetModelNumber_Idx.Text = mn.ToString
        Else
            lblLB_GetModelNumber_Idx.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_GetModelNumber_Addr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetModelNumber_Addr.Click
        Dim mn As MODEL_NUMBER
        Dim retVal As Integer

        retVal = LB_GetModelNumber_Addr(currAddr, mn)

        If retVal > 0 Then
            lblLB_GetModelNumber_Addr.Text = mn.ToString
        Else
            lblLB_GetModelNumber_Addr.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_IsSensorConnected_SN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_IsSensorConnected_SN.Click
        Dim retVal As Integer
        Dim sn As String

        ' This check reads its own text box rather than currSN, and the untrimmed text is padded
        ' with 100 NUL characters before the call.
        sn = txtLB_IsSensorConnected_SN.Text + New String(ChrW(0), 100)
        retVal = LB_IsSensorConnected_SN(sn)

        If retVal > 0 Then
            lblLB_IsSensorConnected_SN.Text = MSG_YES
        Else
            lblLB_IsSensorConnected_SN.Text = MSG_NO
        End If
    End Sub

    Private Sub btnLB_IsSensorConnected_Addr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_IsSensorConnected_Addr.Click
        Dim retVal As Integer
        Dim addr As Integer

        ' The address comes from this tab's spinner, not currAddr, so any address can be probed
        ' without changing the shared selection.
        addr = udLB_IsSensorConnected_Addr.Value
        retVal = LB_IsSensorConnected_Addr(addr)

        If retVal > 0 Then
            lblLB_IsSensorConnected_Addr.Text = MSG_YES
        Else
            lblLB_IsSensorConnected_Addr.Text = MSG_NO
        End If
    End Sub

    Private Sub btnLB_InitializeSensor_Idx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_InitializeSensor_Idx.Click
        Dim retVal As Integer

        ' Refresh repaints the label at once; without it the please-wait text would not appear,
        ' because the call below blocks the UI thread until it returns.
        lblLB_InitializeSensor_Idx.Text = MSG_PLEASE_WAIT
        lblLB_InitializeSensor_Idx.Refresh()

        retVal = LB_InitializeSensor_Idx(currIdx)

        If retVal > 0 Then
            lblLB_InitializeSensor_Idx.Text = MSG_SUCCESS
        Else
            lblLB_InitializeSensor_Idx.Text = MSG_FAILURE
        End If
    End Sub

    Private Sub btnLB_InitializeSensor_Addr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_InitializeSensor_Addr.Click
        Dim retVal As Integer

        ' Same waiting pattern as the index variant, with the sensor chosen by currAddr.
        lblLB_InitializeSensor_Addr.Text = MSG_PLEASE_WAIT
        lblLB_InitializeSensor_Addr.Refresh()

        retVal = LB_InitializeSensor_Addr(currAddr)

        If retVal > 0 Then
            lblLB_InitializeSensor_Addr.Text = MSG_SUCCESS
        Else
            lblLB_InitializeSensor_Addr.Text = MSG_FAILURE
        End If
    End Sub


#End Region

End Class
