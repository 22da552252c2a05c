/*
 * Event handlers for one form, split across a partial class, that write device options, query
 * pulse measurements and run a diagnostic measurement. Option setters follow one pattern: they
 * parse the password, check the selected serial number, write through LB_Proprietary, then read
 * the value back through LB_API2_Declarations and show "Success" only when the read-back matches.
 * Query handlers read the shared currAddr, currGateIdx and currMarkerIdx and format the driver's
 * reply into a label. MeasureOnce runs either from a button or from tmrDiagCW; it uses the
 * inMeasurement and overWriteComplete fields to avoid overlapping runs and to choose overwrite or
 * append for the log file. cmdSweep leaves the last trace in the trAry and sb fields.
 */
using System;
using System.Data;
using System.Text;
using System.Windows.Forms;
using System.IO;

namespace BelriLia
{
    public partial class RgrTest_Tabbed : Form
    {

        //----------------------------------------------------------------------
        //  Implementation
        //----------------------------------------------------------------------
        private void btnLB_SetRecorderOutOption_Click(object sender, EventArgs e)
        {
            // The password must parse as an int; any non-numeric text stops the handler before the
            // device is touched.
            int PW = 0;
            if (int.TryParse(txtPassWord.Text, out PW)) PW = Convert.ToInt32(txtPassWord.Text);
            else
            {
                MessageBox.Show("Invalid password");
                return;
            }
            // currSN is the serial of the selected device; null means no device has been chosen
            // yet.
            String SerNum = currSN;

            if (SerNum == null)
            {
                System.Windows.Forms.MessageBox.Show("Select a device and retry");
                return;
            }
            // Only a length of exactly 6 passes. Other lengths show a message and skip the else
            // branch, so the method simply ends without a driver call.
            if ((SerNum.Length < 6) || (SerNum.Length > 6))
            {
                System.Windows.Forms.MessageBox.Show("Serial number must be exactly 6 characters...re-enter the serial number and retry");
            }
            else
            {
                // ST_OFF is only a placeholder, because every path that reaches the driver
                // overwrites it from the combo box.
                LB_API2_Declarations.FEATURE_STATE StateValue = LB_API2_Declarations.FEATURE_STATE.ST_OFF;

                // The combo index is cast straight to FEATURE_STATE, so item order in
                // cboLB_SetRecorderOutOption must match the enum's integer values. An index of -1
                // means nothing is selected.
                if (cboLB_SetRecorderOutOption.SelectedIndex >= 0)
                    StateValue = (LB_API2_Declarations.FEATURE_STATE)cboLB_SetRecorderOutOption.SelectedIndex;
                else
                {
                    MessageBox.Show("Select an option value and retry");
                    return;
                }
                int rslt = 0;

                //Call the driver
                rslt = LB_Proprietary.LB_SetRecorderOutOption(SerNum, PW, StateValue);

                //Check
                if (rslt > 0)
                {
                    // The set call's result alone is not trusted. The option is read back by
                    // serial, and success requires both a good read and a state equal to the one
                    // requested.
                    LB_API2_Declarations.FEATURE_STATE DevState = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
                    rslt = LB_API2_Declarations.LB_GetRecorderOutOption(SerNum, ref DevState);
                    if ((rslt > 0) && (StateValue == DevState))
                    {
                        lblLB_SetRecorderOutOption.Text = "Success: " + DevState.ToString();
                    }
                    else
                    {
                        // DevState is shown even on failure, so the user sees what the device now
                        // reports. If the read itself failed, it still holds ST_OFF.
                        lblLB_SetRecorderOutOption.Text = "Failed: " + DevState.ToString();
                    }
                }
                else
                {
                    // A zero or negative result from the setter means the write was refused, for
                    // example because of a wrong password, and no read-back is attempted.
                    lblLB_SetRecorderOutOption.Text = MSG_FAILED;
                }
            }
        }

