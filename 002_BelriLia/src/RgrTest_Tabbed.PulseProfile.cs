/*
 * Event handlers for the pulse-profile tab of the test form, each driving the sensor whose address
 * is in currAddr through static calls on LB_API2_Declarations. Most handlers follow one pattern:
 * read inputs from form controls, make one or a few API calls, treat a return below 1 as failure,
 * and write MSG_FAILED, MSG_SUCCESS or the returned values into a label. The handlers share form
 * state: marker handlers read currMarkerIdx, which udMkrIdx_ValueChanged keeps in step with the
 * marker up-down, and the trace text that btnPP_GetTrace_Click builds in sb is what btnCopy_Click
 * puts on the clipboard. So a trace has to be read before Copy gives anything useful.
 */
using System;
using System.Text;
using System.Windows.Forms;

namespace BelriLia
{
    public partial class RgrTest_Tabbed : System.Windows.Forms.Form
    {
        #region PP_SetSweepDelayMode Members
        /// <summary>
        /// Reads the sweep delay mode through a ref argument. A return below 1 is failure. On
        /// success a mode of 0 shows as OFF and any other value, not only 1, shows as ON.
        /// </summary>
        private void btnGetSweepDelayMode_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            int mode = 0;

            int ret = LB_API2_Declarations.PP_GetSweepDelayMode(addr, ref mode);
            if (ret < 1)
                lblGetSweepDelayMode.Text = MSG_FAILED;
            else
            {
                if (mode == 0)
                    lblGetSweepDelayMode.Text = "OFF : Success";
                else
                    lblGetSweepDelayMode.Text = "ON : Success";
            }
        }
        #endregion
        #region PP_GetSweepTime Members
        /// <summary>
        /// Reads the sweep time through a ref argument and shows it with a usec suffix, so a
        /// returned 200 displays "200 usec : Success".
        /// </summary>
        private void btnGetSweepTime_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            int time = 0;

