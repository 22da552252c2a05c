/*
 * Test-form event handlers drive a native sensor library through LB_API2_Declarations. They list
 * connected sensors, read and change each sensor's address, index and serial number, query its
 * options, model, firmware and calibration dates, set frequency and power units, and format CW and
 * pulse readings. The current sensor is held in three fields, currAddr, currIdx and currSN.
 * Selecting a listed sensor fills them, and the address, index and serial-number controls keep
 * them in step through their change handlers, so most buttons act on whatever those fields hold.
 * Native calls return an int status that each handler turns into a value, MSG_SUCCESS or
 * MSG_FAILED in its matching label; CURR_UNITS, kept by the units handlers, picks the unit suffix
 * for measurement text.
 */
using System;
using System.Windows.Forms;
using System.Text;

namespace BelriLia
{
    public partial class RgrTest_Tabbed : Form
    {
        /// <summary>
        /// Address of the selected sensor; -1 means none is selected, and btnClear_Click restores
        /// that value.
        /// </summary>
        int currAddr = -1;
        /// <summary>
        /// Index of the selected sensor, with the same -1 convention as currAddr; handlers that
        /// work by index pass it unchanged to the native call.
        /// </summary>
        int currIdx = -1;
        int currMarkerIdx = 0;
        int currGateIdx = 0;
        /// <summary>
        /// Unit label used when formatting measurements. It starts as dBm and changes only after a
        /// successful set or get of the power units, so it reflects the last units this form saw,
        /// not a fresh read from the sensor.
        /// </summary>
        LB_API2_Declarations.PWR_UNITS CURR_UNITS = LB_API2_Declarations.PWR_UNITS.DBM;
        bool inMeasurement = false;
        bool overWriteComplete = false;
        long diagSweepPassCntr = 0;
        long diagSweepFailCntr = 0;
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Opens the library's socket before the designer controls are built, so the native layer
        /// is ready before any handler on this form can run.
        /// </summary>
        public RgrTest_Tabbed()
        {
            LB_API2_Declarations.StartSocket();
            InitializeComponent();
        }

        private void btnCloseAll_Click(object sender, EventArgs e)
        {
            Close();
        }

        private void btnSensorCount_Click(object sender, EventArgs e)
        {
            // Shows the raw count, so an error status from the native call appears as a number
            // rather than as MSG_FAILED.
            lblLB_SensorCount.Text = LB_API2_Declarations.LB_SensorCnt().ToString();
        }

        /// <summary>
        /// Rebuilds the sensor list and replaces sensDesc with fresh descriptors, which the
        /// selection handler later reads to autofill the current sensor.
        /// </summary>
        private void btnLB_SensorList_Click(object sender, EventArgs e)
        {
            int s, listed, cntr;
            string t;

            // The count sizes the descriptor array; zero or a negative value falls through to the
            // no-sensor message without touching sensDesc.
            s = LB_API2_Declarations.LB_SensorCnt();
            lstLB_SensorList.Items.Clear();
            if (s > 0)
            {
                // A new array on each listing means descriptors from an earlier listing are never
                // mixed with new ones.
                sensDesc = new LB_API2_Declarations.SDByte[s];

                // The native call fills up to s descriptors starting at the first element, so the
                // array must hold at least s entries. The s > 0 check keeps sensDesc[0] in range.
                // A result below 1 is an error code and is shown in the list as such; otherwise
                // it is the number of descriptors filled, which may be fewer than s.
                listed = LB_API2_Declarations.LB_SensorList(ref sensDesc[0], s);
                if (listed >= 1)
                {
                    // Only the filled descriptors are listed, so list row n matches sensDesc[n].
                    for (cntr = 0; cntr < listed; cntr++)
                    {
                        // Each field is right-aligned in three characters; index 2 and address 5
                        // give "  2      5    " followed by the serial number.
                        t = string.Format("{0,3:d}    {1,3:d}    ", sensDesc[cntr].DeviceIndex, sensDesc[cntr].DeviceAddress) + sensDesc[cntr].SN();
                        lstLB_SensorList.Items.Add(t);
                    }
                }
                else
                {
                    // A single error row is added, so the list length no longer matches the
                    // descriptor array in most cases.
                    lstLB_SensorList.Items.Add(MSG_ERROR_START + listed.ToString());
                }
            }
            else
            {
                lstLB_SensorList.Items.Add(MSG_NO_SENSOR_CONNECTED);
            }
        }