        /// <summary>
        /// Same validate, write, read-back and compare sequence as the recorder-out handler,
        /// applied to the best-match option.
        /// </summary>
        private void btnLB_SetBestMatchOpt_Click(object sender, EventArgs e)
        {
            int PW = 0;
            if (int.TryParse(txtPassWord.Text, out PW)) PW = Convert.ToInt32(txtPassWord.Text);
            else
            {
                MessageBox.Show("Invalid password");
                return;
            }
            String SerNum = currSN;

            if (SerNum == null)
            {
                System.Windows.Forms.MessageBox.Show("Select a device and retry");
                return;
            }
            if ((SerNum.Length < 6) || (SerNum.Length > 6))
            {
                System.Windows.Forms.MessageBox.Show("Serial number must be exactly 6 characters...re-enter the serial number and retry");
            }
            else
            {
                LB_API2_Declarations.FEATURE_STATE StateValue = LB_API2_Declarations.FEATURE_STATE.ST_OFF;

                // As with the other feature options, the combo index doubles as the FEATURE_STATE
                // value.
                if (cboLB_SetBestMatchOpt.SelectedIndex >= 0)
                    StateValue = (LB_API2_Declarations.FEATURE_STATE)cboLB_SetBestMatchOpt.SelectedIndex;
                else
                {
                    MessageBox.Show("Select an option value and retry");
                    return;
                }
                int rslt = 0;

                //Call the driver
                rslt = LB_Proprietary.LB_SetBestMatchOpt(SerNum, PW, StateValue);

                //Check
                if (rslt > 0)
                {
                    LB_API2_Declarations.FEATURE_STATE DevState = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
                    // Reads the option back so that the label reflects what the device actually
                    // stored, not just what the setter returned.
                    rslt = LB_API2_Declarations.LB_GetBestMatchOpt(SerNum, ref DevState);
                    if ((rslt > 0) && (StateValue == DevState))
                    {
                        lblLB_SetBestMatchOpt.Text = "Success: " + DevState.ToString();
                    }
                    else
                    {
                        lblLB_SetBestMatchOpt.Text = "Failed: " + DevState.ToString();
                    }
                }
                else
                {
                    lblLB_SetBestMatchOpt.Text = MSG_FAILED;
                }
            }
        }




        /// <summary>
        /// Same sequence again for the trigger option, using cboLB_SetTriggerOpt and
        /// lblLB_SetTriggerOpt.
        /// </summary>
        private void btnLB_SetTriggerOpt_Click(object sender, EventArgs e)
        {
            int PW = 0;
            if (int.TryParse(txtPassWord.Text, out PW)) PW = Convert.ToInt32(txtPassWord.Text);
            else
            {
                MessageBox.Show("Invalid password");
                return;
            }
            String SerNum = currSN;
            if (SerNum == null)
            {
                System.Windows.Forms.MessageBox.Show("Select a device and retry");
                return;
            }
            if ((SerNum.Length < 6) || (SerNum.Length > 6))
            {
                System.Windows.Forms.MessageBox.Show("Serial number must be exactly 6 characters...re-enter the serial number and retry");
            }
            else
            {
                LB_API2_Declarations.FEATURE_STATE StateValue = LB_API2_Declarations.FEATURE_STATE.ST_OFF;

                if (cboLB_SetTriggerOpt.SelectedIndex >= 0)
                    StateValue = (LB_API2_Declarations.FEATURE_STATE)cboLB_SetTriggerOpt.SelectedIndex;
                else
                {
                    MessageBox.Show("Select an option value and retry");
                    return;
                }
                int rslt = 0;

                //Call the driver
                rslt = LB_Proprietary.LB_SetTriggerOpt(SerNum, PW, StateValue);

                //Check
                if (rslt > 0)
                {
                    LB_API2_Declarations.FEATURE_STATE DevState = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
                    // Success needs a positive result from this read and a state equal to
                    // StateValue.
                    rslt = LB_API2_Declarations.LB_GetTriggerOpt(SerNum, ref DevState);
                    if ((rslt > 0) && (StateValue == DevState))
                    {
                        lblLB_SetTriggerOpt.Text = "Success: " + DevState.ToString();
                    }
                    else
                    {
                        lblLB_SetTriggerOpt.Text = "Failed: " + DevState.ToString();
                    }
                }
                else
                {
                    lblLB_SetTriggerOpt.Text = MSG_FAILED;
                }
            }
        }

        /// <summary>
        /// Same sequence for the filter option.
        /// </summary>
        private void btnLB_SetFilterOpt_Click(object sender, EventArgs e)
        {
            int PW = 0;
            if (int.TryParse(txtPassWord.Text, out PW)) PW = Convert.ToInt32(txtPassWord.Text);
            else
            {
                MessageBox.Show("Invalid password");
                return;
            }
            String SerNum = currSN;
            if (SerNum == null)
            {
                System.Windows.Forms.MessageBox.Show("Select a device and retry");
                return;
            }
            if ((SerNum.Length < 6) || (SerNum.Length > 6))
            {
                System.Windows.Forms.MessageBox.Show("Serial number must be exactly 6 characters...re-enter the serial number and retry");
            }
            else
            {
                LB_API2_Declarations.FEATURE_STATE StateValue = LB_API2_Declarations.FEATURE_STATE.ST_OFF;

                if (cboLB_SetFilterOpt.SelectedIndex >= 0)
                    StateValue = (LB_API2_Declarations.FEATURE_STATE)cboLB_SetFilterOpt.SelectedIndex;
                else
                {
                    MessageBox.Show("Select an option value and retry");
                    return;
                }
                int rslt = 0;

                //Call the driver
                rslt = LB_Proprietary.LB_SetFilterOpt(SerNum, PW, StateValue);

                //Check
                if (rslt > 0)
                {
                    LB_API2_Declarations.FEATURE_STATE DevState = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
                    // A mismatch between the requested state and the read-back is labelled
                    // "Failed" even though the setter reported success.
                    rslt = LB_API2_Declarations.LB_GetFilterOpt(SerNum, ref DevState);
                    if ((rslt > 0) && (StateValue == DevState))
                    {
                        lblLB_SetFilterOpt.Text = "Success: " + DevState.ToString();
                    }
                    else
                    {
                        lblLB_SetFilterOpt.Text = "Failed: " + DevState.ToString();
                    }
                }
                else
                {
                    lblLB_SetFilterOpt.Text = MSG_FAILED;
                }
            }
        }