            int ret = LB_API2_Declarations.PP_GetSweepTime(addr, ref time);
            if (ret < 1)
                lblGetSweepTime.Text = MSG_FAILED;
            else
                lblGetSweepTime.Text = time.ToString() + " usec : Success";
        }
        #endregion

        #region PP_SetTraceAvgs Functions

        /// <summary>
        /// Sends the average count from the up-down to the sensor and reports only the return code;
        /// nothing is read back to confirm it.
        /// </summary>
        private void btnPP_SetTraceAvgs_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            // The cast from decimal truncates toward zero, so an up-down value of 4.9 would send
            // 4.
            int avgs = (int)udPP_SetTraceAvgs_Avgs.Value;
                
            int ret = LB_API2_Declarations.PP_SetTraceAvgs(addr, avgs);
            if (ret < 1)
                lblPP_SetTraceAvgs.Text = MSG_FAILED;
            else
                lblPP_SetTraceAvgs.Text = MSG_SUCCESS;
        }

        #endregion

        #region PP_SetAvgMode Functions

        private void btnPP_SetAvgMode_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            // The combo's SelectedIndex becomes the AVG_MODE value directly, so the list order
            // must match the enum's numeric values. With nothing selected the index is -1, and the
            // cast still yields -1 because C# enum casts do no range check.
            LB_API2_Declarations.AVG_MODE am = (LB_API2_Declarations.AVG_MODE) (cboPP_SetAvgMode.SelectedIndex);

            int ret = LB_API2_Declarations.PP_SetAvgMode(addr, am);
            if (ret < 1)
                lblPP_SetAvgMode.Text = MSG_FAILED;
            else
                lblPP_SetAvgMode.Text = MSG_SUCCESS;
        }

        #endregion

        #region PP_SetTriggerLevel Functions

        private void btnPP_SetTriggerLevel_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            // The decimal up-down value is converted to double for the call; no range is checked
            // here beyond the up-down's own limits.
            double level = (double) udPP_SetTriggerLevel_Level.Value;

            int ret = LB_API2_Declarations.PP_SetTriggerLevel(addr, level);
            if (ret < 1)
                lblPP_SetTriggerLevel.Text = MSG_FAILED;
            else
                lblPP_SetTriggerLevel.Text = MSG_SUCCESS;
        }

        #endregion

        #region PP_SetTriggerSource Functions

        private void btnPP_SetTriggerSoure_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            // Same position-to-enum mapping as the average mode: list entry n sends TRIGGER_SOURCE
            // value n.
            LB_API2_Declarations.TRIGGER_SOURCE ts 
                = (LB_API2_Declarations.TRIGGER_SOURCE) (cboPP_SetTriggerSoure.SelectedIndex);

            int ret = LB_API2_Declarations.PP_SetTriggerSoure(addr, ts);
            if (ret < 1)
                lblPP_SetTriggerSoure.Text = MSG_FAILED;
            else
                lblPP_SetTriggerSoure.Text = MSG_SUCCESS;
        }

        #endregion

        #region PP_SetSweepTime Functions

        private void btnPP_SetSweepTime_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            // With no entry selected, SelectedIndex is -1 and indexing Items would throw, so the
            // handler warns and returns before any API call, leaving the label as it was.
            if (cboSetSweepTime.SelectedIndex < 0)
            {
                System.Windows.Forms.MessageBox.Show("Select a sweep time before attempting to set the sweep time");
                return;
            }
            // The selected item itself is converted, not its index, so every entry in this list
            // must be convertible to an integer. An entry of 100, for example, sends 100.
            int setswpTime = System.Convert.ToInt32(cboSetSweepTime.Items[cboSetSweepTime.SelectedIndex]);
            int ret = LB_API2_Declarations.PP_SetSweepTime(addr, setswpTime);
            if (ret < 1)
                lblSetSweepTime.Text = MSG_FAILED;
            else
                lblSetSweepTime.Text = MSG_SUCCESS;
        }

        #endregion

        #region PP_SetFilter Functions

        private void btnPP_SetFilter_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;

            // Offset by one, unlike the other combo mappings: the first entry (index 0) sends
            // FLT_CO_FREQ value 1 and the third sends 3. With nothing selected, -1 + 1 sends 0.
            LB_API2_Declarations.FLT_CO_FREQ fcf = 
                (LB_API2_Declarations.FLT_CO_FREQ) (cboPP_SetFilter.SelectedIndex + 1);

            int ret = LB_API2_Declarations.PP_SetFilter(addr, fcf);
            if (ret < 1)
                lblPP_SetFilter.Text = MSG_FAILED;
            else
                lblPP_SetFilter.Text = MSG_SUCCESS;
        }

        #endregion

        #region PP_SetPoles Functions

        private void btnPP_SetPoles_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            // The index is cast with no offset, so entry 0 sends FLT_POLES value 0.
            LB_API2_Declarations.FLT_POLES p = (LB_API2_Declarations.FLT_POLES) (cboPP_SetPoles.SelectedIndex);
            int ret = LB_API2_Declarations.PP_SetPoles(addr, p);
            if (ret < 1)
                lblPP_SetPoles.Text = MSG_FAILED;
            else
                lblPP_SetPoles.Text = MSG_SUCCESS;
        }
        #endregion

        #region PP_SetSweepDelay Functions

        private void btnPP_SetSweepDelay_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            // The decimal up-down value is truncated to an int before it is sent as the delay.
            int delay = (int)udPP_SetSweepDelay_Delay.Value;

            int ret = LB_API2_Declarations.PP_SetSweepDelay(addr, delay);
            if (ret < 1)
                lblPP_SetSweepDelay.Text = MSG_FAILED;
            else
                lblPP_SetSweepDelay.Text = MSG_SUCCESS;
        }

        #endregion

        #region PP_SetSweepDelayMode Members
        private void btnSetSweepDelayMode_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            // The index goes out as a plain int. Index 0 therefore sends 0, which
            // btnGetSweepDelayMode_Click reports as OFF.
            int mode = cboSetSweepDelayMode.SelectedIndex;

            int ret = LB_API2_Declarations.PP_SetSweepDelayMode(addr, mode);
            if (ret < 1)
                lblSetSweepDelayMode.Text = MSG_FAILED;
            else
                lblSetSweepDelayMode.Text = MSG_SUCCESS;
        }
        #endregion
        #region PP_GetTrace Functions

        /// <summary>
        /// Reads the whole current trace into trAry, lists it, and rebuilds sb for the clipboard.
        /// Each step runs only if the one before it succeeded: connected, initialized, positive
        /// length, trace read. Each failure point writes its own message to the label.
        /// </summary>
        private void btnPP_GetTrace_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
  
            // sb is replaced at the start of every attempt, so after any failure Copy puts empty
            // text on the clipboard rather than an older trace.
            sb = new StringBuilder();

            lblPP_GetTrace.Text = string.Format(MSG_SENSOR_TRYING_TO_INITALIZE, addr);
            // The handler runs on the UI thread and the sensor calls below block, so Refresh
            // repaints the label now. Otherwise the "trying" text would never appear before the
            // result replaces it.
            lblPP_GetTrace.Refresh();

            if (LB_API2_Declarations.LB_IsSensorConnected_Addr(addr) >= 1)
            {
                if (LB_API2_Declarations.LB_InitializeSensor_Addr(addr) >= 1)
                {
                    // The trace length must be known before the buffer is allocated. A length of 0
                    // or less is reported as a length error, and no read is attempted.
                    int len = LB_API2_Declarations.PP_GetTraceLength(addr);
                    if (len > 0)
                    {
                        int ptsRetrieved = 0;
                        // The form field trAry is replaced on each read, so its size always equals
                        // the latest reported length.
                        trAry = new double[len];

                        // The first element is passed by reference together with len as the buffer
                        // size. The count actually read comes back in ptsRetrieved.
                        int ret = LB_API2_Declarations.PP_GetTrace(addr, ref trAry[0], len, ref ptsRetrieved);
                        if (ret >= 1)
                        {
                            lblPP_GetTrace.Text = string.Format(MSG_GET_TRACE_SUCCEEDED, addr, len, ptsRetrieved);

                            lstPP_GetTrace.Items.Clear();
                            lstPP_GetTrace.Items.Add(" "
                                + " Idx" + "      " + "Amp(dBm)");

                            // The loop is bounded by ptsRetrieved rather than len, so only the
                            // points the call reports as read are listed and copied.
                            for (int i = 0; i < ptsRetrieved; i++)
                            {
                                // The index is right-aligned in 6 characters and the amplitude in
                                // 12 with three decimals. For example, i = 5 and -12.34567 give "
                                // 5     -12.346".
                                lstPP_GetTrace.Items.Add
                                    (string.Format("{0,6:d}{1,12:F3}", i, trAry[i]));
                                // Each point becomes one line of index, tab and value ending in
                                // '\n'. This is the text Copy sends to the clipboard.
                                sb.Append(i);
                                sb.Append('\t');
                                sb.Append(trAry[i]);
                                sb.Append('\n');
                            }
                        }
                        else
                        {
                            // On a failed read the list is cleared but keeps its header, so no
                            // rows from an earlier trace remain on screen.
                            lstPP_GetTrace.Items.Clear();
                            lstPP_GetTrace.Items.Add(" "
                                + " Idx" + "      " + "Amp(dBm)");
                            lblPP_GetTrace.Text = string.Format(MSG_GET_TRACE_ERROR, addr);
                            // The raw return code and the expected length are shown so a failing
                            // read can be told apart by its code.
                            MessageBox.Show(string.Format("Result = {0}, Lenght = {1}", ret, len));
                        }
                    }
                    else
                    {
                        lblPP_GetTrace.Text = string.Format(MSG_TRACE_LENGTH_ERROR, addr);
                    }
                }
                else
                {
                    lblPP_GetTrace.Text = string.Format(MSG_SENSOR_FAILED_INITIALIZATION, addr);
                }
            }
            else
            {
                lblPP_GetTrace.Text = string.Format(MSG_SENSOR_IS_NOT_CONNECTED, addr);
            }
        }

        #endregion

        #region Clipboard Support
        /// <summary>
        /// Puts the text held in sb on the clipboard. Clear runs first, so the ContainsText check
        /// normally passes and the text is set. Any exception raised inside the try, from the
        /// clipboard or from sb, is caught and reported in a message box.
        /// </summary>
        private void btnCopy_Click(object sender, System.EventArgs e)
        {
            try
            {
                Clipboard.Clear();
                if (Clipboard.ContainsText() == false)
                    Clipboard.SetText(sb.ToString());
            }
            catch (System.Exception)
            {
                MessageBox.Show("Unable to copy to clipboard"
                    ,"Copy",
                    MessageBoxButtons.OK);
            }
        }
        #endregion

        #region PP_CurrTrace2AnalysisTrace

        /// <summary>
        /// The local trAry here hides the form field, so this copy does not touch the trace that
        /// GetTrace listed. The call gets the first element of a 10001-element array and a copy
        /// length of 10000. Any positive return counts as success.
        /// </summary>
        private void btnPP_CurrTrace2AnalysisTrace_Click(object sender, System.EventArgs e)
        {
            double[] trAry = new double[10001];
            int lenToCopy = 10000;

            int addr = currAddr;
 
            int resultLen = LB_API2_Declarations.PP_CurrTrace2AnalysisTrace(addr, ref trAry[0], lenToCopy);
            if (resultLen > 0)
                lblPP_CurrTrace2AnalysisTrace.Text = MSG_SUCCESS;
            else
                lblPP_CurrTrace2AnalysisTrace.Text = MSG_FAILED;

            return;
        }

        /// <summary>
        /// Copies the current trace to the analysis trace, passing a single local double and a
        /// length of 0. Only if that returns a positive value does it set the pulse criteria and
        /// then the measurement threshold from the two up-downs.
        /// </summary>
        private void btnPP_CurrTrace2AnalysisTrace_Mrks_Click(object sender, System.EventArgs e)
        {
            double trAry = 0;
            int lenToCopy = 0;
            int addr = currAddr;

            int resultLen = LB_API2_Declarations.PP_CurrTrace2AnalysisTrace(addr, ref trAry, lenToCopy);
            if (resultLen > 0) // Successfully copied current trace to analysis trace buffer
            {
                // These are the same up-downs the two peak-list handlers read, so all three use
                // one pair of inputs.
                double pkCrit = (double)udPP_GetPeaks_Idx_PkCrit_Mkrs.Value;
                double measThresh = (double)udPP_GetPeaks_Idx_MeasThresh_Mkrs.Value;

                // Use current analysis trace to define pulses
                resultLen = LB_API2_Declarations.LB_SetPulseCriteria(addr, pkCrit);
                // As in the set handlers, anything below 1 is a failure. A failure at this step
                // ends the handler, so the threshold step's label cannot hide it.
                if (resultLen < 1) // everything < 1 is an error. 
                {
                    lblPP_CurrTrace2AnalysisTrace_Mrks.Text = MSG_FAILED;
                    return;
                }


                // Calculate peaks of interest
                resultLen = LB_API2_Declarations.PP_SetMeasurementThreshold(addr, measThresh);
                // The label reflects the threshold step only, because a failure in the pulse
                // criteria step has already returned.
                if (resultLen < 1) // everything < 1 is an error. 
                    lblPP_CurrTrace2AnalysisTrace_Mrks.Text = MSG_FAILED;

                else // Success
                    lblPP_CurrTrace2AnalysisTrace_Mrks.Text = MSG_SUCCESS;
            }
            else
                lblPP_CurrTrace2AnalysisTrace_Mrks.Text = MSG_FAILED;
        }
        #endregion

        #region PP_GetPeaks_Idx
        /// <summary>
        /// Lists the peaks of the current trace by index. The sequence is: save the existing pulse
        /// criteria, set it from the up-down, save the existing threshold, set the threshold, read
        /// it back to check, then fetch peaks. The saved criteria and threshold are read into
        /// locals but not written back here. Apart from the threshold read-back, the return codes
        /// of these calls are not checked.
        /// </summary>
        private void btnPP_GetPeaks_Idx_Click(object sender, System.EventArgs e)
        {
            /* Pass variables declaration */
            int NumPrbRetrieved = 0;
            int PrbBfrLength = 3000;
            int addr = currAddr;
            double pkCritInDB = 0;
            double measThreshInDB = 0;
            double validateMeasThreshInDB = 0;

            lstPP_GetPeaks_Idx.Items.Clear();
            lblPP_GetPeaks_Idx_Count.Text = MSG_COUNT_UNKNOWN;

            // The peak buffer holds at most 3000 entries, and PrbBfrLength passes that capacity to
            // the call.
            LB_API2_Declarations.Peak[] prbs = new LB_API2_Declarations.Peak[PrbBfrLength];
          
            // The current criteria goes into pkCritInDB before the user value overwrites it on the
            // sensor.
            int result = LB_API2_Declarations.LB_GetPulseCriteria(addr, ref pkCritInDB); // Save existing pulse criteria
  
            /* Get Peaks Index for pulse criteria and measurement threshold from form where user inputs */
            double pkCrit = (double)udPP_GetPeaks_Idx_PkCrit_Mkrs.Value; // pkCrit in dB
            double measThresh = (double)udPP_GetPeaks_Idx_MeasThresh_Mkrs.Value; // measThresh in dB

            /* Set PP_SetPulseCriteria and PulseMeasurementThreshold to user inputs */
            result = LB_API2_Declarations.LB_SetPulseCriteria(addr, pkCrit);
           
            /* LabView Code: Get and save existing measurement threshold */
            result = LB_API2_Declarations.PP_GetMeasurementThreshold(addr, ref measThreshInDB); // Save existing measurement threshold

            /* LabView Code: Set measurement threshold to user input */
            result = LB_API2_Declarations.PP_SetMeasurementThreshold(addr, measThresh);
           
            /* LabView Code: Get measurement threshold and verify that Set then Get == user input */
            result = LB_API2_Declarations.PP_GetMeasurementThreshold(addr, ref validateMeasThreshInDB); 
            // This compares exact doubles, so any difference in the value read back, however
            // small, shows the message. The handler still goes on to fetch peaks.
            if (validateMeasThreshInDB != measThresh)
            {
                MessageBox.Show("Error in setting measurement threshhold");
            }
            
            /* Perform PP_GetPeaks_Idx and calculate number of peaks */
            result = LB_API2_Declarations.PP_GetPeaks_Idx(addr, ref prbs[0], PrbBfrLength, ref NumPrbRetrieved);
        
            // Peaks are shown only when the call reports a nonzero count. Otherwise the count
            // label is reset to unknown, and the list stays empty because it was cleared at the
            // start.
            if (NumPrbRetrieved != 0)
            {
                /* Display data in List Box */
                for (int i = 0; i < NumPrbRetrieved; i++ )
                { 
                    // Each row shows the peak's trace index and value using FMT_INDEX_POWER.
                    lstPP_GetPeaks_Idx.Items.Add( string.Format(FMT_INDEX_POWER, prbs[i].trIdx, prbs[i].value));
                }
                // For example, 12 retrieved peaks display MSG_COUNT_KNOWN followed by "12".
                lblPP_GetPeaks_Idx_Count.Text = MSG_COUNT_KNOWN + NumPrbRetrieved.ToString();
            }
            else
                lblPP_GetPeaks_Idx_Count.Text = MSG_COUNT_UNKNOWN;
        }
        #endregion

        #region PP_GetPeaks_Val
        /// <summary>
        /// Same save, set, verify and fetch sequence as btnPP_GetPeaks_Idx_Click, but it fetches
        /// with PP_GetPeaks_Val and fills the Val list and label. It also takes its inputs from the
        /// same up-down controls.
        /// </summary>
        private void btnPP_GetPeaksFromTr_Val_Click(object sender, System.EventArgs e)
        {
            /* Pass variables declaration */
            int NumPrbRetrieved = 0;
            int PrbBfrLength = 3000;
            int addr = currAddr;
            double pkCritInDB = 0;
            double measThreshInDB = 0;
            double validateMeasThreshInDB = 0;

            lstPP_GetPeaks_Val.Items.Clear();
            lblPP_GetPeaks_Val_Count.Text = MSG_COUNT_UNKNOWN;

            LB_API2_Declarations.Peak[] prbs = new LB_API2_Declarations.Peak[PrbBfrLength];

            int result = LB_API2_Declarations.LB_GetPulseCriteria(addr, ref pkCritInDB); // Save existing pulse criteria

            /* Get Peaks Value for pulse criteria and measurement threshold from form where user inputs */
            double pkCrit = (double)udPP_GetPeaks_Idx_PkCrit_Mkrs.Value; // pkCrit in dB
            double measThresh = (double)udPP_GetPeaks_Idx_MeasThresh_Mkrs.Value; // measThresh in dB

            /* Set PP_SetPulseCriteria and PulseMeasurementThreshold to user inputs */
            result = LB_API2_Declarations.LB_SetPulseCriteria(addr, pkCrit);

            /* LabView Code: Get and save existing measurement threshold */
            result = LB_API2_Declarations.PP_GetMeasurementThreshold(addr, ref measThreshInDB); // Save existing measurement threshold

            /* LabView Code: Set measurement threshold to user input */
            result = LB_API2_Declarations.PP_SetMeasurementThreshold(addr, measThresh);

            /* LabView Code: Get measurement threshold and verify that Set then Get == user input */
            result = LB_API2_Declarations.PP_GetMeasurementThreshold(addr, ref validateMeasThreshInDB);
            // Exact comparison as in the index variant. A mismatch only shows a message and does
            // not stop the fetch.
            if (validateMeasThreshInDB != measThresh)
            {
                MessageBox.Show("Error in setting measurement threshhold");
            }

            /* Perform PP_GetPeaks and calculate number of peaks */
            result = LB_API2_Declarations.PP_GetPeaks_Val(addr, ref prbs[0], PrbBfrLength, ref NumPrbRetrieved);

            // A zero count leaves the count label unknown and the list empty.
            if (NumPrbRetrieved != 0)
            {
                /* Display data in List Box */
                for (int i = 0; i < NumPrbRetrieved; i++)
                {
                    lstPP_GetPeaks_Val.Items.Add(string.Format(FMT_INDEX_POWER, prbs[i].trIdx, prbs[i].value));
                }
                lblPP_GetPeaks_Val_Count.Text = MSG_COUNT_KNOWN + NumPrbRetrieved.ToString();
            }
            else
                lblPP_GetPeaks_Val_Count.Text = MSG_COUNT_UNKNOWN;
        }
        #endregion

        #region PP_GetAnalysisTraceLength
        /// <summary>
        /// Here the return value is the length itself, not a status. Values below 1 are failure;
        /// for example, 500 displays "500 : Success".
        /// </summary>
        private void btnPP_GetAnalysisTraceLength_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;

            int ret = LB_API2_Declarations.PP_GetAnalysisTraceLength(addr);
            if (ret < 1)
            {
                lblPP_GetAnalysisTraceLength.Text = MSG_FAILED;
            }
            else
            {
                lblPP_GetAnalysisTraceLength.Text = ret.ToString() + " : Success";
            }
        }
        #endregion 

        #region PP_SetMarkerMode
        /// <summary>
        /// Sets the mode of the marker chosen in the marker up-down. The combo index maps straight
        /// to MARKER_MODE, and 1 or more counts as success.
        /// </summary>
        private void btnPP_SetMarkerMode_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            // currMarkerIdx is kept current only by udMkrIdx_ValueChanged, so this uses the value
            // the up-down last changed to.
            int mkr = currMarkerIdx;
            LB_API2_Declarations.MARKER_MODE mm = (LB_API2_Declarations.MARKER_MODE)(cboPP_SetMarkerMode.SelectedIndex);

            int ret = LB_API2_Declarations.PP_SetMarkerMode(addr, mkr, mm);

            if (ret >= 1)
                lblPP_SetMarkerMode.Text = MSG_SUCCESS;
            else
                lblPP_SetMarkerMode.Text = MSG_FAILED;
        }
        #endregion

        #region Marker Utility Functions

        private void udMkrIdx_ValueChanged(object sender, System.EventArgs e)
        {
            // The decimal value is cast to int. Every marker handler in this file reads this field
            // instead of the control.
            currMarkerIdx = (int)udMkrIdx.Value;
        }
        #endregion

        #region PP_GetMarkerMode
        /// <summary>
        /// Reads the marker mode and shows it by using the mode value as an index into the set-mode
        /// combo's items. This only works if that list order matches MARKER_MODE, and a mode beyond
        /// the list's range would throw.
        /// </summary>
        private void btnPP_GetMarkerMode_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            int mkr = currMarkerIdx;
            LB_API2_Declarations.MARKER_MODE mm = LB_API2_Declarations.MARKER_MODE.MKR_OFF;

            int ret = LB_API2_Declarations.PP_GetMarkerMode(addr, mkr, ref mm);

            if (ret >= 1)
                lblPP_GetMarkerMode.Text = cboPP_SetMarkerMode.Items[(int)mm].ToString();
            else
                lblPP_GetMarkerMode.Text = MSG_FAILED;
        }
        #endregion

        #region PP_MarkerToPeak... Functions

        /// <summary>
        /// Moves the marker to the peak and shows where it landed. A positive return from the move
        /// is kept as the displayed index. Amplitude and then position time are read after the
        /// move, and each step returns early with MSG_FAILED on 0 or less, so the label shows
        /// values only when all three calls succeed.
        /// </summary>
        private void btnPP_MarkerToPk_Click(object sender, System.EventArgs e)
        {
            long idx = 0;
            double pow = 0;
            double time = 0;
     
            int addr = currAddr;
            int mkr = currMarkerIdx;

            int ret = LB_API2_Declarations.PP_MarkerToPk(addr, mkr);
            if (ret <= 0)
            {
                lblPP_MarkerToPk.Text = MSG_FAILED;
                return;
            }
            else
                idx = ret;
            // The amplitude is read only after the move has succeeded.
            ret = LB_API2_Declarations.PP_GetMarkerAmp(addr, mkr, ref pow);
            if (ret <= 0)
            {
                lblPP_MarkerToPk.Text = MSG_FAILED;
                return;
            }

            ret = LB_API2_Declarations.PP_GetMarkerPositionTime(addr, mkr, ref time);
            if (ret <= 0)
            {
                lblPP_MarkerToPk.Text = MSG_FAILED;
                return;
            }

            // The label shows the values on one line, for example "Idx = 37  -3.142 dBm" followed
            // by the time in scientific form. The "##0.0##" part keeps one to three decimals, so
            // -3.14159 becomes -3.142.
            lblPP_MarkerToPk.Text    = "Idx = " + idx.ToString() + "  " + pow.ToString("##0.0## dBm") + "  " + time.ToString("##0.0##E+00");
            // The tooltip repeats the same values, one per line, with units, and adds "sec" to the
            // time.
            tt.SetToolTip(lblPP_MarkerToPk, "Idx = " + idx.ToString() + "\nAmp = " + pow.ToString("##0.0## dBm") + " \nTime = " + time.ToString("##0.0##E+00 sec"));
            return;
        }
        /// <summary>
        /// Same move, amplitude, time sequence and display as btnPP_MarkerToPk_Click, using
        /// PP_MarkerToLowestPk and its own label.
        /// </summary>
        private void btnPP_MarkerToLowestPk_Click(object sender, System.EventArgs e)
        {
            long idx = 0; 
            double pow = 0; 
            double time = 0;

            int addr = currAddr;
            int mkr = currMarkerIdx;

            int ret = LB_API2_Declarations.PP_MarkerToLowestPk(addr, mkr);
            if (ret <= 0)
            {
                lblPP_MarkerToLowestPk.Text = MSG_FAILED;
                return;
            }
            else
                idx = ret;
            ret = LB_API2_Declarations.PP_GetMarkerAmp(addr, mkr, ref pow);
            if (ret <= 0)
            {
                lblPP_MarkerToLowestPk.Text = MSG_FAILED;
                return;
            }

            ret = LB_API2_Declarations.PP_GetMarkerPositionTime(addr,mkr, ref time);
            if (ret <= 0)
            {
                lblPP_MarkerToLowestPk.Text = MSG_FAILED;
                return;
            }

            lblPP_MarkerToLowestPk.Text = "Idx = " + idx.ToString() + "  " + pow.ToString("##0.0## dBm") + "  " + time.ToString("##0.0##E+00");
            tt.SetToolTip(lblPP_MarkerToLowestPk, "Idx = " + idx.ToString() + "\nAmp = " + pow.ToString("##0.0## dBm") + " \nTime = " + time.ToString("##0.0##E+00 sec"));
            return;
        }
        /// <summary>
        /// Same sequence as the other marker-move handlers, driven by PP_MarkerPkLower.
        /// </summary>
        private void btnPP_MarkerPkLower_Click(object sender, System.EventArgs e)
        {
            long idx = 0; 
            double pow = 0; 
            double time = 0;
            int addr = currAddr;
            int mkr = currMarkerIdx;

            int ret = LB_API2_Declarations.PP_MarkerPkLower(addr, mkr);
            if (ret <= 0)
            {
                lblPP_MarkerPkLower.Text = MSG_FAILED;
                return;
            }
            else
                idx = ret;
            ret = LB_API2_Declarations.PP_GetMarkerAmp(addr, mkr, ref pow);
            if (ret <= 0)
            {
                lblPP_MarkerPkLower.Text = MSG_FAILED;
                return;
            }

            ret = LB_API2_Declarations.PP_GetMarkerPositionTime(addr, mkr, ref time);
            if (ret <= 0)
            {
                lblPP_MarkerPkLower.Text = MSG_FAILED;
                return;
            }

            lblPP_MarkerPkLower.Text = "Idx = " + idx.ToString() + "  " + pow.ToString("##0.0## dBm") + "  " + time.ToString("##0.0##E+00");
            tt.SetToolTip(lblPP_MarkerPkLower, "Idx = " + idx.ToString() + "\nAmp = " + pow.ToString("##0.0## dBm") + " \nTime = " + time.ToString("##0.0##E+00 sec"));
            return;
        }
        /// <summary>
        /// Same sequence as the other marker-move handlers, driven by PP_MarkerPkHigher.
        /// </summary>
        private void btnPP_MarkerPkHigher_Click(object sender, System.EventArgs e)
        {
            long idx = 0; 
            double pow = 0; 
            double time = 0;
            int addr = currAddr;
            int mkr = currMarkerIdx;

            int ret = LB_API2_Declarations.PP_MarkerPkHigher(addr, mkr);
            if (ret <= 0)
            {
                lblPP_MarkerPkHigher.Text = MSG_FAILED;
                return;
            }
            else
                idx = ret;
            ret = LB_API2_Declarations.PP_GetMarkerAmp(addr, mkr, ref pow);
            if (ret <= 0)
            {
                lblPP_MarkerPkHigher.Text = MSG_FAILED;
                return;
            }

            ret = LB_API2_Declarations.PP_GetMarkerPositionTime(addr, mkr, ref time);
            if (ret <= 0)
            {
                lblPP_MarkerPkHigher.Text = MSG_FAILED;
                return;
            }
            lblPP_MarkerPkHigher.Text = "Idx = " + idx.ToString() + "  " + pow.ToString("##0.0## dBm") + "  " + time.ToString("##0.0##E+00");
            tt.SetToolTip(lblPP_MarkerPkHigher, "Idx = " + idx.ToString() + "\nAmp = " + pow.ToString("##0.0## dBm") + " \nTime = " + time.ToString("##0.0##E+00 sec"));
            return;
        }
        /// <summary>
        /// Same sequence as the other marker-move handlers, driven by PP_MarkerToFirstPk.
        /// </summary>
        private void btnPP_MarkerToFirstPk_Click(object sender, System.EventArgs e)
        {
            long idx = 0; 
            double pow = 0; 
            double time = 0;
            int addr = currAddr;
            int mkr = currMarkerIdx;

            int ret = LB_API2_Declarations.PP_MarkerToFirstPk(addr, mkr);
            if (ret <= 0)
            {
                lblPP_MarkerToFirstPk.Text = MSG_FAILED;
                return;
            }
            else
                idx = ret;
            ret = LB_API2_Declarations.PP_GetMarkerAmp(addr, mkr, ref pow);
            if (ret <= 0)
            {
                lblPP_MarkerToFirstPk.Text = MSG_FAILED;
                return;
            }

            ret = LB_API2_Declarations.PP_GetMarkerPositionTime(addr, mkr, ref time);
            if (ret <= 0)
            {
                lblPP_MarkerToFirstPk.Text = MSG_FAILED;
                return;
            }

            lblPP_MarkerToFirstPk.Text = "Idx = " + idx.ToString() + "  " + pow.ToString("##0.0## dBm") + "  " + time.ToString("##0.0##E+00");
            tt.SetToolTip(lblPP_MarkerToFirstPk, "Idx = " + idx.ToString() + "\nAmp = " + pow.ToString("##0.0## dBm") + " \nTime = " + time.ToString("##0.0##E+00 sec"));
            return;
        }
        /// <summary>
        /// Same sequence as the other marker-move handlers, driven by PP_MarkerToLastPk.
        /// </summary>
        private void btnPP_MarkerToLastPk_Click(object sender, System.EventArgs e)
        {
            long idx = 0; 
            double pow = 0; 
            double time = 0;
            int addr = currAddr;
            int mkr = currMarkerIdx;

            int ret = LB_API2_Declarations.PP_MarkerToLastPk(addr, mkr);
            if (ret <= 0)
            {
                lblPP_MarkerToLastPk.Text = MSG_FAILED;
                return;
            }
            else
                idx = ret;
            ret = LB_API2_Declarations.PP_GetMarkerAmp(addr, mkr, ref pow);
            if (ret <= 0)
            {
                lblPP_MarkerToLastPk.Text = MSG_FAILED;
                return;
            }

            ret = LB_API2_Declarations.PP_GetMarkerPositionTime(addr, mkr, ref time);
            if (ret <= 0)
            {
                lblPP_MarkerToLastPk.Text = MSG_FAILED;
                return;
            }

            lblPP_MarkerToLastPk.Text = "Idx = " + idx.ToString() + "  " + pow.ToString("##0.0## dBm") + "  " + time.ToString("##0.0##E+00");
            tt.SetToolTip(lblPP_MarkerToLastPk, "Idx = " + idx.ToString() + "\nAmp = " + pow.ToString("##0.0## dBm") + " \nTime = " + time.ToString("##0.0##E+00 sec"));
            return;
        }
        /// <summary>
        /// Same sequence as the other marker-move handlers, driven by PP_MarkerPrevPk.
        /// </summary>
        private void btnPP_MarkerPrevPk_Click(object sender, System.EventArgs e)
        {
            long idx = 0; 
            double pow = 0; 
            double time = 0;
            int addr = currAddr;
            int mkr = currMarkerIdx;

            int ret = LB_API2_Declarations.PP_MarkerPrevPk(addr, mkr);
            if (ret <= 0)
            {
                lblPP_MarkerPrevPk.Text = MSG_FAILED;
                return;
            }
            else
                idx = ret;
            ret = LB_API2_Declarations.PP_GetMarkerAmp(addr, mkr, ref pow);
            if (ret <= 0)
            {
                lblPP_MarkerPrevPk.Text = MSG_FAILED;
                return;
            }

            ret = LB_API2_Declarations.PP_GetMarkerPositionTime(addr, mkr, ref time);
            if (ret <= 0)
            {
                lblPP_MarkerPrevPk.Text = MSG_FAILED;
                return;
            }

            lblPP_MarkerPrevPk.Text = "Idx = " + idx.ToString() + "  " + pow.ToString("##0.0## dBm") + "  " + time.ToString("##0.0##E+00");
            tt.SetToolTip(lblPP_MarkerPrevPk, "Idx = " + idx.ToString() + "\nAmp = " + pow.ToString("##0.0## dBm") + " \nTime = " + time.ToString("##0.0##E+00 sec"));
            return;
        }
        /// <summary>
        /// Same sequence as the other marker-move handlers, driven by PP_MarkerNextPk.
        /// </summary>
        private void btnPP_MarkerNextPk_Click(object sender, System.EventArgs e)
        {
            long idx = 0; 
            double pow = 0; 
            double time = 0;
            int addr = currAddr;
            int mkr = currMarkerIdx;

            int ret = LB_API2_Declarations.PP_MarkerNextPk(addr, mkr);
            if (ret <= 0)
            {
                lblPP_MarkerNextPk.Text = MSG_FAILED;
                return;
            }
            else
                idx = ret;
            ret = LB_API2_Declarations.PP_GetMarkerAmp(addr, mkr, ref pow);
            if (ret <= 0)
            {
                lblPP_MarkerNextPk.Text = MSG_FAILED;
                return;
            }

            ret = LB_API2_Declarations.PP_GetMarkerPositionTime(addr, mkr, ref time);
            if (ret <= 0)
            {
                lblPP_MarkerNextPk.Text = MSG_FAILED;
                return;
            }
            lblPP_MarkerNextPk.Text = "Idx = " + idx.ToString() + "  " + pow.ToString("##0.0## dBm") + "  " + time.ToString("##0.0##E+00");
            tt.SetToolTip(lblPP_MarkerNextPk, "Idx = " + idx.ToString() + "\nAmp = " + pow.ToString("##0.0## dBm") + " \nTime = " + time.ToString("##0.0##E+00 sec"));
            return;
        }
        #endregion

        #region PP_GetMarkerAmp

        /// <summary>
        /// Reads the amplitude at the marker's current position without moving it.
        /// </summary>
        private void btnGetMarkerAmp_Click(object sender, System.EventArgs e)
        {
            double pow = 0;

            int addr = currAddr;
            int mkr = currMarkerIdx;
            int ret = LB_API2_Declarations.PP_GetMarkerAmp(addr, mkr, ref pow);

            // A return below 1 shows MSG_FAILED; otherwise the label shows the amplitude formatted
            // like the move handlers, for example "-3.142 dBm".
            lblGetMarkerAmp.Text = ret < 1 ? MSG_FAILED : pow.ToString("##0.0## dBm");
            // The tooltip is built from the label text, so after a failure it reads "Amp = "
            // followed by the failure message.
            tt.SetToolTip(lblGetMarkerAmp, "Amp = " + lblGetMarkerAmp.Text);
        }

        #endregion
        
        #region PP_GetMarkerDeltaAmp

        /// <summary>
        /// Reads the marker's delta amplitude; the display and tooltip follow the same pattern as
        /// btnGetMarkerAmp_Click.
        /// </summary>
        private void btnGetMarkerDeltaAmp_Click(object sender, System.EventArgs e)
        {
            double pow = 0;

            int addr = currAddr;
            int mkr = currMarkerIdx;
            // The delta is labelled in dBm like an absolute amplitude.
            int ret = LB_API2_Declarations.PP_GetMarkerDeltaAmp(addr, mkr, ref pow);

            lblGetMarkerDeltaAmp.Text = ret < 1 ? MSG_FAILED : pow.ToString("##0.0## dBm");
            tt.SetToolTip(lblGetMarkerDeltaAmp, "Amp = " + lblGetMarkerDeltaAmp.Text);
        }

        #endregion
        
        #region PP_SetGetMarkerPosition

        /// <summary>
        /// Sets the marker position from the up-down and then reads it back. There are three
        /// outcomes: MSG_FAILED if either call fails, "Failed: Set != Get" if the value read back
        /// differs, and MSG_SUCCESS only when they match.
        /// </summary>
        private void btnSetGetMarkerPosition_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            int mkr = currMarkerIdx;
            int pos = (int)udSetGetMarkerPosition.Value;

            // The position is truncated from the decimal up-down value to an int. The read-back is
            // compared against this same truncated value.
            int ret = LB_API2_Declarations.PP_SetMarkerPosition(addr, mkr, pos);
            
            if (ret > 0)
            {
                int retrievedMkrPosition = 0;
                // The read-back runs only after a positive set result, so a failed set is never
                // reported as a mismatch.
                ret = LB_API2_Declarations.PP_GetMarkerPosition(addr, mkr, ref retrievedMkrPosition);
                
                if (ret <= 0)
                {
                    lblSetGetMarkerPosition.Text = MSG_FAILED;
                }
                else
                {
                    // Integer comparison, so the read-back must equal the sent position exactly;
                    // for example, sending 120 and reading back 119 reports the mismatch.
                    if (retrievedMkrPosition != pos)
                    {
                        lblSetGetMarkerPosition.Text = "Failed: Set != Get";
                    }
                    else
                        lblSetGetMarkerPosition.Text = MSG_SUCCESS;
                }
            }
            else
                lblSetGetMarkerPosition.Text = MSG_FAILED;
        }

        #endregion

    } // FORM
} // BelriLia