        /// <summary>
        /// Autofills the current sensor from the chosen row, then reads its model number and
        /// options into lstOptions. Any exception, for example from the option getters when no
        /// sensor is attached, is swallowed by the catch below.
        /// </summary>
        private void lstLB_SensorList_SelectedIndexChanged(object sender, EventArgs e)
        {
            try
            {
                int s, month, year, day;
                LB_API2_Declarations.MODEL_NUMBER mn = LB_API2_Declarations.MODEL_NUMBER.MNUknwn;
                LB_API2_Declarations.FEATURE_STATE state = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
                LB_API2_Declarations.CONN_TYPES ct = LB_API2_Declarations.CONN_TYPES.NOT_SET;

                // The row count must equal the descriptor count before row n can be mapped to
                // sensDesc[n]. When the native list returned fewer descriptors than the sensor
                // count, the counts differ and nothing is filled.
                if (sensDesc.Length == lstLB_SensorList.Items.Count)
                {
                    // A cleared selection gives -1, which would be out of range for sensDesc.
                    if (lstLB_SensorList.SelectedIndex >= 0)
                    {
                        // Check to see if Autofill is checked.
                        if (chkAutoFill.CheckState == CheckState.Checked)
                        {
                            // Outputs are reset before the reads, so a getter that leaves a value
                            // unwritten shows a known default.
                            s = 0; month = 0; day = 0; year = 0;
                            mn = LB_API2_Declarations.MODEL_NUMBER.MNUknwn;
                            state = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
                            ct = LB_API2_Declarations.CONN_TYPES.NOT_SET;

                            // All three identifiers come from the same descriptor, so address,
                            // index and serial number describe one sensor.
                            currAddr = sensDesc[lstLB_SensorList.SelectedIndex].DeviceAddress;
                            currIdx = sensDesc[lstLB_SensorList.SelectedIndex].DeviceIndex;
                            currSN = sensDesc[lstLB_SensorList.SelectedIndex].SN();
                            txtSerNo.Text = currSN;
                            // Setting these controls also fires their change handlers, which write
                            // the same values back into currAddr, currIdx and currSN.
                            udAddress.Value = currAddr;
                            udIndex.Value = currIdx;

                            // The model number is read by address, while the reads below use the
                            // serial number, so both identifiers must be valid here.
                            s = LB_API2_Declarations.LB_GetModelNumber_Addr(currAddr, ref mn);
                            if (s <= 0)
                            {
                                MessageBox.Show("Error getting model number");
                                return;
                            }
                            lblCurrMN.Text = mn.ToString();

                            lstOptions.Items.Clear();


                            // Each option read resets state first, and the first failing read
                            // shows a message and returns, leaving lstOptions with only the rows
                            // read so far.
                            state = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
                            s = LB_API2_Declarations.LB_GetFilterOpt(currSN, ref state);
                            if (s <= 0)
                            {
                                MessageBox.Show("Error getting filter option");
                                return;
                            }
                            lstOptions.Items.Add("Flt Opt = " + state.ToString());


                            state = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
                            s = LB_API2_Declarations.LB_GetTriggerOpt(currSN, ref state);
                            if (s <= 0)
                            {
                                MessageBox.Show("Error getting trigger option");
                                return;
                            }
                            lstOptions.Items.Add("Trg Opt = " + state.ToString());

                            state = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
                            s = LB_API2_Declarations.LB_GetRecorderOutOption(currSN, ref state);
                            if (s <= 0)
                            {
                                MessageBox.Show("Error getting recorder out option");
                                return;
                            }
                            lstOptions.Items.Add("Rec Out Opt = " + state.ToString());

                            // ct was set to NOT_SET above, so a call that does not write it still
                            // shows a defined value.
                            s = LB_API2_Declarations.LB_GetConnectorOption(currSN, ref ct);
                            if (s <= 0)
                            {
                                MessageBox.Show("Error getting connect type option");
                                return;
                            }
                            lstOptions.Items.Add("Conn type = " + ct.ToString());

                            state = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
                            s = LB_API2_Declarations.LB_GetCalAndWtyOption(currSN, ref state);
                            if (s <= 0)
                            {
                                MessageBox.Show("Error getting cal and warranty option");
                                return;
                            }
                            lstOptions.Items.Add("Cal & Wty Opt = " + state.ToString());

                            state = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
                            s = LB_API2_Declarations.LB_GetBestMatchOpt(currSN, ref state);
                            if (s <= 0)
                            {
                                MessageBox.Show("Error getting best match option");
                                return;
                            }
                            lstOptions.Items.Add("Best Match Opt = " + state.ToString());

                            // The same year, month and day variables are reused by the next date
                            // read, which overwrites them.
                            s = LB_API2_Declarations.LB_GetWtyOptExpDate(currSN, ref year, ref month, ref day);
                            if (s <= 0)
                            {
                                MessageBox.Show("Error getting warranty option expiration date");
                                return;
                            }
                            // Dates are shown month/day/year with two digits each, so month 3, day
                            // 7 and year 5 read "03/07/05".
                            lstOptions.Items.Add("Wty Opt Exp = " + String.Format("{0:D2}/", month) + String.Format("{0:D2}/", day) + String.Format("{0:D2}", year));

                            s = LB_API2_Declarations.LB_GetCalOptExpDate(currSN, ref year, ref month, ref day);
                            if (s <= 0)
                            {
                                MessageBox.Show("Error getting cal option expiration date");
                                return;
                            }
                            lstOptions.Items.Add("Cal Opt Exp = " + String.Format("{0:D2}/", month) + String.Format("{0:D2}/", day) + String.Format("{0:D2}", year));
                        }
                    }
                }
            }
            catch (Exception)
            {
                // DO NOTHING - Getters for Sensor Options can throw an Exception if there are no sensors connected.
            }
        }

        /// <summary>
        /// Returns the current-sensor fields to the "none selected" state and empties the option
        /// list, but leaves the sensor list and sensDesc as they are.
        /// </summary>
        private void btnClear_Click(object sender, EventArgs e)
        {
            currSN = "";
            txtSerNo.Text = "";
            currAddr = -1;
            udAddress.Value = -1;
            currIdx = -1;
            udIndex.Value = -1;
            lstOptions.Items.Clear();
        }