        /// <summary>
        /// Writes the model number and verifies it by serial after the user reconnects the sensor.
        /// </summary>
        private void btnLB_SetModelNumber_Click(object sender, EventArgs e)
        {
            int PW = 0;
            if (int.TryParse(txtPassWord.Text, out PW)) PW = Convert.ToInt32(txtPassWord.Text);
            else
            {
                MessageBox.Show("Invalid password");
                return;
            }
            String SerNum = currSN;
            if (SerNum == null)
            {
                System.Windows.Forms.MessageBox.Show("Select a device and retry");
                return;
            }
            if ((SerNum.Length < 6) || (SerNum.Length > 6))
            {
                System.Windows.Forms.MessageBox.Show("Serial number must be exactly 6 characters...re-enter the serial number and retry");
            }
            else
            {
                // MNUknwn is also what the device is set to if the combo index falls outside the
                // cases 0 to 18.
                LB_API2_Declarations.MODEL_NUMBER ModelNumber = LB_API2_Declarations.MODEL_NUMBER.MNUknwn;

                // The combo items do not map to the enum by cast here. The switch fixes the
                // mapping, and indices 0 and 10 both select MNUknwn.
                if (cboLB_SetModelNumber.SelectedIndex >= 0)
                    switch (cboLB_SetModelNumber.SelectedIndex)
                    {
                        case 0: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.MNUknwn; break;
                        case 1: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.LB4xxA; break;
                        case 2: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.LB478A; break;
                        case 3: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.LB479A; break;
                        case 4: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.LB480A; break;
                        case 5: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.LB559A; break;
                        case 6: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.LB579A; break;
                        case 7: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.LB589A; break;
                        case 8: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.LB679A; break;
                        case 9: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.LB680A; break;
                        case 10: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.MNUknwn; break;
                        case 11: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.GOEMOEM; break;
                        case 12: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.GUnSet; break;
                        case 13: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.GT8888A; break;
                        case 14: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.GT8551A; break;
                        case 15: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.GT8552A; break;
                        case 16: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.GT8553A; break;
                        case 17: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.GT8554A; break;
                        case 18: ModelNumber = LB_API2_Declarations.MODEL_NUMBER.GT8555A; break;
                    }
                else
                {
                    MessageBox.Show("Select an option value and retry");
                    return;
                }
                int rslt = 0;

                //Call the driver
                rslt = LB_Proprietary.LB_SetModelNumber(SerNum, PW, ModelNumber);

                //Check
                if (rslt > 0)
                {
                    // This modal box blocks until OK is clicked, so the read-back below happens
                    // only after the user has reconnected the sensor.
                    System.Windows.Forms.MessageBox.Show("Disconnect and reconnect the sensor...then click OK");
                    LB_API2_Declarations.MODEL_NUMBER DevModelNumber = LB_API2_Declarations.MODEL_NUMBER.MNUknwn;
                    // Reads by serial number rather than by address, so the same SerNum still
                    // identifies the device after reconnection.
                    rslt = LB_API2_Declarations.LB_GetModelNumber_SN(SerNum, ref DevModelNumber);
                    if ((rslt > 0) && (ModelNumber == DevModelNumber))
                    {
                        lblLB_SetModelNumber.Text = "Success: " + DevModelNumber.ToString();
                    }
                    else
                    {
                        lblLB_SetModelNumber.Text = "Failed: " + DevModelNumber.ToString();
                    }
                }
                else
                {
                    lblLB_SetModelNumber.Text = MSG_FAILED;
                }
            }
        }

