namespace BelriLia
{
    using System;
    using System.Windows.Forms;
    using Microsoft.VisualBasic;
    using Microsoft.Win32;

    public partial class RgrTest_Tabbed : System.Windows.Forms.Form
    {

        #region "Local functions"
        private void TakeASweep()
        {
            int addr = currAddr;

            int err = 0;


            // init for sweep
            cboSetSweepTime.SelectedIndex = (int)(System.Math.Floor((10 - 0) * VBMath.Rnd() + 0));

            int timeMicroSec = System.Convert.ToInt32(cboSetSweepTime.Items[cboSetSweepTime.SelectedIndex]);

            err = LB_API2_Declarations.PP_SetSweepTime(addr, timeMicroSec);

            if (err < 1)
                lblSetSweepTime.Text = MSG_FAILED;
            else
                lblSetSweepTime.Text = MSG_SUCCESS;

            int delayPs = (int)(System.Math.Floor(10000 * VBMath.Rnd() + 1));

            err = LB_API2_Declarations.PP_SetSweepDelay(addr, delayPs);

            if (err < 1)
            {
                lblPP_SetSweepDelay.Text = MSG_FAILED;
            }
            else
            {
                lblPP_SetSweepDelay.Text = MSG_SUCCESS;
                udPP_SetSweepDelay_Delay.Value = delayPs;
            }


            int ssdm = (int)(System.Math.Floor((2 - 0) * VBMath.Rnd() + 0));
            err = LB_API2_Declarations.PP_SetSweepDelayMode(addr, ssdm);

            if (err < 1)
            {
                lblSetSweepDelayMode.Text = MSG_FAILED;
            }
            else
            {
                cboSetSweepDelayMode.SelectedIndex = ssdm;
                lblSetSweepDelayMode.Text = MSG_SUCCESS;
            }


            lblPP_GetTrace.Text = System.String.Format(MSG_SENSOR_TRYING_TO_INITALIZE, addr);
            lblPP_GetTrace.Refresh();

            if (LB_API2_Declarations.LB_IsSensorConnected_Addr(addr) >= 1)
            {
                if (LB_API2_Declarations.LB_InitializeSensor_Addr(addr) >= 1)
                {

                    int traceLen = LB_API2_Declarations.PP_GetTraceLength(addr);

                    if (traceLen > 0)
                    { // keep going

                        int timedOut = 0;
                        double dbm = 0;

                        trAry = new double[traceLen];
                        err = LB_API2_Declarations.PP_GetTrace(addr, ref trAry[0], traceLen, ref timedOut);

                        var loopTo = trAry.GetUpperBound(0);
                        for (int i = trAry.GetLowerBound(0); i <= loopTo; i++)
                            dbm = trAry[i];

                        if (err >= 1)
                        {
                            diagSweepPassCntr += 1;
                            lblDiagSweepPass.Text = "Success: " + diagSweepPassCntr.ToString();
                            lblDiagSweepPass.Refresh();
                        }
                        else
                        {
                            diagSweepFailCntr += 1;
                            lblDiagSweepFail.Text = "Error: " + diagSweepFailCntr.ToString();
                            lblDiagSweepFail.Refresh();
                        }

                    }
                    else
                    {
                        lblDiagSweepPass.Text = System.String.Format(MSG_TRACE_LENGTH_ERROR, addr);
                        lblDiagSweepPass.Refresh();
                    }
                }
                else
                {
                    lblDiagSweepPass.Text = System.String.Format(MSG_SENSOR_FAILED_INITIALIZATION, addr);
                    lblDiagSweepPass.Refresh();
                }




            }
            else
            {
                lblDiagSweepPass.Text = System.String.Format(MSG_SENSOR_IS_NOT_CONNECTED, addr);
                lblDiagSweepPass.Refresh();
            }
        }




        #endregion

        private void cmdDiagSweep_Click(object sender, System.EventArgs e)
        {
            TakeASweep();
        }


        private void rbDiagSgl_CheckedChanged(object sender, System.EventArgs e)
        {
            tmrContSweep.Enabled = false;
            cmdDiagSweep.Enabled = true;
            diagSweepPassCntr = 0;
        }


        private void udDiagSweepInterval_ValueChanged(object sender, System.EventArgs e)
        {
            tmrContSweep.Interval = (int)udDiagSweepInterval.Value;
        }

        private void tmrContSweep_Tick(object sender, System.EventArgs e)
        {
            TakeASweep();
        }

        private void rbDiagCont_Click(object sender, System.EventArgs e)
        {
            diagSweepPassCntr = 0;
            diagSweepFailCntr = 0;
            lblDiagSweepPass.Text = " - success: " + diagSweepPassCntr.ToString();
            lblDiagSweepFail.Text = " - error: " + diagSweepFailCntr.ToString();

            tmrContSweep.Enabled = true;
            cmdDiagSweep.Enabled = false;
        }


        private void button49_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            int err;
            int burstDelayUs = (int)udBurstDelay.Value;
            int burstTimeUs = (int)udBurstTime.Value;
            int trigExt = 0;

            double peakPwrDbm;
            double avgPwrDbm;
            double minPwrDbm;

            if (chkBurstTrigExt.Checked)
                trigExt = 1;

            peakPwrDbm = -1000;
            avgPwrDbm = -1000;
            minPwrDbm = -1000;

            err = LB_API2_Declarations.LB_MeasureBurst_DBM(addr, burstDelayUs, burstTimeUs, trigExt, ref peakPwrDbm, ref avgPwrDbm, ref minPwrDbm);

            if (err > 0)
            {
                lblBurstPeak.Text = peakPwrDbm.ToString("###0.0####");
                lblBurstAvg.Text = avgPwrDbm.ToString("###0.0####");
                lblBurstMin.Text = minPwrDbm.ToString("###0.0####");
            }
            else
            {
                lblBurstPeak.Text = "Error";
                lblBurstAvg.Text = "Error";
                lblBurstMin.Text = "Error";
            }
        }

        private void btnPP_GetTimeOut_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            int timeOut = 0;
            int err = LB_API2_Declarations.PP_GetTimeOut(addr, ref timeOut);
            if (err < 1)
                lblPP_GetTimeOut.Text = MSG_FAILED;
            else
            {
                lblPP_GetTimeOut.Text = timeOut.ToString();
            }
        }

        private void btnPP_SetTimeOut_Click(object sender, System.EventArgs e)
        {
            int addr = currAddr;
            int timeOut = (int)udPP_SetTimeOut.Value;
            int err = LB_API2_Declarations.PP_SetTimeOut(addr, timeOut);
            if (err < 1)
                lblPP_SetTimeOut.Text = MSG_FAILED;
            else
                lblPP_SetTimeOut.Text = timeOut.ToString();
        }

        private void label86_Click(object sender, System.EventArgs e)
        {

        }

        #region "Disposed"
        protected override void Dispose(bool disposing)
        {
            var err = LB_API2_Declarations.StopSocket();

            if (disposing && components != null)
            {
                components.Dispose();
            }

            base.Dispose(disposing);
        }
        #endregion
    }
}