        /// <summary>
        /// Looks up an address by serial number after forcing the serial number to six characters.
        /// </summary>
        private void btnLB_GetAddress_SN_Click(object sender, EventArgs e)
        {
            int s = 0;
            try
            {

                // Shorter serial numbers are padded with spaces, so "AB12" becomes "AB12" plus two
                // spaces, and longer ones keep their first six characters. The result is written
                // back to currSN but not to txtSerNo, so later serial-number calls use the
                // adjusted value.
                if (currSN.Length < 6)
                {
                    currSN = currSN + new String(' ', 6 - currSN.Length);
                }
                else if (currSN.Length > 6)
                {
                    currSN = currSN.Substring(0, 6);
                }
                // A null currSN throws at the Length check above and is reported as MSG_FAILED by
                // the catch.
                s = LB_API2_Declarations.LB_GetAddress_SN(currSN);

                // Only a positive result is treated as an address; zero or a negative status shows
                // MSG_FAILED.
                if (s > 0)
                    lblLB_GetAddress_SN.Text = s.ToString();
                else
                    lblLB_GetAddress_SN.Text = MSG_FAILED;
            }
            catch (Exception)
            {
                lblLB_GetAddress_SN.Text = MSG_FAILED;
            }

        }

        /// <summary>
        /// Uses currIdx directly, so with nothing selected the call receives -1 and its status
        /// decides the label.
        /// </summary>
        private void btnLB_GetAddress_Idx_Click(object sender, EventArgs e)
        {
            int s = LB_API2_Declarations.LB_GetAddress_Idx(currIdx);

            if (s > 0)
                lblLB_GetAddress_Idx.Text = s.ToString();
            else
                lblLB_GetAddress_Idx.Text = MSG_FAILED;

        }

        /// <summary>
        /// Assigns a new address to the sensor at currIdx, then verifies it. The value is read back
        /// by index after the user confirms the sensor has been reconnected.
        /// </summary>
        private void btnLB_SetAddress_Idx_Click(object sender, EventArgs e)
        {
            int addr = decimal.ToInt32(udLB_SetAddress_Idx_Address.Value);

            // A status below 1 means the write failed, and no reconnect prompt is shown.
            if (LB_API2_Declarations.LB_SetAddress_Idx(currIdx, addr) >= 1)
            {
                DialogResult dr = MessageBox.Show(MSG_DISCONNECT_RECONNECT_SENSOR);
                if (dr == DialogResult.OK)
                {
                    // The read-back runs only when the dialog returns OK; the label then shows
                    // success only if the stored address equals the requested one.
                    if (addr == LB_API2_Declarations.LB_GetAddress_Idx(currIdx))
                    {
                        lblLB_SetAddress_Idx.Text = MSG_SUCCESS;
                    }
                    else
                    {
                        lblLB_SetAddress_Idx.Text = MSG_FAILED;
                    }
                }
            }
            else
            {
                lblLB_SetAddress_Idx.Text = MSG_FAILED;
            }
        }

        /// <summary>
        /// Same set, reconnect and verify sequence as the index version, keyed by currSN and
        /// verified by serial-number lookup.
        /// </summary>
        private void btnLB_SetAddress_SN_Click(object sender, EventArgs e)
        {
            try
            {
                int addr = decimal.ToInt32(udLB_SetAddress_SN_Addr.Value);

                // The catch turns exceptions from the native call, such as one caused by a null
                // serial number, into MSG_FAILED.
                if (LB_API2_Declarations.LB_SetAddress_SN(currSN, addr) >= 1)
                {
                    DialogResult dr = MessageBox.Show(MSG_DISCONNECT_RECONNECT_SENSOR);
                    if (dr == DialogResult.OK)
                    {
                        if (addr == LB_API2_Declarations.LB_GetAddress_SN(currSN))
                        {
                            lblLB_SetAddress_SN.Text = MSG_SUCCESS;
                        }
                        else
                        {
                            lblLB_SetAddress_SN.Text = MSG_FAILED;
                        }
                    }
                }
                else
                {
                    lblLB_SetAddress_SN.Text = MSG_FAILED;
                }
            }
            catch (Exception)
            {
                lblLB_SetAddress_SN.Text = MSG_FAILED;
            }
        }

        /// <summary>
        /// Moves the sensor at currAddr to a new address and verifies the change through currIdx,
        /// so both fields must describe the same sensor for the check to pass.
        /// </summary>
        private void btnLB_ChangeAddress_Click(object sender, EventArgs e)
        {
            try
            {
                DialogResult dr = DialogResult.None;
                int addr = decimal.ToInt32(udLB_ChangeAddress_NewAddress.Value);

                // The old address comes from currAddr, not from the address control's current
                // text.
                if (LB_API2_Declarations.LB_ChangeAddress(currAddr, addr) >= 1)
                {
                    dr = MessageBox.Show(MSG_DISCONNECT_RECONNECT_SENSOR);
                    if (dr == DialogResult.OK)
                    {
                        // The check reads back by index rather than by the old address, because
                        // after the change the sensor no longer answers at currAddr.
                        if (addr == LB_API2_Declarations.LB_GetAddress_Idx(currIdx))
                        {
                            lblLB_ChangeAddress.Text = MSG_SUCCESS;
                        }
                        else
                        {
                            lblLB_ChangeAddress.Text = MSG_FAILED;
                        }
                    }
                }
                else
                {
                    lblLB_ChangeAddress.Text = MSG_FAILED;
                }
            }
            catch (Exception)
            {
                lblLB_ChangeAddress.Text = MSG_FAILED;
            }
        }