        /// <summary>
        /// Unlike the option setters, the device is addressed by currIdx, because the serial is the
        /// value being changed. The whole body is wrapped so that any exception ends as MSG_FAILED.
        /// </summary>
        private void btnLB_SetSerialNumber_Click(object sender, EventArgs e)
        {
            try
            {
                int PW = 0;
                if (int.TryParse(txtPassWord.Text, out PW)) PW = Convert.ToInt32(txtPassWord.Text);
                else
                {
                    MessageBox.Show("Invalid password...enter password and retry!", "Change Serial Number", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                    return;
                }

                String newSN = txtLB_SetSerialNumber.Text;
                // TextBox.Text is never null, so only the length needs checking. For example,
                // "12345" or "1234567" is rejected before any write.
                if (newSN.Length != 6)
                {
                    MessageBox.Show("Serial number must be exactly 6 characters...\nre-enter serial number and retry", "Change Serial Number", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                    return;
                }
                // A result below 1 means the write failed, and the instruction dialog and
                // read-back are skipped.
                int rslt = LB_Proprietary.LB_SetSerialNumber(currIdx, PW, newSN);
                if (rslt < 1)
                {
                    MessageBox.Show("Error occurred while setting the serial number...", "Change Serial Number", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                    lblLB_SetSerialNumber.Text = MSG_FAILED;
                    return;
                }

                // The new serial may make the system treat the sensor as new hardware, so the user
                // is walked through reconnection before the read-back.
                MessageBox.Show("Follow the process as shown below\n\n1. Disconnect, reconnect sensor\n2. Wait for system to show \"New Hardware Found\" dialog\n\n    ...if a dialog box appears continue with step 3, otherwise\n    ...skip to step 5\n\n3. Respond to dialog prompts in \"New Hardware Found\"\n4. Wait for hardware ready to use message\n5. Click OK...", "Change Serial Number", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                //
                //   Now get the serial number.....
                //
                System.Text.ASCIIEncoding ASCIIText = new System.Text.ASCIIEncoding();

                // The buffer holds exactly the six characters enforced above. The driver receives
                // a reference to its first element, and the bytes are decoded as ASCII for
                // display.
                byte[] serNum = new byte[6];
                // Reads back at the same index used for the write.
                int readIdx = currIdx;
                rslt = LB_API2_Declarations.LB_GetSerNo_Idx(readIdx, ref serNum[0]);
                if (rslt >= 1) lblLB_SetSerialNumber.Text = "Success: " + ASCIIText.GetString(serNum);
                else lblLB_SetSerialNumber.Text = MSG_FAILED;

            }
            catch (System.Exception)
            {
                // Any exception, including one from the driver calls, leaves only the failure text
                // in the label.
                lblLB_SetSerialNumber.Text = MSG_FAILED;
            }
        }

        /// <summary>
        /// Sets the trigger-out mode with no password or read-back; the combo index is cast
        /// directly to TRIGGER_OUT_MODE.
        /// </summary>
        private void btnPP_SetTriggerOut_Click(object sender, EventArgs e)
        {
            int Addr = currAddr;
            // Item order in cboPP_SetTriggerOut must match the enum's integer values.
            LB_API2_Declarations.TRIGGER_OUT_MODE Mode = (LB_API2_Declarations.TRIGGER_OUT_MODE)cboPP_SetTriggerOut.SelectedIndex;
            int rslt = LB_API2_Declarations.PP_SetTriggerOut(Addr, Mode);
            if (rslt < 1) lblPP_SetTriggerOut.Text = MSG_FAILED;
            else lblPP_SetTriggerOut.Text = MSG_SUCCESS;

        }
        private void btnPP_GetTriggerOut_Click(object sender, EventArgs e)
        {
            int Addr = currAddr;
            // TRG_OUT_DISABLED is only the starting value; the driver overwrites it when the call
            // succeeds.
            LB_API2_Declarations.TRIGGER_OUT_MODE Mode = LB_API2_Declarations.TRIGGER_OUT_MODE.TRG_OUT_DISABLED;

            int rslt = LB_API2_Declarations.PP_GetTriggerOut(Addr, ref Mode);
            if (rslt < 1) lblPP_GetTriggerOut.Text = MSG_FAILED;
            else lblPP_GetTriggerOut.Text = "Success: " + Mode.ToString();
        }

        /// <summary>
        /// Reads the overshoot for the gate selected by currGateIdx on the device at currAddr.
        /// </summary>
        private void btnPP_GetGateOverShoot_Click(object sender, EventArgs e)
        {
            int Addr = currAddr;
            int Index = currGateIdx;
            double Overshoot = 0.0;

            int rslt = LB_API2_Declarations.PP_GetGateOverShoot(Addr, Index, ref Overshoot);
            if (rslt <= 0)
            {
                lblPP_GetGateOverShoot.Text = MSG_FAILED;
                return;
            }

            // Shown with three decimals, so an overshoot of 1.23456 displays as MSG_SUCCESS
            // followed by ": 1.235 dB".
            lblPP_GetGateOverShoot.Text = MSG_SUCCESS + String.Format(": {0:F3} dB", Overshoot);
        }

        private void btnLB_DriverVersion_Click(object sender, EventArgs e)
        {
            // The returned integer is shown as it is, with no success check.
            int DriverVersion = LB_API2_Declarations.LB_DriverVersion();
            lblLB_DriverVersion.Text = DriverVersion.ToString();
        }

        /// <summary>
        /// Same pattern as the overshoot query, for the gate's pulse power.
        /// </summary>
        private void btnPP_GetGatePulsePower_Click(object sender, EventArgs e)
        {
            int Addr = currAddr;
            int Index = currGateIdx;
            double PulsePower = 0.0;

            int rslt = LB_API2_Declarations.PP_GetGatePulsePower(Addr, Index, ref PulsePower);
            if (rslt <= 0)
            {
                lblPP_GetGatePulsePower.Text = MSG_FAILED;
                return;
            }

            lblPP_GetGatePulsePower.Text = MSG_SUCCESS + String.Format(": {0:F3} dB", PulsePower);
        }

        /// <summary>
        /// Each timer tick takes one reading. MeasureOnce itself skips a tick that arrives while a
        /// reading is still running.
        /// </summary>
        private void tmrDiagCW_Tick(object sender, EventArgs e)
        {
            MeasureOnce();
        }

        /// <summary>
        /// Converts dBm to watts as 10^(dBm/10) milliwatts. For example, 0 dBm gives 1e-3 W and 30
        /// dBm gives 1 W.
        /// </summary>
        private double DBM2WATTS(double DBM)
        {
            return Math.Pow(10.0, (DBM / 10.0)) * 1e-3;
        }
        /// <summary>
        /// Inverse of DBM2WATTS: 1e-3 W gives 0 dBm and 1 W gives 30 dBm. Zero or negative watts
        /// yield a non-finite result from Log10.
        /// </summary>
        private double WATTS2DBM(double WATTS)
        {
            return (10.0 * Math.Log10(WATTS / 1e-3));
        }

        private void btnLB_DiagCW_Click(object sender, EventArgs e)
        {
            // While continuous mode is running, manual clicks are ignored so that button readings
            // do not mix into the timed log.
            if (tmrDiagCW.Enabled) return;

            MeasureOnce();
        }

        /// <summary>
        /// Takes one CW diagnostic reading, formats it as a single line, and optionally appends it
        /// to a file and to lstDiagRslt.
        /// </summary>
        private void MeasureOnce()
        {
            int addr = currAddr;
            int rslt=0;
            double LED1Amp = 100.0;
            double LED1PW = 0.0;
            double LED1Temp = 0.0;
            double LED1TimeW = 0.0;
            double LED2Amp = 100.0;
            double LED2PW = 0.0;
            double LED2Temp = 0.0;
            double LED2TimeW = 0.0;
            double PD1Amp = 0.0;
            double PD1Temp = 0.0;
            double PD2Amp = 0.0;
            double PD2Temp = 0.0;

            String info;

            // The averaging count is read from udAverages on every call, so changes take effect
            // from the next reading.
            int avgcnt = (int)udAverages.Value;

            // Reentrancy guard: a second call made while this one is still working, for example
            // from a timer tick, returns immediately.
            if (inMeasurement) return;
            inMeasurement = true;

            // One call fills all twelve outputs. avgcnt is the number of averages taken by the
            // driver. When the call fails, MSG_FAILED is shown and logged in place of the readings.
            rslt = LB_API2_Declarations.LB_DiagCW(addr, avgcnt,
                             ref LED1Temp, ref LED2Temp, ref PD1Temp, ref PD2Temp,
                             ref LED1Amp, ref LED1PW, ref PD1Amp, ref PD2Amp,
                             ref LED1TimeW, ref LED2TimeW, ref LED2Amp, ref LED2PW);
            // The text order differs from the driver's argument order: LED1 amp and power, four
            // temperatures, LED2 amp and power, the two PD amps, then the two time values. Amps
            // and powers get three decimals, and the other values are rounded to whole numbers.
            info = LED1Amp.ToString("##0.000") + "   " + LED1PW.ToString("##0.000") + "   " +
                   LED1Temp.ToString("####0") + "   " + LED2Temp.ToString("####0") + "   " +
                   PD1Temp.ToString("####0") + "   " + PD2Temp.ToString("####0") + "   " +
                   LED2Amp.ToString("##0.000") + "   " + LED2PW.ToString("##0.000") + "   " +
                   PD1Amp.ToString("####0") + "   " + PD2Amp.ToString("####0") + "   " +
                   LED1TimeW.ToString("####0") + "   " + LED2TimeW.ToString("####0");
            // The line is built first and then discarded on failure, so a failed reading is logged
            // as MSG_FAILED rather than as the initial values.
            if (rslt < 1) info = MSG_FAILED;

            if (chkLog2File.Checked) //Logging is checked
            {
                // The folder and file name are joined with a backslash; txtPath should not end in
                // one.
                string fn = txtPath.Text + "\\" + txtFileName.Text;
                try
                {
                    TextWriter tw;
                    // In continuous mode the first write of a run uses overWriteComplete, which is
                    // false just after the checkbox changes, so it replaces the file. The flag is
                    // then set so every later tick appends. Manual readings follow the rbAppend
                    // choice instead.
                    if (tmrDiagCW.Enabled)
                    {
                        tw = new StreamWriter(fn, overWriteComplete);
                        overWriteComplete = true;  //Set to true to append
                    }
                    else tw = new StreamWriter(fn, rbAppend.Checked);

                    // Each record is the date, a tab, the time of day, a tab, and the reading
                    // line.
                    tw.WriteLine(DateTime.Now.Date.ToString("yyyy/dd/MM") + "\t" + DateTime.Now.TimeOfDay.ToString() + "\t" + info);
                    // The file is opened and closed for each line, so every reading is on disk
                    // before the next one.
                    tw.Flush(); tw.Close(); tw.Dispose();
                }
                catch (Exception)
                {
                    // A file error is reported but does not stop the reading from reaching the
                    // list below.
                    MessageBox.Show("Unable to open file...", "Write Data to File", MessageBoxButtons.OK, MessageBoxIcon.Error);
                }
            }

            //Write to list
            if (chkLogToList.Checked)
            {
                lstDiagRslt.Items.Add(info);
                // Visible rows equal the client height divided by the item height. With a height
                // of 130 and rows of 13, 10 rows fit, so with 25 items TopIndex becomes 15 and the
                // last 10 items show.
                if (lstDiagRslt.Items.Count - (lstDiagRslt.ClientRectangle.Height / (lstDiagRslt.GetItemHeight(0))) > 0)
                    lstDiagRslt.TopIndex = lstDiagRslt.Items.Count - (lstDiagRslt.ClientRectangle.Height / (lstDiagRslt.GetItemHeight(0)));
            }

            // The guard is cleared only at the end, so the next reading can start.
            inMeasurement = false;
        }

        private void btnClr_Click(object sender, EventArgs e)
        {
            lstDiagRslt.Items.Clear();
        }

        private void btnNewDefault_Click(object sender, EventArgs e)
        {
            // Builds a default name from the serial and the current time as yyyyMMdd_HHmmss. For
            // example, serial ABC123 at 09:05:07 gives "ABC123_" followed by the date digits, then
            // "_090507.txt".
            txtFileName.Text = currSN + "_" + System.DateTime.Now.Year.ToString() + System.DateTime.Now.Month.ToString("00") + System.DateTime.Now.Day.ToString("00") + "_" + System.DateTime.Now.Hour.ToString("00") + System.DateTime.Now.Minute.ToString("00") + System.DateTime.Now.Second.ToString("00") + ".txt";
        }

        private void btnBrowse_Click(object sender, EventArgs e)
        {
            // The dialog result is not checked; the path box takes whatever SelectedPath holds
            // when the dialog closes.
            brwsPath.ShowDialog();
            txtPath.Text = brwsPath.SelectedPath;
        }


        private void chkContinuousDiag_CheckedChanged(object sender, EventArgs e)
        {
            // The interval in milliseconds is half the averaging count, with a floor of 100. For
            // example, 500 averages give 250 ms, while 150 averages give 75, which is raised to
            // 100.
            tmrDiagCW.Interval = (int)(Convert.ToDouble(udAverages.Value) / 2.0);
            if (tmrDiagCW.Interval < 100) tmrDiagCW.Interval = 100;

            // Starting or stopping the timer also clears overWriteComplete, so the next continuous
            // run begins by overwriting the log file.
            tmrDiagCW.Enabled = chkContinuousDiag.Checked;
            overWriteComplete = false;
        }

        private void udAverages_ValueChanged(object sender, EventArgs e)
        {
            // Keeps the interval in step with the averaging count while the timer may already be
            // running, using the same half-count rule and 100 ms floor.
            tmrDiagCW.Interval = (int)(Convert.ToDouble(udAverages.Value) / 2.0);
            if (tmrDiagCW.Interval < 100) tmrDiagCW.Interval = 100;
        }

        private void btnPP_GetPulseEdgesPosition_Click(object sender, EventArgs e)
        {
            int rslt = 0;
            int addr = currAddr;
            // The threshold is truncated to an int for this call, while the time-based variant
            // below passes it as a double.
            int Threshold = (int)udPulseEdgesPos.Value;
            int Leftpos = 0, Rightpos = 0;
            rslt = LB_API2_Declarations.PP_GetPulseEdgesPosition(addr, Threshold, ref Leftpos, ref Rightpos);
            String DisplayInfo;
            if (rslt > 0)
                DisplayInfo = "Left: " + Leftpos.ToString("#####0") + "    Right: " + Rightpos.ToString("#####0");
            else
            {
                DisplayInfo = "Error - PP_GetPulseEdgesPosition";
            }
            lblPulseEdgesPos.Text = DisplayInfo;
        }

        private void btnPP_GetPulseEdgesTime_Click(object sender, EventArgs e)
        {
            int rslt = 0;
            int addr = currAddr;
            // The updown's decimal value is converted to double for the driver.
            double Threshold = (double)udPulseEdgesTime.Value;
            double LeftTime = 0.0, RightTime = 0.0;
            rslt = LB_API2_Declarations.PP_GetPulseEdgesTime(addr, Threshold, ref LeftTime, ref RightTime);
            String DisplayInfo;
            if (rslt > 0)
                DisplayInfo = "Left: " + LeftTime.ToString("#####0.000") + "usec    Right: " + RightTime.ToString("#####0.000") + "usec";
            else
            {
                DisplayInfo = "Error - PP_GetPulseEdgesTime";
            }
            lblPulseEdgesTime.Text = DisplayInfo;
        }

        /// <summary>
        /// The position and amplitude for the marker selected by currMarkerIdx are read one after
        /// the other. The amplitude is requested only if the position read succeeded, and either
        /// failure shows MSG_FAILED.
        /// </summary>
        private void btnGetMarkerPosition_Click(object sender, EventArgs e)
        {
            int rslt = 0;
            double Amp = 0.0;
            int addr = currAddr;
            int idx = currMarkerIdx;
            int pos = 0;
            rslt = LB_API2_Declarations.PP_GetMarkerPosition(addr, idx, ref pos);
            if (rslt > 0)
            {
                rslt = LB_API2_Declarations.PP_GetMarkerAmp(addr, idx, ref Amp);
                // For example, position 42 and amplitude -12.34567 display as "42  -12.346".
                if (rslt > 0) lblGetMarkerPosition.Text = pos.ToString() + "  " + Amp.ToString("##0.0##");
                else lblGetMarkerPosition.Text = MSG_FAILED;
            }
            else lblGetMarkerPosition.Text = MSG_FAILED;
        }

        /// <summary>
        /// Same two-step read as the marker position, but using the marker's time. Each failed step
        /// returns early.
        /// </summary>
        private void btnPP_GetMarkerPositionTime_Click(object sender, EventArgs e)
        {
            int rslt = 0;
            int addr = currAddr;
            int idx = currMarkerIdx;
            double time = 0;
            rslt = LB_API2_Declarations.PP_GetMarkerPositionTime(addr, idx, ref time);
            if (rslt <= 0)
            {
                lblGetMarkerTime.Text = MSG_FAILED;
                return;
            }
            double Amp = 0.0;
            rslt = LB_API2_Declarations.PP_GetMarkerAmp(addr, idx, ref Amp);
            if (rslt <= 0)
            {
                lblGetMarkerTime.Text = MSG_FAILED;
                return;
            }
            // The unit text is part of the format string, so 1.5 displays as "1.50 usec" and
            // 1.234567 as "1.23457 usec".
            lblGetMarkerTime.Text = time.ToString("##0.00### usec") + ":   " + Amp.ToString("##0.0##");
        }

        private void btnLB_DiagStoreCoeff_Click(object sender, EventArgs e)
        {
            int addr = currAddr;
            int rslt = 0;
            // Asks the device at currAddr to store its diagnostic coefficients. The result is
            // stored in rslt and not shown.
            rslt = LB_API2_Declarations.LB_DiagStoreCoeff(addr);
        }

        private void btnClearRawBuff_Click(object sender, EventArgs e)
        {
            lstRawBuff.Items.Clear();
        }

        /// <summary>
        /// Reads two raw buffers, each with 2 info values and 126 data values. The data values are
        /// appended to lstRawBuff, and all 256 values are copied to the clipboard, one per line.
        /// </summary>
        private void btnLB_DiagGetRawBuff_Click(object sender, EventArgs e)
        {
            int addr = currAddr;
            int i, rslt = 0;
            // Array sizes must match what the driver fills: 2 info and 126 data entries per RF
            // channel.
            double[] rf1_info_buf = new double[2];
            double[] rf1_data_buf = new double[126];
            double[] rf2_info_buf = new double[2];
            double[] rf2_data_buf = new double[126];
            StringBuilder rawbuff = new StringBuilder("");

            // On failure the list shows MSG_FAILED, and nothing is listed or copied.
            rslt = LB_API2_Declarations.LB_DiagGetRawBuff(addr, rf1_info_buf, rf1_data_buf, rf2_info_buf, rf2_data_buf);
            if (rslt < 1)
            {
                lstRawBuff.Items.Add(MSG_FAILED);
                return;
            }
            // The info values go only to the clipboard text, not to the list.
            rawbuff.Append(rf1_info_buf[0].ToString("#####0") + "\n");
            rawbuff.Append(rf1_info_buf[1].ToString("#####0") + "\n");
            for (i = 0; i < 126; i++)
            {
                rawbuff.Append(rf1_data_buf[i].ToString("#####0") + "\n");
                // Items are added without clearing the list first, so repeated reads accumulate
                // until btnClearRawBuff is clicked.
                lstRawBuff.Items.Add(rf1_data_buf[i].ToString("#####0"));
            }
            rawbuff.Append(rf2_info_buf[0].ToString("#####0") + "\n");
            rawbuff.Append(rf2_info_buf[1].ToString("#####0") + "\n");
            for (i = 0; i < 126; i++)
            {
                rawbuff.Append(rf2_data_buf[i].ToString("#####0") + "\n");
                lstRawBuff.Items.Add(rf2_data_buf[i].ToString("#####0"));
            }

            //Copy buffer to clipboard
            Clipboard.Clear();
            // Clears the clipboard and then puts the full text on it for pasting elsewhere.
            Clipboard.SetText(rawbuff.ToString());
        }

        /// <summary>
        /// Delta counterpart of the marker-time query: reads the delta time and then the delta
        /// amplitude for currMarkerIdx, stopping at the first failure.
        /// </summary>
        private void btnGetDeltaMarkerTime_Click(object sender, EventArgs e)
        {
            int rslt = 0;
            int addr = currAddr;
            int idx = currMarkerIdx;
            double time = 0;
            rslt = LB_API2_Declarations.PP_GetMarkerDeltaTime(addr, idx, ref time);
            if (rslt <= 0)
            {
                lblGetDeltaMarkerTime.Text = MSG_FAILED;
                return;
            }
            double Amp = 0.0;
            rslt = LB_API2_Declarations.PP_GetMarkerDeltaAmp(addr, idx, ref Amp);
            if (rslt <= 0)
            {
                lblGetDeltaMarkerTime.Text = MSG_FAILED;
                return;
            }

            // Formatted like the absolute marker time, for example "1.50 usec:   -3.2".
            lblGetDeltaMarkerTime.Text = time.ToString("##0.00### usec") + ":   " + Amp.ToString("##0.0##");
        }


        /// <summary>
        /// Checks the connection, initializes the sensor, sizes a buffer from the trace length,
        /// fetches the trace, and lists it. Each failed step writes its own formatted message with
        /// the address and stops.
        /// </summary>
        private void cmdSweep_Click(object sender, EventArgs e)
        {
            int addr = currAddr;
            // sb is replaced for each sweep, so it only ever holds the latest trace as
            // tab-separated index and amplitude lines.
            sb = new StringBuilder();
            lblPP_GetTrace.Text = String.Format(MSG_SENSOR_TRYING_TO_INITALIZE, addr);
            // Refresh paints the "trying" message before the blocking driver calls below start.
            lblPP_GetTrace.Refresh();
            if (LB_API2_Declarations.LB_IsSensorConnected_Addr(addr) < 1)
            {
                lblPP_GetTrace.Text = String.Format(MSG_SENSOR_IS_NOT_CONNECTED, addr);
                return;
            }

            if (LB_API2_Declarations.LB_InitializeSensor_Addr(addr) < 1)
            {
                lblPP_GetTrace.Text = String.Format(MSG_SENSOR_FAILED_INITIALIZATION, addr);
                return;
            }

            // A length of zero or less is treated as an error, so no zero-sized array is
            // allocated.
            int traceLen = LB_API2_Declarations.PP_GetTraceLength(addr);
            if (traceLen <= 0)
            {
                lblPP_GetTrace.Text = String.Format(MSG_TRACE_LENGTH_ERROR, addr);
                return;
            }

            int count = 0;
            trAry = new double[traceLen];
            // The driver writes into trAry through a reference to its first element. traceLen caps
            // the size, and count returns how many points were actually filled.
            int rslt = LB_API2_Declarations.PP_GetTrace(addr, ref trAry[0], traceLen, ref count);

            if (rslt < 1)
            {
                lblPP_GetTrace.Text = String.Format(MSG_GET_TRACE_ERROR, addr);
                return;
            }

            // Both the buffer size and the filled count are reported, so a short trace can be
            // seen.
            lblPP_GetTrace.Text = String.Format(MSG_GET_TRACE_SUCCEEDED, addr, traceLen, count);

            lstPP_GetTrace.Items.Clear();
            // The header's column widths match the row format below.
            lstPP_GetTrace.Items.Add("  Idx      Amp(dBm)");
            for (int i = 0; i < count; i++)
            {
                // The index is right-aligned in 6 characters and the amplitude in 12 with three
                // decimals. For example, index 3 with -20.5 becomes "     3     -20.500".
                lstPP_GetTrace.Items.Add(String.Format("{0,6:d}{1,12:F3}", i, trAry[i]));
                sb.Append(i);
                sb.Append('\t');
                sb.Append(trAry[i]);
                sb.Append('\n');
            }
        }

    }
}