        private void lblLB_ChangeAddress_Click(object sender, EventArgs e)
        {

        }

        /// <summary>
        /// Reads the index of the sensor at currAddr.
        /// </summary>
        private void btnLB_GetIndex_Addr_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            int idx = LB_API2_Declarations.LB_GetIndex_Addr(addr);
            // Any result below 1 is shown as failure, so only indices of 1 and above are
            // displayed.
            if (idx < 1)
                lblLB_GetIndex_Addr.Text = MSG_FAILED;
            else
                lblLB_GetIndex_Addr.Text = idx.ToString();
        }

        /// <summary>
        /// Reads the index for currSN as it stands, without the six-character padding that the
        /// address lookup applies.
        /// </summary>
        private void btnLB_GetIndex_SN_Click(object sender, EventArgs e)
        {
            string sn = currSN;
            int idx = LB_API2_Declarations.LB_GetIndex_SN(sn);
            if (idx < 1)
                lblLB_GetIndex_SN.Text = MSG_FAILED;
            else
                lblLB_GetIndex_SN.Text = idx.ToString();

        }

        /// <summary>
        /// A negative result is an error, zero means no conflict, and any positive value means a
        /// conflict exists.
        /// </summary>
        private void btnLB_AddressConflictExists_Click(object sender, EventArgs e)
        {
            int i = LB_API2_Declarations.LB_AddressConflictExists();

            if (i < 0)
            {
                lblLB_AddressConflictExists.Text = MSG_FAILED;
            }
            else
            {
                if (i >= 1)
                {
                    lblLB_AddressConflictExists.Text = MSG_ADRESSCONFLICTEXISTS_TRUE;
                }
                else
                {
                    lblLB_AddressConflictExists.Text = MSG_ADRESSCONFLICTEXISTS_FALSE;
                }
            }
        }

        /// <summary>
        /// Asks whether the address in the numeric control would clash with a connected sensor,
        /// using the same negative, zero and positive reading as the check above.
        /// </summary>
        private void btnLB_WillAddressConflict_Click(object sender, EventArgs e)
        {
            // The explicit decimal-to-int cast drops any fractional part, so 3.9 becomes 3.
            int i = (int)udLB_WillAddressConflict.Value;

            int j = LB_API2_Declarations.LB_WillAddressConflict(i);

            if (j < 0)
            {
                lblLB_WillAddressConflict.Text = MSG_ADRESSCONFLICTEXISTS_FAILED;
            }
            else
            {
                if (j >= 1)
                {
                    lblLB_WillAddressConflict.Text = MSG_ADRESSCONFLICTEXISTS_TRUE;
                }
                else
                {
                    lblLB_WillAddressConflict.Text = MSG_ADRESSCONFLICTEXISTS_FALSE;
                }
            }


        }

        /// <summary>
        /// Only a status of exactly 1 counts as success here, unlike the handlers that accept any
        /// positive value.
        /// </summary>
        private void btnLB_BlinkLED_Idx_Click(object sender, EventArgs e)
        {
            int idx = currIdx;
            int s = LB_API2_Declarations.LB_BlinkLED_Idx(idx);
            if (s == 1)
                lblLB_BlinkLED_Idx.Text = MSG_SUCCESS;
            else
                lblLB_BlinkLED_Idx.Text = MSG_FAILED;

        }

        private void btnLB_BlinkLED_Addr_Click(object sender, EventArgs e)
        {
            int addr = currAddr;
            int s = LB_API2_Declarations.LB_BlinkLED_Addr(addr);
            if (s == 1)
                lblLB_BlinkLED_Addr.Text = MSG_SUCCESS;
            else
                lblLB_BlinkLED_Addr.Text = MSG_FAILED;

        }

        /// <summary>
        /// Blinks by serial number; exceptions from the call are shown as failure.
        /// </summary>
        private void btnLB_BlinkLED_SN_Click(object sender, EventArgs e)
        {
            try
            {
                string sn = currSN;
                int s = LB_API2_Declarations.LB_BlinkLED_SN(sn);
                if (s == 1)
                    lblLB_BlinkLED_SN.Text = MSG_SUCCESS;
                else
                    lblLB_BlinkLED_SN.Text = MSG_FAILED;
            }
            catch (Exception)
            {
                lblLB_BlinkLED_SN.Text = MSG_FAILED;
            }
        }

        /// <summary>
        /// Reads the firmware version of the sensor at currAddr into a 20-byte buffer.
        /// </summary>
        private void btnLB_GetFirmwareVersion_Click(object sender, EventArgs e)
        {
            byte[] nbr = new byte[20];
            int s;
            int addr = currAddr;

            try
            {
                // Passing nbr[0] by ref gives the native code the start of the array, and the 20
                // tells it how many bytes it may write.
                s = LB_API2_Declarations.LB_GetFirmwareVersion(addr, ref nbr[0], 20);

                // GetString decodes all 20 bytes whatever the status value, so unused trailing
                // zero bytes become NUL characters in the label text.
                if (s >= 1)
                    lblVersion.Text = System.Text.Encoding.ASCII.GetString(nbr);
                else
                    lblVersion.Text = MSG_FAILED;
            }
            catch (Exception)
            {
                lblVersion.Text = MSG_FAILED;
            }
        }
        

        /// <summary>
        /// Sends the picker's date as a two-digit year, month and day for currSN.
        /// </summary>
        private void btnLB_SetCalDueDate_Click(object sender, EventArgs e)
        {
            try
            {
                string sn = currSN;
                // Only the last two digits of the year are sent, so a year ending in 07 is passed
                // as 7.
                int year = dtLB_SetCalDueDate.Value.Year % 100;
                int month = dtLB_SetCalDueDate.Value.Month;
                int day = dtLB_SetCalDueDate.Value.Day;

                // A positive status is success; zero or negative shows MSG_FAILED.
                int s = LB_API2_Declarations.LB_SetCalDueDate(sn, year, month, day);
                if (s > 0)
                {
                    lblLB_SetCalDueDate.Text = MSG_SUCCESS;
                }
                else
                {
                    lblLB_SetCalDueDate.Text = MSG_FAILED;
                }
            }
            catch (Exception)
            {
                lblLB_SetCalDueDate.Text = MSG_FAILED;
            }
        }

        /// <summary>
        /// Reads the calibration due date for currSN and shows it in the same month/day/year form
        /// as the option dates.
        /// </summary>
        private void btnLB_GetCalDueDate_Click(object sender, EventArgs e)
        {
            try
            {
                string sn = currSN;
                int year = 0;
                int month = 0;
                int day = 0;

                int s = LB_API2_Declarations.LB_GetCalDueDate(sn, ref year, ref month, ref day);
                if (s > 0)
                {
                    // The two-digit format pads single-digit values, matching the two-digit year
                    // sent by the set handler.
                    lblLB_GetCalDueDate.Text = String.Format("{0:D2}/", month) + String.Format("{0:D2}/", day) + String.Format("{0:D2}", year);
                }
                else
                {
                    lblLB_GetCalDueDate.Text = MSG_FAILED;
                }
            }
            catch (Exception)
            {
                lblLB_GetCalDueDate.Text = MSG_FAILED;
            }
        }

        /// <summary>
        /// Reads the model number for currSN and shows the enum name; a status below 1 or an
        /// exception shows MSG_FAILED.
        /// </summary>
        private void btnLB_GetModelNumber_SN_Click(object sender, EventArgs e)
        {
            string sn = currSN;
            LB_API2_Declarations.MODEL_NUMBER mn = LB_API2_Declarations.MODEL_NUMBER.MNUknwn;
            try
            {
                int s = LB_API2_Declarations.LB_GetModelNumber_SN(sn, ref mn);
                if (s >= 1)
                {
                    lblLB_GetModelNumber_SN.Text = mn.ToString();
                }
                else
                {
                    lblLB_GetModelNumber_SN.Text = MSG_FAILED;
                }
            }
            catch (Exception)
            {
                lblLB_GetModelNumber_SN.Text = MSG_FAILED;
            }
        }

        /// <summary>
        /// Same lookup by currIdx, without a try block, so an exception from this call is not
        /// caught here.
        /// </summary>
        private void btnLB_GetModelNumber_Idx_Click(object sender, EventArgs e)
        {
            int idx = currIdx;
            LB_API2_Declarations.MODEL_NUMBER mn = LB_API2_Declarations.MODEL_NUMBER.MNUknwn;
            int s = LB_API2_Declarations.LB_GetModelNumber_Idx(idx, ref mn);
            if (s >= 1)
            {
                lblLB_GetModelNumber_Idx.Text = mn.ToString();
            }
            else
            {
                lblLB_GetModelNumber_Idx.Text = MSG_FAILED;
            }
        }

        /// <summary>
        /// Reads the six-byte serial number of the sensor at currIdx and decodes it as ASCII.
        /// </summary>
        private void btnLB_GetSerNo_Idx_Click(object sender, EventArgs e)
        {
            try
            {
                System.Text.ASCIIEncoding enc = new System.Text.ASCIIEncoding();
                int idx = currIdx;
                // Six bytes matches the serial-number length that the address lookup pads or trims
                // to.
                byte[] nbr = new byte[6];
                int s = LB_API2_Declarations.LB_GetSerNo_Idx(idx, ref nbr[0]);

                if (s >= 1)
                    lblLB_GetSerNo_Idx.Text = enc.GetString(nbr);
                else
                    lblLB_GetSerNo_Idx.Text = MSG_FAILED;
            }
            catch (Exception)
            {
                lblLB_GetSerNo_Idx.Text = MSG_FAILED;
            }
        }

        /// <summary>
        /// Serial-number read by currAddr into the same six-byte buffer.
        /// </summary>
        private void btnLB_GetSerNo_Addr_Click(object sender, EventArgs e)
        {
            try
            {
                System.Text.ASCIIEncoding enc = new System.Text.ASCIIEncoding();
                int addr = currAddr;
                byte[] nbr = new byte[6];
                // The status decides the final label: MSG_FAILED when it is below 1, otherwise the
                // decoded buffer.
                int s = LB_API2_Declarations.LB_GetSerNo_Addr(addr, ref nbr[0]);
                lblLB_GetSerNo_Addr.Text = enc.GetString(nbr);
                if (s >= 1)
                    lblLB_GetSerNo_Addr.Text = enc.GetString(nbr);
                else
                    lblLB_GetSerNo_Addr.Text = MSG_FAILED;
            }
            catch (Exception)
            {
                lblLB_GetSerNo_Addr.Text = MSG_FAILED;
            }
        }

        private void btnLB_GetModelNumber_Addr_Click(object sender, EventArgs e)
        {
            try
            {
                int addr = currAddr;
                LB_API2_Declarations.MODEL_NUMBER mn = LB_API2_Declarations.MODEL_NUMBER.MNUknwn;
                int s = LB_API2_Declarations.LB_GetModelNumber_Addr(addr, ref mn);
                if (s >= 1)
                {
                    lblLB_GetModelNumber_Addr.Text = mn.ToString();
                }
                else
                {
                    lblLB_GetModelNumber_Addr.Text = MSG_FAILED;
                }
            }
            catch (Exception)
            {
                lblLB_GetModelNumber_Addr.Text = MSG_FAILED;
            }
        }

        /// <summary>
        /// Checks by the serial number typed into its own text box, not by currSN.
        /// </summary>
        private void btnLB_IsSensorConnected_SN_Click(object sender, EventArgs e)
        {
            try
            {

                string sn = txtLB_IsSensorConnected_SN.Text;
                // Only exactly 0 or 1 map to the false and true messages; any other status,
                // including values above 1, is shown as failure.
                switch (LB_API2_Declarations.LB_IsSensorConnected_SN(sn))
                {
                    case 0:
                        lblLB_IsSensorConnected_SN.Text = MSG_ADRESSCONFLICTEXISTS_FALSE;
                        break;
                    case 1:
                        lblLB_IsSensorConnected_SN.Text = MSG_ADRESSCONFLICTEXISTS_TRUE;
                        break;
                    default:
                        lblLB_IsSensorConnected_SN.Text = MSG_FAILED;
                        break;
                }
            }
            catch (Exception)
            {
                lblLB_IsSensorConnected_SN.Text = MSG_FAILED;
            }
        }

        /// <summary>
        /// Same check by the address in its own numeric control, which is truncated to an int
        /// before the call.
        /// </summary>
        private void btnLB_IsSensorConnected_Addr_Click(object sender, EventArgs e)
        {
            try
            {

                int addr = (int)udLB_IsSensorConnected_Addr.Value;
                switch (LB_API2_Declarations.LB_IsSensorConnected_Addr(addr))
                {
                    case 0:
                        lblLB_IsSensorConnected_Addr.Text = MSG_ADRESSCONFLICTEXISTS_FALSE;
                        break;
                    case 1:
                        lblLB_IsSensorConnected_Addr.Text = MSG_ADRESSCONFLICTEXISTS_TRUE;
                        break;
                    default:
                        lblLB_IsSensorConnected_Addr.Text = MSG_FAILED;
                        break;
                }
            }
            catch (Exception)
            {
                lblLB_IsSensorConnected_Addr.Text = MSG_FAILED;
            }
        }

        /// <summary>
        /// Initializes the sensor at currIdx, showing a wait message first.
        /// </summary>
        private void btnLB_InitializeSensor_Idx_Click(object sender, EventArgs e)
        {
            lblLB_InitializeSensor_Idx.Text = MSG_PLEASE_WAIT;
            // The call below runs on the UI thread and blocks painting, so Refresh forces the wait
            // message to appear before it starts.
            lblLB_InitializeSensor_Idx.Refresh();

            int s = LB_API2_Declarations.LB_InitializeSensor_Idx(currIdx);

            if (s >= 1)
                lblLB_InitializeSensor_Idx.Text = MSG_SUCCESS;
            else
                lblLB_InitializeSensor_Idx.Text = MSG_FAILED;
        }

        /// <summary>
        /// Same initialize sequence keyed by currAddr.
        /// </summary>
        private void btnLB_InitializeSensor_Addr_Click(object sender, EventArgs e)
        {
            lblLB_InitializeSensor_Addr.Text = MSG_PLEASE_WAIT;
            lblLB_InitializeSensor_Addr.Refresh();

            int s = LB_API2_Declarations.LB_InitializeSensor_Addr(currAddr);

            if (s >= 1)
                lblLB_InitializeSensor_Addr.Text = MSG_SUCCESS;
            else
                lblLB_InitializeSensor_Addr.Text = MSG_FAILED;
        }

        /// <summary>
        /// Same initialize sequence keyed by currSN, with exceptions from the call shown as
        /// failure.
        /// </summary>
        private void btnLB_InitializeSensor_SN_Click(object sender, EventArgs e)
        {
            try
            {

                lblLB_InitializeSensor_SN.Text = MSG_PLEASE_WAIT;
                lblLB_InitializeSensor_SN.Refresh();

                int s = LB_API2_Declarations.LB_InitializeSensor_SN(currSN);

                if (s >= 1)
                    lblLB_InitializeSensor_SN.Text = MSG_SUCCESS;
                else
                    lblLB_InitializeSensor_SN.Text = MSG_FAILED;
            }
            catch (Exception)
            {
                lblLB_InitializeSensor_SN.Text = MSG_FAILED;
            }
        }

        /// <summary>
        /// Keeps currIdx in step with manual edits and with the autofill assignment.
        /// </summary>
        private void udIndex_ValueChanged(object sender, EventArgs e)
        {
            currIdx = (int)udIndex.Value;
        }

        /// <summary>
        /// Any edit to the text box replaces currSN, including the padding that the address lookup
        /// applied.
        /// </summary>
        private void txtSerNo_TextChanged(object sender, EventArgs e)
        {
            currSN = txtSerNo.Text;
        }

        /// <summary>
        /// Keeps currAddr in step with the address control, truncating any fraction.
        /// </summary>
        private void udAddress_ValueChanged(object sender, EventArgs e)
        {
            currAddr = (int)udAddress.Value;
        }

        /// <summary>
        /// Parses the frequency text, sends it to the sensor at currAddr, and on success rewrites
        /// the text box in fixed two-decimal form.
        /// </summary>
        private void btnLB_SetFrequency_Click(object sender, EventArgs e)
        {
            try
            {

                int addr = currAddr;
                double f = Convert.ToDouble(txtLB_SetFrequency.Text);

                if (LB_API2_Declarations.LB_SetFrequency(addr, f) > 0)
                {
                    // The echo uses the "f" format, so an entry of 1e9 comes back as
                    // "1000000000.00".
                    txtLB_SetFrequency.Text = String.Format("{0:f}", f);
                    lblLB_SetFrequency.Text = MSG_SUCCESS;
                }
                else
                {
                    txtLB_SetFrequency.Text = MSG_FAILED;
                    lblLB_SetFrequency.Text = MSG_FAILED;
                }
            }
            catch (Exception)
            {
                txtLB_SetFrequency.Text = MSG_FAILED;
                lblLB_SetFrequency.Text = MSG_FAILED;
            }
        }

        /// <summary>
        /// Reads the frequency of the sensor at currAddr, showing "-" in the value box when the
        /// read fails.
        /// </summary>
        private void btnLB_GetFrequency_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;

            double f = 0;
            if (LB_API2_Declarations.LB_GetFrequency(addr, ref f) > 0)
            {
                txtLB_GetFrequency.Text = String.Format("{0:f}", f);
                lblLB_GetFrequency.Text = MSG_SUCCESS;
            }
            else
            {
                txtLB_GetFrequency.Text = "-";
                lblLB_GetFrequency.Text = MSG_FAILED;
            }
        }

        /// <summary>
        /// Sets the sensor's power units from the combo box and, on success, records them in
        /// CURR_UNITS for measurement formatting.
        /// </summary>
        private void btnLB_SetMeasurementPowerUnits_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            // The selected position is cast straight to the enum, so the combo items must be in
            // the enum's value order. With no selection, -1 is passed.
            LB_API2_Declarations.PWR_UNITS units = (LB_API2_Declarations.PWR_UNITS)(cboLB_SetMeasurementPowerUnits.SelectedIndex);

            if (LB_API2_Declarations.LB_SetMeasurementPowerUnits(addr, units) > 0)
            {
                // CURR_UNITS changes only after the sensor accepts the units, so the displayed
                // suffix follows the sensor's setting.
                CURR_UNITS = units;
                lblLB_SetMeasurementPowerUnits.Text = MSG_SUCCESS;
            }
            else
                lblLB_SetMeasurementPowerUnits.Text = MSG_FAILED;
        }

        /// <summary>
        /// Reads the sensor's units and also updates CURR_UNITS, which brings the measurement
        /// suffix back in line with the sensor.
        /// </summary>
        private void btnLB_GetMeasurementPowerUnits_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            LB_API2_Declarations.PWR_UNITS units = LB_API2_Declarations.PWR_UNITS.DBM;
            if (LB_API2_Declarations.LB_GetMeasurementPowerUnits(addr, ref units) > 0)
            {
                lblLB_GetMeasurementPowerUnits.Text = "Units = " + units.ToString();
                CURR_UNITS = units;
            }
            else
                lblLB_GetMeasurementPowerUnits.Text = MSG_FAILED;
        }

        /// <summary>
        /// Takes one CW reading from the sensor at currAddr and formats it with the suffix chosen
        /// by CURR_UNITS. The pass/fail variant is used when ckCWPF is checked.
        /// </summary>
        private void MeasCW()
        {
            int addr = currAddr;
            LB_API2_Declarations.PASS_FAIL_RESULT pass_fail = LB_API2_Declarations.PASS_FAIL_RESULT.NO_DETERMINATION;
            double power = 0.0;
            int s = 0;
            // Both variants return power in the sensor's current units; only the pass/fail variant
            // also fills pass_fail.
            if (!ckCWPF.Checked)
            {
                s = LB_API2_Declarations.LB_MeasureCW(addr, ref power);
            }
            else
            {
                s = LB_API2_Declarations.LB_MeasureCW_PF(addr, ref power, ref pass_fail);
            }

            // Only a positive status updates the label, so a failed reading leaves the earlier
            // text shown.
            if (s > 0)
            {
                // Logarithmic units use two decimal places; a CURR_UNITS value not listed below
                // leaves the label unchanged.
                switch (CURR_UNITS)
                {
                    case LB_API2_Declarations.PWR_UNITS.DBKW:
                        lblLB_MeasureCW.Text = String.Format("{0:F} dBkW", power);
                        break;
                    case LB_API2_Declarations.PWR_UNITS.DBM:
                        lblLB_MeasureCW.Text = String.Format("{0:F} dBm", power);
                        break;
                    case LB_API2_Declarations.PWR_UNITS.DBREL:
                        lblLB_MeasureCW.Text = String.Format("{0:F} dB (rel)", power);
                        break;
                    case LB_API2_Declarations.PWR_UNITS.DBUV:
                        lblLB_MeasureCW.Text = String.Format("{0:F} dBuV", power);
                        break;
                    case LB_API2_Declarations.PWR_UNITS.DBW:
                        lblLB_MeasureCW.Text = String.Format("{0:F} dBW", power);
                        break;
                    // Linear units use scientific notation, so 0.00123 is shown as "1.230000E-003
                    // V".
                    case LB_API2_Declarations.PWR_UNITS.V:
                        lblLB_MeasureCW.Text = String.Format("{0:E} V", power);
                        break;
                    case LB_API2_Declarations.PWR_UNITS.W:
                        lblLB_MeasureCW.Text = String.Format("{0:E} W", power);
                        break;
                }
                // The result is added after the value, so a checked box gives text such as "-10.00
                // dBm - " followed by the pass_fail name.
                if (ckCWPF.Checked)
                {
                    lblLB_MeasureCW.Text = lblLB_MeasureCW.Text + " - " + pass_fail.ToString();
                }
            }
        }

        /// <summary>
        /// Takes one pulse reading from the sensor at currAddr, giving pulse, peak and CW power
        /// plus duty cycle. Unlike MeasCW, a failed status writes MSG_FAILED.
        /// </summary>
        private void MeasPulse()
        {
            int addr = currAddr;
            int s = 0;
            LB_API2_Declarations.PASS_FAIL_RESULT pass_fail = LB_API2_Declarations.PASS_FAIL_RESULT.NO_DETERMINATION;
            double powerP = 0.0;
            double powerC = 0.0;
            double powerPk = 0.0;
            double dc = 0.0;

            // ckPulsePF chooses the pass/fail variant; both fill the same four outputs in the same
            // order.
            if (!ckPulsePF.Checked)
            {
                // The native call's output order is pulse, peak, CW, then duty cycle, which is why
                // powerPk is passed before powerC.
                s = LB_API2_Declarations.LB_MeasurePulse(addr, ref powerP, ref powerPk, ref powerC, ref dc);
            }
            else
            {
                s = LB_API2_Declarations.LB_MeasurePulse_PF(addr, ref powerP, ref powerPk, ref powerC, ref dc, ref pass_fail);
            }
            // The label is written only for the unit cases listed; any other CURR_UNITS value
            // leaves the earlier text.
            if (s > 0)
            {
                // Every case formats the duty cycle as a percentage with two decimals, whatever
                // the power units.
                switch (CURR_UNITS)
                {
                    case LB_API2_Declarations.PWR_UNITS.DBKW:
                        // The duty cycle arrives as a fraction, so 0.25 is shown as "DC=25.00%".
                        lblLB_MeasurePulse.Text = String.Format("Pulse={0:F} dBkW,  Peak={1:F} dBkW, CW={2:F} dBkW, DC={3:F}%,", powerP, powerPk, powerC, dc * 100.0);
                        break;
                    case LB_API2_Declarations.PWR_UNITS.DBM:
                        lblLB_MeasurePulse.Text = String.Format("Pulse={0:F} dBm,  Peak={1:F} dBm, CW={2:F} dBm, DC={3:F}%,", powerP, powerPk, powerC, dc * 100.0);
                        break;
                    case LB_API2_Declarations.PWR_UNITS.DBREL:
                        lblLB_MeasurePulse.Text = String.Format("Pulse={0:F} dB,  Peak={1:F} dB, CW={2:F} dB, DC={3:F}%,", powerP, powerPk, powerC, dc * 100.0);
                        break;
                    case LB_API2_Declarations.PWR_UNITS.DBUV:
                        lblLB_MeasurePulse.Text = String.Format("Pulse={0:F} dBuV,  Peak={1:F} dBuV, CW={2:F} dBuV, DC={3:F}%,", powerP, powerPk, powerC, dc * 100.0);
                        break;
                    case LB_API2_Declarations.PWR_UNITS.DBW:
                        lblLB_MeasurePulse.Text = String.Format("Pulse={0:F} dBW,  Peak={1:F} dBW, CW={2:F} dBW, DC={3:F}%,", powerP, powerPk, powerC, dc * 100.0);
                        break;
                    // Linear units switch the three power values to scientific notation, while the
                    // duty cycle stays fixed-point.
                    case LB_API2_Declarations.PWR_UNITS.V:
                        lblLB_MeasurePulse.Text = String.Format("Pulse={0:E} V,  Peak={1:E} V, CW={2:E} V, DC={3:F}%,", powerP, powerPk, powerC, dc * 100.0);
                        break;
                    case LB_API2_Declarations.PWR_UNITS.W:
                        lblLB_MeasurePulse.Text = String.Format("Pulse={0:E} W,  Peak={1:E} W, CW={2:E} W, DC={3:F}%,", powerP, powerPk, powerC, dc * 100.0);
                        break;
                }
                // The pass/fail name is added after the trailing comma of the reading text.
                if (ckPulsePF.Checked)
                {
                    lblLB_MeasurePulse.Text = lblLB_MeasurePulse.Text + " - " + pass_fail.ToString();
                }
            }
            else
                lblLB_MeasurePulse.Text = MSG_FAILED;
        }
    }
}
