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

                        int count = 0;
                        double dbm = 0;

                        trAry = new double[traceLen];
                        err = LB_API2_Declarations.PP_GetTrace(addr, ref trAry[0], traceLen, ref count);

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


        private void btnLB_MeasureBurst_DBM_Click(object sender, System.EventArgs e)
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
            LB_API2_Declarations.StopSocket();

            if (disposing && components != null)
            {
                components.Dispose();
            }

            base.Dispose(disposing);
        }
        #endregion

        #region Windows Form Designer generated code
        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.grpCurrentDevice = new System.Windows.Forms.GroupBox();
            this.btnClear = new System.Windows.Forms.Button();
            this.lstOptions = new System.Windows.Forms.ListBox();
            this.lblCurrMN = new System.Windows.Forms.Label();
            this.label21 = new System.Windows.Forms.Label();
            this.udAddress = new System.Windows.Forms.NumericUpDown();
            this.label20 = new System.Windows.Forms.Label();
            this.udIndex = new System.Windows.Forms.NumericUpDown();
            this.label19 = new System.Windows.Forms.Label();
            this.txtSerNo = new System.Windows.Forms.TextBox();
            this.label18 = new System.Windows.Forms.Label();
            this.chkAutoFill = new System.Windows.Forms.CheckBox();
            this.lstLB_SensorList = new System.Windows.Forms.ListBox();
            this.label1 = new System.Windows.Forms.Label();
            this.btnLB_SensorList = new System.Windows.Forms.Button();
            this.lblLB_SensorCount = new System.Windows.Forms.Label();
            this.btnLB_SensorCount = new System.Windows.Forms.Button();
            this.btnCloseAll = new System.Windows.Forms.Button();
            this.tabMain = new System.Windows.Forms.TabControl();
            this.tabIndexAddress = new System.Windows.Forms.TabPage();
            this.lblLB_DriverVersion = new System.Windows.Forms.Label();
            this.btnLB_DriverVersion = new System.Windows.Forms.Button();
            this.lblLB_GetSerNo_Addr = new System.Windows.Forms.Label();
            this.btnLB_GetSerNo_Addr = new System.Windows.Forms.Button();
            this.lblLB_GetSerNo_Idx = new System.Windows.Forms.Label();
            this.btnLB_GetSerNo_Idx = new System.Windows.Forms.Button();
            this.lblLB_IsSensorConnected_Addr = new System.Windows.Forms.Label();
            this.label14 = new System.Windows.Forms.Label();
            this.udLB_IsSensorConnected_Addr = new System.Windows.Forms.NumericUpDown();
            this.label10 = new System.Windows.Forms.Label();
            this.btnLB_IsSensorConnected_Addr = new System.Windows.Forms.Button();
            this.txtLB_IsSensorConnected_SN = new System.Windows.Forms.TextBox();
            this.label12 = new System.Windows.Forms.Label();
            this.lblLB_IsSensorConnected_SN = new System.Windows.Forms.Label();
            this.label11 = new System.Windows.Forms.Label();
            this.btnLB_IsSensorConnected_SN = new System.Windows.Forms.Button();
            this.lblLB_GetModelNumber_Addr = new System.Windows.Forms.Label();
            this.btnLB_GetModelNumber_Addr = new System.Windows.Forms.Button();
            this.lblLB_GetModelNumber_Idx = new System.Windows.Forms.Label();
            this.btnLB_GetModelNumber_Idx = new System.Windows.Forms.Button();
            this.lblLB_GetModelNumber_SN = new System.Windows.Forms.Label();
            this.btnLB_GetModelNumber_SN = new System.Windows.Forms.Button();
            this.lblLB_SetCalDueDate = new System.Windows.Forms.Label();
            this.lblLB_GetCalDueDate = new System.Windows.Forms.Label();
            this.btnLB_GetCalDueDate = new System.Windows.Forms.Button();
            this.dtLB_SetCalDueDate = new System.Windows.Forms.DateTimePicker();
            this.btnLB_SetCalDueDate = new System.Windows.Forms.Button();
            this.lblLB_BlinkLED_SN = new System.Windows.Forms.Label();
            this.lblLB_BlinkLED_Addr = new System.Windows.Forms.Label();
            this.lblLB_BlinkLED_Idx = new System.Windows.Forms.Label();
            this.lblLB_ChangeAddress = new System.Windows.Forms.Label();
            this.lblLB_SetAddress_SN = new System.Windows.Forms.Label();
            this.udLB_SetAddress_SN_Addr = new System.Windows.Forms.NumericUpDown();
            this.btnLB_SetAddress_SN = new System.Windows.Forms.Button();
            this.lblLB_SetAddress_Idx = new System.Windows.Forms.Label();
            this.lblVersion = new System.Windows.Forms.Label();
            this.btnLB_GetFirmwareVersion = new System.Windows.Forms.Button();
            this.lblLB_GetIndex_SN = new System.Windows.Forms.Label();
            this.btnLB_GetIndex_SN = new System.Windows.Forms.Button();
            this.lblLB_GetIndex_Addr = new System.Windows.Forms.Label();
            this.btnLB_GetIndex_Addr = new System.Windows.Forms.Button();
            this.btnLB_BlinkLED_SN = new System.Windows.Forms.Button();
            this.btnLB_BlinkLED_Addr = new System.Windows.Forms.Button();
            this.btnLB_BlinkLED_Idx = new System.Windows.Forms.Button();
            this.lblLB_WillAddressConflict = new System.Windows.Forms.Label();
            this.udLB_WillAddressConflict = new System.Windows.Forms.NumericUpDown();
            this.btnLB_WillAddressConflict = new System.Windows.Forms.Button();
            this.lblLB_AddressConflictExists = new System.Windows.Forms.Label();
            this.btnLB_AddressConflictExists = new System.Windows.Forms.Button();
            this.udLB_ChangeAddress_NewAddress = new System.Windows.Forms.NumericUpDown();
            this.btnLB_ChangeAddress = new System.Windows.Forms.Button();
            this.udLB_SetAddress_Idx_Address = new System.Windows.Forms.NumericUpDown();
            this.btnLB_SetAddress_Idx = new System.Windows.Forms.Button();
            this.lblLB_GetAddress_Idx = new System.Windows.Forms.Label();
            this.btnLB_GetAddress_Idx = new System.Windows.Forms.Button();
            this.lblLB_GetAddress_SN = new System.Windows.Forms.Label();
            this.btnLB_GetAddress_SN = new System.Windows.Forms.Button();
            this.tabInitCW = new System.Windows.Forms.TabPage();
            this.lblBurstMin = new System.Windows.Forms.Label();
            this.label81 = new System.Windows.Forms.Label();
            this.chkBurstTrigExt = new System.Windows.Forms.CheckBox();
            this.lblBurstAvg = new System.Windows.Forms.Label();
            this.label80 = new System.Windows.Forms.Label();
            this.udBurstTime = new System.Windows.Forms.NumericUpDown();
            this.label78 = new System.Windows.Forms.Label();
            this.udBurstDelay = new System.Windows.Forms.NumericUpDown();
            this.label77 = new System.Windows.Forms.Label();
            this.lblBurstPeak = new System.Windows.Forms.Label();
            this.label79 = new System.Windows.Forms.Label();
            this.btnLB_MeasureBurst_DBM = new System.Windows.Forms.Button();
            this.lblLB_GetAverages = new System.Windows.Forms.Label();
            this.lblLB_SetFrequency = new System.Windows.Forms.Label();
            this.ckPulsePF = new System.Windows.Forms.CheckBox();
            this.ckCWPF = new System.Windows.Forms.CheckBox();
            this.cboLB_SetMeasurementPowerUnits = new System.Windows.Forms.ComboBox();
            this.label2 = new System.Windows.Forms.Label();
            this.lblLB_GetMeasurementPowerUnits = new System.Windows.Forms.Label();
            this.btnLB_GetMeasurementPowerUnits = new System.Windows.Forms.Button();
            this.lblLB_SetMeasurementPowerUnits = new System.Windows.Forms.Label();
            this.btnLB_SetMeasurementPowerUnits = new System.Windows.Forms.Button();
            this.txtLB_GetAverages = new System.Windows.Forms.TextBox();
            this.label3 = new System.Windows.Forms.Label();
            this.txtLB_SetAverages = new System.Windows.Forms.TextBox();
            this.label4 = new System.Windows.Forms.Label();
            this.btnLB_GetAverages = new System.Windows.Forms.Button();
            this.lblLB_SetAverages = new System.Windows.Forms.Label();
            this.btnLB_SetAverages = new System.Windows.Forms.Button();
            this.txtLB_GetFrequency = new System.Windows.Forms.TextBox();
            this.label6 = new System.Windows.Forms.Label();
            this.txtLB_SetFrequency = new System.Windows.Forms.TextBox();
            this.label5 = new System.Windows.Forms.Label();
            this.lblLB_GetFrequency = new System.Windows.Forms.Label();
            this.btnLB_GetFrequency = new System.Windows.Forms.Button();
            this.btnLB_SetFrequency = new System.Windows.Forms.Button();
            this.cbLB_MeasurePulse = new System.Windows.Forms.CheckBox();
            this.lblLB_MeasurePulse = new System.Windows.Forms.Label();
            this.btnLB_MeasurePulse = new System.Windows.Forms.Button();
            this.cbLB_MeasureCW = new System.Windows.Forms.CheckBox();
            this.lblLB_MeasureCW = new System.Windows.Forms.Label();
            this.btnLB_MeasureCW = new System.Windows.Forms.Button();
            this.lblLB_InitializeSensor_SN = new System.Windows.Forms.Label();
            this.lblLB_InitializeSensor_Addr = new System.Windows.Forms.Label();
            this.lblLB_InitializeSensor_Idx = new System.Windows.Forms.Label();
            this.btnLB_InitializeSensor_SN = new System.Windows.Forms.Button();
            this.btnLB_InitializeSensor_Addr = new System.Windows.Forms.Button();
            this.btnLB_InitializeSensor_Idx = new System.Windows.Forms.Button();
            this.tabMeasSettings_1 = new System.Windows.Forms.TabPage();
            this.lblLB_SetResponse = new System.Windows.Forms.Label();
            this.lblLB_SetPulseReference = new System.Windows.Forms.Label();
            this.cboLB_SetResponseEnabled = new System.Windows.Forms.ComboBox();
            this.lblLB_SetResponseEnabled = new System.Windows.Forms.Label();
            this.lblLB_GetResponseEnabled = new System.Windows.Forms.Label();
            this.btnLB_GetResponseEnabled = new System.Windows.Forms.Button();
            this.btnLB_SetResponseEnabled = new System.Windows.Forms.Button();
            this.btnLB_SetResponse = new System.Windows.Forms.Button();
            this.btnLB_SetPulseReference = new System.Windows.Forms.Button();
            this.btnLB_GetCWReference = new System.Windows.Forms.Button();
            this.lblLB_GetCWReference = new System.Windows.Forms.Label();
            this.btnLB_SetCWReference = new System.Windows.Forms.Button();
            this.lblLB_SetCWReference = new System.Windows.Forms.Label();
            this.udLB_SetCWReference = new System.Windows.Forms.NumericUpDown();
            this.btnLB_GetOffset = new System.Windows.Forms.Button();
            this.lblLB_GetOffset = new System.Windows.Forms.Label();
            this.btnLB_SetOffset = new System.Windows.Forms.Button();
            this.lblLB_SetOffset = new System.Windows.Forms.Label();
            this.udLB_SetOffset = new System.Windows.Forms.NumericUpDown();
            this.cboLB_SetOffsetEnabled = new System.Windows.Forms.ComboBox();
            this.lblLB_SetOffsetEnabled = new System.Windows.Forms.Label();
            this.lblLB_GetOffsetEnabled = new System.Windows.Forms.Label();
            this.btnLB_GetOffsetEnabled = new System.Windows.Forms.Button();
            this.btnLB_SetOffsetEnabled = new System.Windows.Forms.Button();
            this.btnGetDutyCyclePerCent = new System.Windows.Forms.Button();
            this.lblGetDutyCyclePerCent = new System.Windows.Forms.Label();
            this.cboSetDutyCycleEnabled = new System.Windows.Forms.ComboBox();
            this.lblSetDutyCycleEnabled = new System.Windows.Forms.Label();
            this.lblGetDutyCycleEnabled = new System.Windows.Forms.Label();
            this.btnGetDutyCycleEnabled = new System.Windows.Forms.Button();
            this.btnSetDutyCycleEnabled = new System.Windows.Forms.Button();
            this.btnSetDutyCyclePerCent = new System.Windows.Forms.Button();
            this.lblSetDutyCyclePerCent = new System.Windows.Forms.Label();
            this.udSetDutyCyclePerCent = new System.Windows.Forms.NumericUpDown();
            this.btnLB_GetPulseCriteria = new System.Windows.Forms.Button();
            this.lblLB_GetPulseCriteria = new System.Windows.Forms.Label();
            this.btnLB_SetPulseCriteria = new System.Windows.Forms.Button();
            this.lblLB_SetPulseCriteria = new System.Windows.Forms.Label();
            this.udLB_SetPulseCriteria = new System.Windows.Forms.NumericUpDown();
            this.cboSetAutoPulseEnabled = new System.Windows.Forms.ComboBox();
            this.lblSetAutoPulseEnabled = new System.Windows.Forms.Label();
            this.lblGetAutoPulseEnabled = new System.Windows.Forms.Label();
            this.btnGetAutoPulseEnabled = new System.Windows.Forms.Button();
            this.btnSetAutoPulseEnabled = new System.Windows.Forms.Button();
            this.cboLB_SetAntiAliasing = new System.Windows.Forms.ComboBox();
            this.lblLB_SetAntiAliasing = new System.Windows.Forms.Label();
            this.lblLB_GetAntiAliasing = new System.Windows.Forms.Label();
            this.btnLB_GetAntiAliasing = new System.Windows.Forms.Button();
            this.btnLB_SetAntiAliasing = new System.Windows.Forms.Button();
            this.tabLimits = new System.Windows.Forms.TabPage();
            this.lblGetDoubleSidedLimit_Rslt = new System.Windows.Forms.Label();
            this.cboLB_SetDoubleSidedLimit_Rule = new System.Windows.Forms.ComboBox();
            this.cboSetSingleSidedLimit_Rule = new System.Windows.Forms.ComboBox();
            this.lblLB_GetLimitEnabled_State = new System.Windows.Forms.Label();
            this.cboLB_SetLimitEnabled_State = new System.Windows.Forms.ComboBox();
            this.lblLB_GetLimitEnabled_Rslt = new System.Windows.Forms.Label();
            this.lblLB_SetLimitEnabled_Rslt = new System.Windows.Forms.Label();
            this.btnLB_GetLimitEnabled = new System.Windows.Forms.Button();
            this.btnLB_SetLimitEnabled = new System.Windows.Forms.Button();
            this.lblLB_SetDoubleSidedLimit = new System.Windows.Forms.Label();
            this.lblGetDoubleSidedLimit = new System.Windows.Forms.Label();
            this.btnSetDoubleSidedLimit = new System.Windows.Forms.Button();
            this.btnGetDoubleSidedLimit = new System.Windows.Forms.Button();
            this.btnSetSingleSidedLimit = new System.Windows.Forms.Button();
            this.lblSetSingleSidedLimit = new System.Windows.Forms.Label();
            this.udSetSingleSidedLimit = new System.Windows.Forms.NumericUpDown();
            this.udLB_SetDoubleSidedLimit_Lower = new System.Windows.Forms.NumericUpDown();
            this.udLB_SetDoubleSidedLimit_Upper = new System.Windows.Forms.NumericUpDown();
            this.btnLB_GetSingleSidedLimit = new System.Windows.Forms.Button();
            this.lblGetSingleSidedLimit = new System.Windows.Forms.Label();
            this.tabTriggering = new System.Windows.Forms.TabPage();
            this.btnGetTTLTriggerInTimeOut = new System.Windows.Forms.Button();
            this.lblGetTTLTriggerInTimeOut = new System.Windows.Forms.Label();
            this.btnSetTTLTriggerInTimeOut = new System.Windows.Forms.Button();
            this.lblSetTTLTriggerInTimeOut = new System.Windows.Forms.Label();
            this.udSetTTLTriggerInTimeOut = new System.Windows.Forms.NumericUpDown();
            this.cboSetTTLTriggerOutInverted = new System.Windows.Forms.ComboBox();
            this.lblSetTTLTriggerOutInverted = new System.Windows.Forms.Label();
            this.lblGetTTLTriggerOutInverted = new System.Windows.Forms.Label();
            this.btnGetTTLTriggerOutInverted = new System.Windows.Forms.Button();
            this.btnSetTTLTriggerOutInverted = new System.Windows.Forms.Button();
            this.cboSetTTLTriggerOutEnabled = new System.Windows.Forms.ComboBox();
            this.lblSetTTLTriggerOutEnabled = new System.Windows.Forms.Label();
            this.lblGetTTLTriggerOutEnabled = new System.Windows.Forms.Label();
            this.btnGetTTLTriggerOutEnabled = new System.Windows.Forms.Button();
            this.btnSetTTLTriggerOutEnabled = new System.Windows.Forms.Button();
            this.cboSetTTLTriggerInInverted = new System.Windows.Forms.ComboBox();
            this.lblSetTTLTriggerInInverted = new System.Windows.Forms.Label();
            this.lblGetTTLTriggerInInverted = new System.Windows.Forms.Label();
            this.btnGetTTLTriggerInInverted = new System.Windows.Forms.Button();
            this.btnSetTTLTriggerInInverted = new System.Windows.Forms.Button();
            this.cboSetTTLTriggerInEnabled = new System.Windows.Forms.ComboBox();
            this.lblSetTTLTriggerInEnabled = new System.Windows.Forms.Label();
            this.lblGetTTLTriggerInEnabled = new System.Windows.Forms.Label();
            this.btnGetTTLTriggerInEnabled = new System.Windows.Forms.Button();
            this.btnSetTTLTriggerInEnabled = new System.Windows.Forms.Button();
            this.tabRecorderOut = new System.Windows.Forms.TabPage();
            this.cboSetRecorderOutEnabled = new System.Windows.Forms.ComboBox();
            this.lblSetRecorderOutEnabled = new System.Windows.Forms.Label();
            this.lblGetRecorderOutEnabled = new System.Windows.Forms.Label();
            this.btnGetRecorderOutEnabled = new System.Windows.Forms.Button();
            this.btnSetRecorderOutEnabled = new System.Windows.Forms.Button();
            this.udSetRecorderOutSetup_One = new System.Windows.Forms.NumericUpDown();
            this.label8 = new System.Windows.Forms.Label();
            this.btnGetRecorderOutSetup = new System.Windows.Forms.Button();
            this.lblGetRecorderOutSetup = new System.Windows.Forms.Label();
            this.btnSetRecorderOutSetup = new System.Windows.Forms.Button();
            this.lblSetRecorderOutSetup = new System.Windows.Forms.Label();
            this.udSetRecorderOutSetup_Zero = new System.Windows.Forms.NumericUpDown();
            this.label7 = new System.Windows.Forms.Label();
            this.tmrLB_MeasureCW = new System.Windows.Forms.Timer(this.components);
            this.tmrLB_MeasurePulse = new System.Windows.Forms.Timer(this.components);
            this.tt = new System.Windows.Forms.ToolTip(this.components);
            this.tmrDiagCW = new System.Windows.Forms.Timer(this.components);
            this.tmrContSweep = new System.Windows.Forms.Timer(this.components);
            this.brwsPath = new System.Windows.Forms.FolderBrowserDialog();
            this.tabPPSetup = new System.Windows.Forms.TabPage();
            this.tabGetTrace = new System.Windows.Forms.TabPage();
            this.tabPPMarkers = new System.Windows.Forms.TabPage();
            this.tabPPGates = new System.Windows.Forms.TabPage();
            this.tabOptions = new System.Windows.Forms.TabPage();
            this.tabDiag = new System.Windows.Forms.TabPage();
            this.btnPPInitializeSensor_Addr = new System.Windows.Forms.Button();
            this.lblPPInitializeSensor_Addr = new System.Windows.Forms.Label();
            this.btnPP_GetTraceLength = new System.Windows.Forms.Button();
            this.lblPP_GetTraceLength = new System.Windows.Forms.Label();
            this.btnPP_SetSweepTime = new System.Windows.Forms.Button();
            this.cboSetSweepTime = new System.Windows.Forms.ComboBox();
            this.lblSetSweepTime = new System.Windows.Forms.Label();
            this.btnGetSweepTime = new System.Windows.Forms.Button();
            this.lblGetSweepTime = new System.Windows.Forms.Label();
            this.btnPP_SetSweepDelay = new System.Windows.Forms.Button();
            this.udPP_SetSweepDelay_Delay = new System.Windows.Forms.NumericUpDown();
            this.lblPP_SetSweepDelay = new System.Windows.Forms.Label();
            this.btnPP_GetSweepDelay = new System.Windows.Forms.Button();
            this.lblPP_GetSweepDelay = new System.Windows.Forms.Label();
            this.btnSetSweepDelayMode = new System.Windows.Forms.Button();
            this.cboSetSweepDelayMode = new System.Windows.Forms.ComboBox();
            this.lblSetSweepDelayMode = new System.Windows.Forms.Label();
            this.btnGetSweepDelayMode = new System.Windows.Forms.Button();
            this.lblGetSweepDelayMode = new System.Windows.Forms.Label();
            this.btnPP_SetTraceAvgs = new System.Windows.Forms.Button();
            this.udPP_SetTraceAvgs_Avgs = new System.Windows.Forms.NumericUpDown();
            this.lblPP_SetTraceAvgs = new System.Windows.Forms.Label();
            this.btnPP_GetTraceAvgs = new System.Windows.Forms.Button();
            this.lblPP_GetTraceAvgs = new System.Windows.Forms.Label();
            this.btnPP_SetAvgMode = new System.Windows.Forms.Button();
            this.cboPP_SetAvgMode = new System.Windows.Forms.ComboBox();
            this.lblPP_SetAvgMode = new System.Windows.Forms.Label();
            this.btnPP_GetAvgMode = new System.Windows.Forms.Button();
            this.lblPP_GetAvgMode = new System.Windows.Forms.Label();
            this.btnPP_SetTriggerLevel = new System.Windows.Forms.Button();
            this.udPP_SetTriggerLevel_Level = new System.Windows.Forms.NumericUpDown();
            this.lblPP_SetTriggerLevel = new System.Windows.Forms.Label();
            this.btnPP_GetTriggerLevel = new System.Windows.Forms.Button();
            this.lblPP_GetTriggerLevel = new System.Windows.Forms.Label();
            this.btnPP_SetTriggerSoure = new System.Windows.Forms.Button();
            this.cboPP_SetTriggerSoure = new System.Windows.Forms.ComboBox();
            this.lblPP_SetTriggerSoure = new System.Windows.Forms.Label();
            this.btnPP_GetTriggerSoure = new System.Windows.Forms.Button();
            this.lblPP_GetTriggerSoure = new System.Windows.Forms.Label();
            this.btnPP_SetFilter = new System.Windows.Forms.Button();
            this.cboPP_SetFilter = new System.Windows.Forms.ComboBox();
            this.lblPP_SetFilter = new System.Windows.Forms.Label();
            this.btnPP_GetFilter = new System.Windows.Forms.Button();
            this.lblPP_GetFilter = new System.Windows.Forms.Label();
            this.btnPP_SetPoles = new System.Windows.Forms.Button();
            this.cboPP_SetPoles = new System.Windows.Forms.ComboBox();
            this.lblPP_SetPoles = new System.Windows.Forms.Label();
            this.btnPP_GetPoles = new System.Windows.Forms.Button();
            this.lblPP_GetPoles = new System.Windows.Forms.Label();
            this.btnPP_SetTriggerOut = new System.Windows.Forms.Button();
            this.cboPP_SetTriggerOut = new System.Windows.Forms.ComboBox();
            this.lblPP_SetTriggerOut = new System.Windows.Forms.Label();
            this.btnPP_GetTriggerOut = new System.Windows.Forms.Button();
            this.lblPP_GetTriggerOut = new System.Windows.Forms.Label();
            this.btnPP_SetTimeOut = new System.Windows.Forms.Button();
            this.udPP_SetTimeOut = new System.Windows.Forms.NumericUpDown();
            this.lblPP_SetTimeOut = new System.Windows.Forms.Label();
            this.btnPP_GetTimeOut = new System.Windows.Forms.Button();
            this.lblPP_GetTimeOut = new System.Windows.Forms.Label();
            this.btnPP_GetTrace = new System.Windows.Forms.Button();
            this.btnCopy = new System.Windows.Forms.Button();
            this.lblPP_GetTrace = new System.Windows.Forms.Label();
            this.btnPP_GetTraceLength_Tr = new System.Windows.Forms.Button();
            this.lblPP_GetTraceLength_Tr = new System.Windows.Forms.Label();
            this.btnPP_CurrTrace2AnalysisTrace = new System.Windows.Forms.Button();
            this.lblPP_CurrTrace2AnalysisTrace = new System.Windows.Forms.Label();
            this.btnPP_GetAnalysisTraceLength = new System.Windows.Forms.Button();
            this.lblPP_GetAnalysisTraceLength = new System.Windows.Forms.Label();
            this.lstPP_GetTrace = new System.Windows.Forms.ListBox();
            this.btnPP_CurrTrace2AnalysisTrace_Mrks = new System.Windows.Forms.Button();
            this.udPP_GetPeaks_Idx_PkCrit_Mkrs = new System.Windows.Forms.NumericUpDown();
            this.udPP_GetPeaks_Idx_MeasThresh_Mkrs = new System.Windows.Forms.NumericUpDown();
            this.lblPP_CurrTrace2AnalysisTrace_Mrks = new System.Windows.Forms.Label();
            this.btnPP_GetPeaks_Idx = new System.Windows.Forms.Button();
            this.btnPP_GetPeaksFromTr_Val = new System.Windows.Forms.Button();
            this.lstPP_GetPeaks_Idx = new System.Windows.Forms.ListBox();
            this.lstPP_GetPeaks_Val = new System.Windows.Forms.ListBox();
            this.lblPP_GetPeaks_Idx_Count = new System.Windows.Forms.Label();
            this.lblPP_GetPeaks_Val_Count = new System.Windows.Forms.Label();
            this.btnPP_GetPulseEdgesPosition = new System.Windows.Forms.Button();
            this.udPulseEdgesPos = new System.Windows.Forms.NumericUpDown();
            this.lblPulseEdgesPos = new System.Windows.Forms.Label();
            this.btnPP_GetPulseEdgesTime = new System.Windows.Forms.Button();
            this.udPulseEdgesTime = new System.Windows.Forms.NumericUpDown();
            this.lblPulseEdgesTime = new System.Windows.Forms.Label();
            this.udMkrIdx = new System.Windows.Forms.NumericUpDown();
            this.btnPP_SetMarkerMode = new System.Windows.Forms.Button();
            this.cboPP_SetMarkerMode = new System.Windows.Forms.ComboBox();
            this.lblPP_SetMarkerMode = new System.Windows.Forms.Label();
            this.btnPP_GetMarkerMode = new System.Windows.Forms.Button();
            this.lblPP_GetMarkerMode = new System.Windows.Forms.Label();
            this.btnPP_MarkerToPk = new System.Windows.Forms.Button();
            this.lblPP_MarkerToPk = new System.Windows.Forms.Label();
            this.btnPP_MarkerToLowestPk = new System.Windows.Forms.Button();
            this.lblPP_MarkerToLowestPk = new System.Windows.Forms.Label();
            this.btnPP_MarkerPkLower = new System.Windows.Forms.Button();
            this.lblPP_MarkerPkLower = new System.Windows.Forms.Label();
            this.btnPP_MarkerPkHigher = new System.Windows.Forms.Button();
            this.lblPP_MarkerPkHigher = new System.Windows.Forms.Label();
            this.btnPP_MarkerToFirstPk = new System.Windows.Forms.Button();
            this.lblPP_MarkerToFirstPk = new System.Windows.Forms.Label();
            this.btnPP_MarkerToLastPk = new System.Windows.Forms.Button();
            this.lblPP_MarkerToLastPk = new System.Windows.Forms.Label();
            this.btnPP_MarkerPrevPk = new System.Windows.Forms.Button();
            this.lblPP_MarkerPrevPk = new System.Windows.Forms.Label();
            this.btnPP_MarkerNextPk = new System.Windows.Forms.Button();
            this.lblPP_MarkerNextPk = new System.Windows.Forms.Label();
            this.btnSetGetMarkerPosition = new System.Windows.Forms.Button();
            this.udSetGetMarkerPosition = new System.Windows.Forms.NumericUpDown();
            this.lblSetGetMarkerPosition = new System.Windows.Forms.Label();
            this.btnGetMarkerPosition = new System.Windows.Forms.Button();
            this.lblGetMarkerPosition = new System.Windows.Forms.Label();
            this.btnPP_GetMarkerPositionTime = new System.Windows.Forms.Button();
            this.lblGetMarkerTime = new System.Windows.Forms.Label();
            this.btnGetMarkerAmp = new System.Windows.Forms.Button();
            this.lblGetMarkerAmp = new System.Windows.Forms.Label();
            this.btnGetMarkerDeltaAmp = new System.Windows.Forms.Button();
            this.lblGetMarkerDeltaAmp = new System.Windows.Forms.Label();
            this.btnGetDeltaMarkerTime = new System.Windows.Forms.Button();
            this.lblGetDeltaMarkerTime = new System.Windows.Forms.Label();
            this.btnPP_GetGateOverShoot = new System.Windows.Forms.Button();
            this.lblPP_GetGateOverShoot = new System.Windows.Forms.Label();
            this.btnPP_GetGatePulsePower = new System.Windows.Forms.Button();
            this.lblPP_GetGatePulsePower = new System.Windows.Forms.Label();
            this.label86 = new System.Windows.Forms.Label();
            this.txtPassWord = new System.Windows.Forms.MaskedTextBox();
            this.btnLB_SetSerialNumber = new System.Windows.Forms.Button();
            this.txtLB_SetSerialNumber = new System.Windows.Forms.TextBox();
            this.lblLB_SetSerialNumber = new System.Windows.Forms.Label();
            this.btnLB_SetModelNumber = new System.Windows.Forms.Button();
            this.cboLB_SetModelNumber = new System.Windows.Forms.ComboBox();
            this.lblLB_SetModelNumber = new System.Windows.Forms.Label();
            this.btnLB_SetRecorderOutOption = new System.Windows.Forms.Button();
            this.cboLB_SetRecorderOutOption = new System.Windows.Forms.ComboBox();
            this.lblLB_SetRecorderOutOption = new System.Windows.Forms.Label();
            this.btnLB_SetBestMatchOpt = new System.Windows.Forms.Button();
            this.cboLB_SetBestMatchOpt = new System.Windows.Forms.ComboBox();
            this.lblLB_SetBestMatchOpt = new System.Windows.Forms.Label();
            this.btnLB_SetTriggerOpt = new System.Windows.Forms.Button();
            this.cboLB_SetTriggerOpt = new System.Windows.Forms.ComboBox();
            this.lblLB_SetTriggerOpt = new System.Windows.Forms.Label();
            this.btnLB_SetFilterOpt = new System.Windows.Forms.Button();
            this.cboLB_SetFilterOpt = new System.Windows.Forms.ComboBox();
            this.lblLB_SetFilterOpt = new System.Windows.Forms.Label();
            this.btnLB_DiagCW = new System.Windows.Forms.Button();
            this.udAverages = new System.Windows.Forms.NumericUpDown();
            this.chkContinuousDiag = new System.Windows.Forms.CheckBox();
            this.chkLogToList = new System.Windows.Forms.CheckBox();
            this.chkLog2File = new System.Windows.Forms.CheckBox();
            this.groupBox1 = new System.Windows.Forms.GroupBox();
            this.txtPath = new System.Windows.Forms.TextBox();
            this.btnBrowse = new System.Windows.Forms.Button();
            this.txtFileName = new System.Windows.Forms.TextBox();
            this.btnNewDefault = new System.Windows.Forms.Button();
            this.rbCreateOverwrite = new System.Windows.Forms.RadioButton();
            this.rbAppend = new System.Windows.Forms.RadioButton();
            this.lstDiagRslt = new System.Windows.Forms.ListBox();
            this.btnClrDiagList = new System.Windows.Forms.Button();
            this.btnLB_DiagStoreCoeff = new System.Windows.Forms.Button();
            this.cmdDiagSweep = new System.Windows.Forms.Button();
            this.lblDiagSweepPass = new System.Windows.Forms.Label();
            this.lblDiagSweepFail = new System.Windows.Forms.Label();
            this.groupBox2 = new System.Windows.Forms.GroupBox();
            this.rbDiagSgl = new System.Windows.Forms.RadioButton();
            this.rbDiagCont = new System.Windows.Forms.RadioButton();
            this.udDiagSweepInterval = new System.Windows.Forms.NumericUpDown();
            this.btnLB_DiagGetRawBuff = new System.Windows.Forms.Button();
            this.btnClearRawBuff = new System.Windows.Forms.Button();
            this.lstRawBuff = new System.Windows.Forms.ListBox();
            this.grpCurrentDevice.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udAddress)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udIndex)).BeginInit();
            this.tabMain.SuspendLayout();
            this.tabIndexAddress.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_IsSensorConnected_Addr)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_SetAddress_SN_Addr)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_WillAddressConflict)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_ChangeAddress_NewAddress)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_SetAddress_Idx_Address)).BeginInit();
            this.tabInitCW.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udBurstTime)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udBurstDelay)).BeginInit();
            this.tabMeasSettings_1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_SetCWReference)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_SetOffset)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udSetDutyCyclePerCent)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_SetPulseCriteria)).BeginInit();
            this.tabLimits.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udSetSingleSidedLimit)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_SetDoubleSidedLimit_Lower)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_SetDoubleSidedLimit_Upper)).BeginInit();
            this.tabTriggering.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udSetTTLTriggerInTimeOut)).BeginInit();
            this.tabRecorderOut.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udSetRecorderOutSetup_One)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udSetRecorderOutSetup_Zero)).BeginInit();
            this.tabPPSetup.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udPP_SetSweepDelay_Delay)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udPP_SetTraceAvgs_Avgs)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udPP_SetTriggerLevel_Level)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udPP_SetTimeOut)).BeginInit();
            this.tabGetTrace.SuspendLayout();
            this.tabPPMarkers.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udPP_GetPeaks_Idx_PkCrit_Mkrs)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udPP_GetPeaks_Idx_MeasThresh_Mkrs)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udPulseEdgesPos)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udPulseEdgesTime)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udMkrIdx)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udSetGetMarkerPosition)).BeginInit();
            this.tabPPGates.SuspendLayout();
            this.tabOptions.SuspendLayout();
            this.tabDiag.SuspendLayout();
            this.groupBox1.SuspendLayout();
            this.groupBox2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udAverages)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.udDiagSweepInterval)).BeginInit();
            this.SuspendLayout();
            // 
            // grpCurrentDevice
            // 
            this.grpCurrentDevice.Controls.Add(this.btnClear);
            this.grpCurrentDevice.Controls.Add(this.lstOptions);
            this.grpCurrentDevice.Controls.Add(this.lblCurrMN);
            this.grpCurrentDevice.Controls.Add(this.label21);
            this.grpCurrentDevice.Controls.Add(this.udAddress);
            this.grpCurrentDevice.Controls.Add(this.label20);
            this.grpCurrentDevice.Controls.Add(this.udIndex);
            this.grpCurrentDevice.Controls.Add(this.label19);
            this.grpCurrentDevice.Controls.Add(this.txtSerNo);
            this.grpCurrentDevice.Controls.Add(this.label18);
            this.grpCurrentDevice.Location = new System.Drawing.Point(361, 12);
            this.grpCurrentDevice.Name = "grpCurrentDevice";
            this.grpCurrentDevice.Size = new System.Drawing.Size(444, 176);
            this.grpCurrentDevice.Text = "Current Device";
            // 
            // btnClear
            // 
            this.btnClear.Location = new System.Drawing.Point(94, 137);
            this.btnClear.Name = "btnClear";
            this.btnClear.Size = new System.Drawing.Size(75, 23);
            this.btnClear.Text = "Clear";
            this.btnClear.Click += new System.EventHandler(this.btnClear_Click);
            // 
            // lstOptions
            // 
            this.lstOptions.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lstOptions.Location = new System.Drawing.Point(175, 24);
            this.lstOptions.Name = "lstOptions";
            this.lstOptions.Size = new System.Drawing.Size(253, 130);
            // 
            // lblCurrMN
            // 
            this.lblCurrMN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblCurrMN.Location = new System.Drawing.Point(89, 24);
            this.lblCurrMN.Name = "lblCurrMN";
            this.lblCurrMN.Size = new System.Drawing.Size(80, 23);
            this.lblCurrMN.Text = "-";
            // 
            // label21
            // 
            this.label21.Location = new System.Drawing.Point(14, 29);
            this.label21.Name = "label21";
            this.label21.Size = new System.Drawing.Size(66, 13);
            this.label21.Text = "Model No.";
            this.label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // udAddress
            // 
            this.udAddress.Location = new System.Drawing.Point(89, 111);
            this.udAddress.Maximum = new decimal(new int[] { 256, 0, 0, 0 });
            this.udAddress.Minimum = new decimal(new int[] { 1, 0, 0, -2147483648 });
            this.udAddress.Name = "udAddress";
            this.udAddress.Size = new System.Drawing.Size(80, 20);
            this.udAddress.Value = new decimal(new int[] { 1, 0, 0, 0 });
            this.udAddress.ValueChanged += new System.EventHandler(this.udAddress_ValueChanged);
            // 
            // label20
            // 
            this.label20.Location = new System.Drawing.Point(14, 113);
            this.label20.Name = "label20";
            this.label20.Size = new System.Drawing.Size(66, 13);
            this.label20.Text = "Address";
            this.label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // udIndex
            // 
            this.udIndex.Location = new System.Drawing.Point(89, 82);
            this.udIndex.Maximum = new decimal(new int[] { 256, 0, 0, 0 });
            this.udIndex.Minimum = new decimal(new int[] { 1, 0, 0, -2147483648 });
            this.udIndex.Name = "udIndex";
            this.udIndex.Size = new System.Drawing.Size(80, 20);
            this.udIndex.Value = new decimal(new int[] { 1, 0, 0, 0 });
            this.udIndex.ValueChanged += new System.EventHandler(this.udIndex_ValueChanged);
            // 
            // label19
            // 
            this.label19.Location = new System.Drawing.Point(14, 87);
            this.label19.Name = "label19";
            this.label19.Size = new System.Drawing.Size(66, 13);
            this.label19.Text = "Index";
            this.label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // txtSerNo
            // 
            this.txtSerNo.Location = new System.Drawing.Point(89, 54);
            this.txtSerNo.Name = "txtSerNo";
            this.txtSerNo.Size = new System.Drawing.Size(80, 20);
            this.txtSerNo.TextChanged += new System.EventHandler(this.txtSerNo_TextChanged);
            // 
            // label18
            // 
            this.label18.Location = new System.Drawing.Point(14, 58);
            this.label18.Name = "label18";
            this.label18.Size = new System.Drawing.Size(66, 13);
            this.label18.Text = "Ser No.";
            this.label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // chkAutoFill
            // 
            this.chkAutoFill.AutoSize = true;
            this.chkAutoFill.Checked = true;
            this.chkAutoFill.Location = new System.Drawing.Point(16, 106);
            this.chkAutoFill.Name = "chkAutoFill";
            this.chkAutoFill.Size = new System.Drawing.Size(106, 17);
            this.chkAutoFill.Text = "Auto fill on select";
            // 
            // lstLB_SensorList
            // 
            this.lstLB_SensorList.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lstLB_SensorList.Location = new System.Drawing.Point(159, 76);
            this.lstLB_SensorList.Name = "lstLB_SensorList";
            this.lstLB_SensorList.Size = new System.Drawing.Size(190, 112);
            this.lstLB_SensorList.SelectedIndexChanged += new System.EventHandler(this.lstLB_SensorList_SelectedIndexChanged);
            // 
            // label1
            // 
            this.label1.AutoSize = true;
            this.label1.Font = new System.Drawing.Font("Courier New", 10F);
            this.label1.Location = new System.Drawing.Point(159, 56);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(152, 17);
            this.label1.Text = "Idx    Adr      SN";
            // 
            // btnLB_SensorList
            // 
            this.btnLB_SensorList.Location = new System.Drawing.Point(12, 77);
            this.btnLB_SensorList.Name = "btnLB_SensorList";
            this.btnLB_SensorList.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SensorList.Text = "LB_SensorList( )";
            this.btnLB_SensorList.Click += new System.EventHandler(this.btnLB_SensorList_Click);
            // 
            // lblLB_SensorCount
            // 
            this.lblLB_SensorCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SensorCount.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblLB_SensorCount.Location = new System.Drawing.Point(159, 22);
            this.lblLB_SensorCount.Name = "lblLB_SensorCount";
            this.lblLB_SensorCount.Size = new System.Drawing.Size(72, 23);
            this.lblLB_SensorCount.Text = "-";
            // 
            // btnLB_SensorCount
            // 
            this.btnLB_SensorCount.Location = new System.Drawing.Point(12, 22);
            this.btnLB_SensorCount.Name = "btnLB_SensorCount";
            this.btnLB_SensorCount.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SensorCount.Text = "LB_SensorCnt( )";
            this.btnLB_SensorCount.Click += new System.EventHandler(this.btnSensorCount_Click);
            // 
            // btnCloseAll
            // 
            this.btnCloseAll.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.btnCloseAll.Location = new System.Drawing.Point(884, 670);
            this.btnCloseAll.Name = "btnCloseAll";
            this.btnCloseAll.Size = new System.Drawing.Size(75, 23);
            this.btnCloseAll.Text = "Close";
            this.btnCloseAll.Click += new System.EventHandler(this.btnCloseAll_Click);
            // 
            // tabMain
            // 
            this.tabMain.Controls.Add(this.tabIndexAddress);
            this.tabMain.Controls.Add(this.tabInitCW);
            this.tabMain.Controls.Add(this.tabMeasSettings_1);
            this.tabMain.Controls.Add(this.tabLimits);
            this.tabMain.Controls.Add(this.tabTriggering);
            this.tabMain.Controls.Add(this.tabRecorderOut);
            this.tabMain.Controls.Add(this.tabPPSetup);
            this.tabMain.Controls.Add(this.tabGetTrace);
            this.tabMain.Controls.Add(this.tabPPMarkers);
            this.tabMain.Controls.Add(this.tabPPGates);
            this.tabMain.Controls.Add(this.tabOptions);
            this.tabMain.Controls.Add(this.tabDiag);
            this.tabMain.Location = new System.Drawing.Point(16, 194);
            this.tabMain.Name = "tabMain";
            this.tabMain.SelectedIndex = 0;
            this.tabMain.Size = new System.Drawing.Size(943, 470);
            // 
            // tabIndexAddress
            // 
            this.tabIndexAddress.Controls.Add(this.lblLB_DriverVersion);
            this.tabIndexAddress.Controls.Add(this.btnLB_DriverVersion);
            this.tabIndexAddress.Controls.Add(this.lblLB_GetSerNo_Addr);
            this.tabIndexAddress.Controls.Add(this.btnLB_GetSerNo_Addr);
            this.tabIndexAddress.Controls.Add(this.lblLB_GetSerNo_Idx);
            this.tabIndexAddress.Controls.Add(this.btnLB_GetSerNo_Idx);
            this.tabIndexAddress.Controls.Add(this.lblLB_IsSensorConnected_Addr);
            this.tabIndexAddress.Controls.Add(this.label14);
            this.tabIndexAddress.Controls.Add(this.udLB_IsSensorConnected_Addr);
            this.tabIndexAddress.Controls.Add(this.label10);
            this.tabIndexAddress.Controls.Add(this.btnLB_IsSensorConnected_Addr);
            this.tabIndexAddress.Controls.Add(this.txtLB_IsSensorConnected_SN);
            this.tabIndexAddress.Controls.Add(this.label12);
            this.tabIndexAddress.Controls.Add(this.lblLB_IsSensorConnected_SN);
            this.tabIndexAddress.Controls.Add(this.label11);
            this.tabIndexAddress.Controls.Add(this.btnLB_IsSensorConnected_SN);
            this.tabIndexAddress.Controls.Add(this.lblLB_GetModelNumber_Addr);
            this.tabIndexAddress.Controls.Add(this.btnLB_GetModelNumber_Addr);
            this.tabIndexAddress.Controls.Add(this.lblLB_GetModelNumber_Idx);
            this.tabIndexAddress.Controls.Add(this.btnLB_GetModelNumber_Idx);
            this.tabIndexAddress.Controls.Add(this.lblLB_GetModelNumber_SN);
            this.tabIndexAddress.Controls.Add(this.btnLB_GetModelNumber_SN);
            this.tabIndexAddress.Controls.Add(this.lblLB_SetCalDueDate);
            this.tabIndexAddress.Controls.Add(this.lblLB_GetCalDueDate);
            this.tabIndexAddress.Controls.Add(this.btnLB_GetCalDueDate);
            this.tabIndexAddress.Controls.Add(this.dtLB_SetCalDueDate);
            this.tabIndexAddress.Controls.Add(this.btnLB_SetCalDueDate);
            this.tabIndexAddress.Controls.Add(this.lblLB_BlinkLED_SN);
            this.tabIndexAddress.Controls.Add(this.lblLB_BlinkLED_Addr);
            this.tabIndexAddress.Controls.Add(this.lblLB_BlinkLED_Idx);
            this.tabIndexAddress.Controls.Add(this.lblLB_ChangeAddress);
            this.tabIndexAddress.Controls.Add(this.lblLB_SetAddress_SN);
            this.tabIndexAddress.Controls.Add(this.udLB_SetAddress_SN_Addr);
            this.tabIndexAddress.Controls.Add(this.btnLB_SetAddress_SN);
            this.tabIndexAddress.Controls.Add(this.lblLB_SetAddress_Idx);
            this.tabIndexAddress.Controls.Add(this.lblVersion);
            this.tabIndexAddress.Controls.Add(this.btnLB_GetFirmwareVersion);
            this.tabIndexAddress.Controls.Add(this.lblLB_GetIndex_SN);
            this.tabIndexAddress.Controls.Add(this.btnLB_GetIndex_SN);
            this.tabIndexAddress.Controls.Add(this.lblLB_GetIndex_Addr);
            this.tabIndexAddress.Controls.Add(this.btnLB_GetIndex_Addr);
            this.tabIndexAddress.Controls.Add(this.btnLB_BlinkLED_SN);
            this.tabIndexAddress.Controls.Add(this.btnLB_BlinkLED_Addr);
            this.tabIndexAddress.Controls.Add(this.btnLB_BlinkLED_Idx);
            this.tabIndexAddress.Controls.Add(this.lblLB_WillAddressConflict);
            this.tabIndexAddress.Controls.Add(this.udLB_WillAddressConflict);
            this.tabIndexAddress.Controls.Add(this.btnLB_WillAddressConflict);
            this.tabIndexAddress.Controls.Add(this.lblLB_AddressConflictExists);
            this.tabIndexAddress.Controls.Add(this.btnLB_AddressConflictExists);
            this.tabIndexAddress.Controls.Add(this.udLB_ChangeAddress_NewAddress);
            this.tabIndexAddress.Controls.Add(this.btnLB_ChangeAddress);
            this.tabIndexAddress.Controls.Add(this.udLB_SetAddress_Idx_Address);
            this.tabIndexAddress.Controls.Add(this.btnLB_SetAddress_Idx);
            this.tabIndexAddress.Controls.Add(this.lblLB_GetAddress_Idx);
            this.tabIndexAddress.Controls.Add(this.btnLB_GetAddress_Idx);
            this.tabIndexAddress.Controls.Add(this.lblLB_GetAddress_SN);
            this.tabIndexAddress.Controls.Add(this.btnLB_GetAddress_SN);
            this.tabIndexAddress.Name = "tabIndexAddress";
            this.tabIndexAddress.Text = "Index && Address Functions";
            // 
            // lblLB_DriverVersion
            // 
            this.lblLB_DriverVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_DriverVersion.Location = new System.Drawing.Point(153, 336);
            this.lblLB_DriverVersion.Name = "lblLB_DriverVersion";
            this.lblLB_DriverVersion.Size = new System.Drawing.Size(92, 20);
            // 
            // btnLB_DriverVersion
            // 
            this.btnLB_DriverVersion.Location = new System.Drawing.Point(6, 335);
            this.btnLB_DriverVersion.Name = "btnLB_DriverVersion";
            this.btnLB_DriverVersion.Size = new System.Drawing.Size(141, 23);
            this.btnLB_DriverVersion.Text = "LB_DriverVersion";
            this.btnLB_DriverVersion.Click += new System.EventHandler(this.btnLB_DriverVersion_Click);
            // 
            // lblLB_GetSerNo_Addr
            // 
            this.lblLB_GetSerNo_Addr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetSerNo_Addr.Location = new System.Drawing.Point(153, 307);
            this.lblLB_GetSerNo_Addr.Name = "lblLB_GetSerNo_Addr";
            this.lblLB_GetSerNo_Addr.Size = new System.Drawing.Size(188, 20);
            // 
            // btnLB_GetSerNo_Addr
            // 
            this.btnLB_GetSerNo_Addr.Location = new System.Drawing.Point(6, 306);
            this.btnLB_GetSerNo_Addr.Name = "btnLB_GetSerNo_Addr";
            this.btnLB_GetSerNo_Addr.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetSerNo_Addr.Text = "LB_GetSerNo_Addr( )";
            this.btnLB_GetSerNo_Addr.Click += new System.EventHandler(this.btnLB_GetSerNo_Addr_Click);
            // 
            // lblLB_GetSerNo_Idx
            // 
            this.lblLB_GetSerNo_Idx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetSerNo_Idx.Location = new System.Drawing.Point(153, 278);
            this.lblLB_GetSerNo_Idx.Name = "lblLB_GetSerNo_Idx";
            this.lblLB_GetSerNo_Idx.Size = new System.Drawing.Size(188, 20);
            // 
            // btnLB_GetSerNo_Idx
            // 
            this.btnLB_GetSerNo_Idx.Location = new System.Drawing.Point(6, 277);
            this.btnLB_GetSerNo_Idx.Name = "btnLB_GetSerNo_Idx";
            this.btnLB_GetSerNo_Idx.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetSerNo_Idx.Text = "LB_GetSerNo_Idx( )";
            this.btnLB_GetSerNo_Idx.Click += new System.EventHandler(this.btnLB_GetSerNo_Idx_Click);
            // 
            // lblLB_IsSensorConnected_Addr
            // 
            this.lblLB_IsSensorConnected_Addr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_IsSensorConnected_Addr.Location = new System.Drawing.Point(603, 334);
            this.lblLB_IsSensorConnected_Addr.Name = "lblLB_IsSensorConnected_Addr";
            this.lblLB_IsSensorConnected_Addr.Size = new System.Drawing.Size(92, 20);
            // 
            // label14
            // 
            this.label14.AutoSize = true;
            this.label14.Location = new System.Drawing.Point(626, 320);
            this.label14.Name = "label14";
            this.label14.Size = new System.Drawing.Size(44, 13);
            this.label14.Text = "Yes/No";
            // 
            // udLB_IsSensorConnected_Addr
            // 
            this.udLB_IsSensorConnected_Addr.Location = new System.Drawing.Point(505, 334);
            this.udLB_IsSensorConnected_Addr.Maximum = new decimal(new int[] { 256, 0, 0, 0 });
            this.udLB_IsSensorConnected_Addr.Minimum = new decimal(new int[] { 1, 0, 0, -2147483648 });
            this.udLB_IsSensorConnected_Addr.Name = "udLB_IsSensorConnected_Addr";
            this.udLB_IsSensorConnected_Addr.Size = new System.Drawing.Size(92, 20);
            this.udLB_IsSensorConnected_Addr.Value = new decimal(new int[] { 1, 0, 0, 0 });
            // 
            // label10
            // 
            this.label10.AutoSize = true;
            this.label10.Location = new System.Drawing.Point(531, 320);
            this.label10.Name = "label10";
            this.label10.Size = new System.Drawing.Size(45, 13);
            this.label10.Text = "Address";
            // 
            // btnLB_IsSensorConnected_Addr
            // 
            this.btnLB_IsSensorConnected_Addr.Location = new System.Drawing.Point(358, 333);
            this.btnLB_IsSensorConnected_Addr.Name = "btnLB_IsSensorConnected_Addr";
            this.btnLB_IsSensorConnected_Addr.Size = new System.Drawing.Size(141, 23);
            this.btnLB_IsSensorConnected_Addr.Text = "IsSensorConnected_Addr( )";
            this.btnLB_IsSensorConnected_Addr.Click += new System.EventHandler(this.btnLB_IsSensorConnected_Addr_Click);
            // 
            // txtLB_IsSensorConnected_SN
            // 
            this.txtLB_IsSensorConnected_SN.Location = new System.Drawing.Point(505, 292);
            this.txtLB_IsSensorConnected_SN.Name = "txtLB_IsSensorConnected_SN";
            this.txtLB_IsSensorConnected_SN.Size = new System.Drawing.Size(92, 20);
            // 
            // label12
            // 
            this.label12.AutoSize = true;
            this.label12.Location = new System.Drawing.Point(531, 276);
            this.label12.Name = "label12";
            this.label12.Size = new System.Drawing.Size(43, 13);
            this.label12.Text = "Ser No.";
            // 
            // lblLB_IsSensorConnected_SN
            // 
            this.lblLB_IsSensorConnected_SN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_IsSensorConnected_SN.Location = new System.Drawing.Point(603, 292);
            this.lblLB_IsSensorConnected_SN.Name = "lblLB_IsSensorConnected_SN";
            this.lblLB_IsSensorConnected_SN.Size = new System.Drawing.Size(92, 20);
            // 
            // label11
            // 
            this.label11.AutoSize = true;
            this.label11.Location = new System.Drawing.Point(626, 276);
            this.label11.Name = "label11";
            this.label11.Size = new System.Drawing.Size(44, 13);
            this.label11.Text = "Yes/No";
            // 
            // btnLB_IsSensorConnected_SN
            // 
            this.btnLB_IsSensorConnected_SN.AutoSize = true;
            this.btnLB_IsSensorConnected_SN.Location = new System.Drawing.Point(358, 291);
            this.btnLB_IsSensorConnected_SN.Name = "btnLB_IsSensorConnected_SN";
            this.btnLB_IsSensorConnected_SN.Size = new System.Drawing.Size(141, 23);
            this.btnLB_IsSensorConnected_SN.Text = "IsSensorConnected_SN( )";
            this.btnLB_IsSensorConnected_SN.Click += new System.EventHandler(this.btnLB_IsSensorConnected_SN_Click);
            // 
            // lblLB_GetModelNumber_Addr
            // 
            this.lblLB_GetModelNumber_Addr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetModelNumber_Addr.Location = new System.Drawing.Point(505, 250);
            this.lblLB_GetModelNumber_Addr.Name = "lblLB_GetModelNumber_Addr";
            this.lblLB_GetModelNumber_Addr.Size = new System.Drawing.Size(190, 20);
            // 
            // btnLB_GetModelNumber_Addr
            // 
            this.btnLB_GetModelNumber_Addr.Location = new System.Drawing.Point(358, 249);
            this.btnLB_GetModelNumber_Addr.Name = "btnLB_GetModelNumber_Addr";
            this.btnLB_GetModelNumber_Addr.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetModelNumber_Addr.Text = "GetModelNumber_Addr( )";
            this.btnLB_GetModelNumber_Addr.Click += new System.EventHandler(this.btnLB_GetModelNumber_Addr_Click);
            // 
            // lblLB_GetModelNumber_Idx
            // 
            this.lblLB_GetModelNumber_Idx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetModelNumber_Idx.Location = new System.Drawing.Point(505, 220);
            this.lblLB_GetModelNumber_Idx.Name = "lblLB_GetModelNumber_Idx";
            this.lblLB_GetModelNumber_Idx.Size = new System.Drawing.Size(190, 20);
            // 
            // btnLB_GetModelNumber_Idx
            // 
            this.btnLB_GetModelNumber_Idx.Location = new System.Drawing.Point(358, 219);
            this.btnLB_GetModelNumber_Idx.Name = "btnLB_GetModelNumber_Idx";
            this.btnLB_GetModelNumber_Idx.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetModelNumber_Idx.Text = "GetModelNumber_Idx( )";
            this.btnLB_GetModelNumber_Idx.Click += new System.EventHandler(this.btnLB_GetModelNumber_Idx_Click);
            // 
            // lblLB_GetModelNumber_SN
            // 
            this.lblLB_GetModelNumber_SN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetModelNumber_SN.Location = new System.Drawing.Point(505, 189);
            this.lblLB_GetModelNumber_SN.Name = "lblLB_GetModelNumber_SN";
            this.lblLB_GetModelNumber_SN.Size = new System.Drawing.Size(190, 20);
            // 
            // btnLB_GetModelNumber_SN
            // 
            this.btnLB_GetModelNumber_SN.AutoSize = true;
            this.btnLB_GetModelNumber_SN.Location = new System.Drawing.Point(358, 188);
            this.btnLB_GetModelNumber_SN.Name = "btnLB_GetModelNumber_SN";
            this.btnLB_GetModelNumber_SN.Size = new System.Drawing.Size(141, 27);
            this.btnLB_GetModelNumber_SN.Text = "GetModelNumber_SN( )";
            this.btnLB_GetModelNumber_SN.Click += new System.EventHandler(this.btnLB_GetModelNumber_SN_Click);
            // 
            // lblLB_SetCalDueDate
            // 
            this.lblLB_SetCalDueDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetCalDueDate.Location = new System.Drawing.Point(603, 159);
            this.lblLB_SetCalDueDate.Name = "lblLB_SetCalDueDate";
            this.lblLB_SetCalDueDate.Size = new System.Drawing.Size(92, 23);
            this.lblLB_SetCalDueDate.Text = "-";
            // 
            // lblLB_GetCalDueDate
            // 
            this.lblLB_GetCalDueDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetCalDueDate.Location = new System.Drawing.Point(505, 130);
            this.lblLB_GetCalDueDate.Name = "lblLB_GetCalDueDate";
            this.lblLB_GetCalDueDate.Size = new System.Drawing.Size(92, 23);
            this.lblLB_GetCalDueDate.Text = "-";
            // 
            // btnLB_GetCalDueDate
            // 
            this.btnLB_GetCalDueDate.Location = new System.Drawing.Point(358, 130);
            this.btnLB_GetCalDueDate.Name = "btnLB_GetCalDueDate";
            this.btnLB_GetCalDueDate.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetCalDueDate.Text = "LB_GetCalDueDate()";
            this.btnLB_GetCalDueDate.Click += new System.EventHandler(this.btnLB_GetCalDueDate_Click);
            // 
            // dtLB_SetCalDueDate
            // 
            this.dtLB_SetCalDueDate.CustomFormat = "MM/dd/yy";
            this.dtLB_SetCalDueDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom;
            this.dtLB_SetCalDueDate.Location = new System.Drawing.Point(505, 160);
            this.dtLB_SetCalDueDate.Name = "dtLB_SetCalDueDate";
            this.dtLB_SetCalDueDate.Size = new System.Drawing.Size(92, 20);
            // 
            // btnLB_SetCalDueDate
            // 
            this.btnLB_SetCalDueDate.Location = new System.Drawing.Point(358, 159);
            this.btnLB_SetCalDueDate.Name = "btnLB_SetCalDueDate";
            this.btnLB_SetCalDueDate.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SetCalDueDate.Text = "LB_SetCalDueDate()";
            this.btnLB_SetCalDueDate.Click += new System.EventHandler(this.btnLB_SetCalDueDate_Click);
            // 
            // lblLB_BlinkLED_SN
            // 
            this.lblLB_BlinkLED_SN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_BlinkLED_SN.Location = new System.Drawing.Point(505, 72);
            this.lblLB_BlinkLED_SN.Name = "lblLB_BlinkLED_SN";
            this.lblLB_BlinkLED_SN.Size = new System.Drawing.Size(92, 23);
            this.lblLB_BlinkLED_SN.Text = "-";
            // 
            // lblLB_BlinkLED_Addr
            // 
            this.lblLB_BlinkLED_Addr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_BlinkLED_Addr.Location = new System.Drawing.Point(505, 42);
            this.lblLB_BlinkLED_Addr.Name = "lblLB_BlinkLED_Addr";
            this.lblLB_BlinkLED_Addr.Size = new System.Drawing.Size(92, 23);
            this.lblLB_BlinkLED_Addr.Text = "-";
            // 
            // lblLB_BlinkLED_Idx
            // 
            this.lblLB_BlinkLED_Idx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_BlinkLED_Idx.Location = new System.Drawing.Point(505, 13);
            this.lblLB_BlinkLED_Idx.Name = "lblLB_BlinkLED_Idx";
            this.lblLB_BlinkLED_Idx.Size = new System.Drawing.Size(92, 23);
            this.lblLB_BlinkLED_Idx.Text = "-";
            // 
            // lblLB_ChangeAddress
            // 
            this.lblLB_ChangeAddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_ChangeAddress.Location = new System.Drawing.Point(249, 129);
            this.lblLB_ChangeAddress.Name = "lblLB_ChangeAddress";
            this.lblLB_ChangeAddress.Size = new System.Drawing.Size(92, 23);
            this.lblLB_ChangeAddress.Text = "-";
            this.lblLB_ChangeAddress.Click += new System.EventHandler(this.lblLB_ChangeAddress_Click);
            // 
            // lblLB_SetAddress_SN
            // 
            this.lblLB_SetAddress_SN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetAddress_SN.Location = new System.Drawing.Point(249, 100);
            this.lblLB_SetAddress_SN.Name = "lblLB_SetAddress_SN";
            this.lblLB_SetAddress_SN.Size = new System.Drawing.Size(92, 23);
            this.lblLB_SetAddress_SN.Text = "-";
            // 
            // udLB_SetAddress_SN_Addr
            // 
            this.udLB_SetAddress_SN_Addr.Location = new System.Drawing.Point(153, 101);
            this.udLB_SetAddress_SN_Addr.Maximum = new decimal(new int[] { 256, 0, 0, 0 });
            this.udLB_SetAddress_SN_Addr.Minimum = new decimal(new int[] { 1, 0, 0, -2147483648 });
            this.udLB_SetAddress_SN_Addr.Name = "udLB_SetAddress_SN_Addr";
            this.udLB_SetAddress_SN_Addr.Size = new System.Drawing.Size(92, 20);
            this.udLB_SetAddress_SN_Addr.Value = new decimal(new int[] { 1, 0, 0, 0 });
            // 
            // btnLB_SetAddress_SN
            // 
            this.btnLB_SetAddress_SN.Location = new System.Drawing.Point(6, 100);
            this.btnLB_SetAddress_SN.Name = "btnLB_SetAddress_SN";
            this.btnLB_SetAddress_SN.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SetAddress_SN.Text = "LB_SetAddress_SN( )";
            this.btnLB_SetAddress_SN.Click += new System.EventHandler(this.btnLB_SetAddress_SN_Click);
            // 
            // lblLB_SetAddress_Idx
            // 
            this.lblLB_SetAddress_Idx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetAddress_Idx.Location = new System.Drawing.Point(249, 71);
            this.lblLB_SetAddress_Idx.Name = "lblLB_SetAddress_Idx";
            this.lblLB_SetAddress_Idx.Size = new System.Drawing.Size(92, 23);
            this.lblLB_SetAddress_Idx.Text = "-";
            // 
            // lblVersion
            // 
            this.lblVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblVersion.Location = new System.Drawing.Point(505, 101);
            this.lblVersion.Name = "lblVersion";
            this.lblVersion.Size = new System.Drawing.Size(92, 23);
            this.lblVersion.Text = "-";
            // 
            // btnLB_GetFirmwareVersion
            // 
            this.btnLB_GetFirmwareVersion.Location = new System.Drawing.Point(358, 101);
            this.btnLB_GetFirmwareVersion.Name = "btnLB_GetFirmwareVersion";
            this.btnLB_GetFirmwareVersion.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetFirmwareVersion.Text = "LB_GetFirmwareVersion()";
            this.btnLB_GetFirmwareVersion.Click += new System.EventHandler(this.btnLB_GetFirmwareVersion_Click);
            // 
            // lblLB_GetIndex_SN
            // 
            this.lblLB_GetIndex_SN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetIndex_SN.Location = new System.Drawing.Point(153, 187);
            this.lblLB_GetIndex_SN.Name = "lblLB_GetIndex_SN";
            this.lblLB_GetIndex_SN.Size = new System.Drawing.Size(92, 23);
            this.lblLB_GetIndex_SN.Text = "-";
            // 
            // btnLB_GetIndex_SN
            // 
            this.btnLB_GetIndex_SN.Location = new System.Drawing.Point(6, 187);
            this.btnLB_GetIndex_SN.Name = "btnLB_GetIndex_SN";
            this.btnLB_GetIndex_SN.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetIndex_SN.Text = "LB_GetIndex_SN( )";
            this.btnLB_GetIndex_SN.Click += new System.EventHandler(this.btnLB_GetIndex_SN_Click);
            // 
            // lblLB_GetIndex_Addr
            // 
            this.lblLB_GetIndex_Addr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetIndex_Addr.Location = new System.Drawing.Point(153, 158);
            this.lblLB_GetIndex_Addr.Name = "lblLB_GetIndex_Addr";
            this.lblLB_GetIndex_Addr.Size = new System.Drawing.Size(92, 23);
            this.lblLB_GetIndex_Addr.Text = "-";
            // 
            // btnLB_GetIndex_Addr
            // 
            this.btnLB_GetIndex_Addr.Location = new System.Drawing.Point(6, 158);
            this.btnLB_GetIndex_Addr.Name = "btnLB_GetIndex_Addr";
            this.btnLB_GetIndex_Addr.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetIndex_Addr.Text = "LB_GetIndex_Addr( )";
            this.btnLB_GetIndex_Addr.Click += new System.EventHandler(this.btnLB_GetIndex_Addr_Click);
            // 
            // btnLB_BlinkLED_SN
            // 
            this.btnLB_BlinkLED_SN.Location = new System.Drawing.Point(358, 72);
            this.btnLB_BlinkLED_SN.Name = "btnLB_BlinkLED_SN";
            this.btnLB_BlinkLED_SN.Size = new System.Drawing.Size(141, 23);
            this.btnLB_BlinkLED_SN.Text = "LB_BlinkLED_SN( )";
            this.btnLB_BlinkLED_SN.Click += new System.EventHandler(this.btnLB_BlinkLED_SN_Click);
            // 
            // btnLB_BlinkLED_Addr
            // 
            this.btnLB_BlinkLED_Addr.Location = new System.Drawing.Point(358, 42);
            this.btnLB_BlinkLED_Addr.Name = "btnLB_BlinkLED_Addr";
            this.btnLB_BlinkLED_Addr.Size = new System.Drawing.Size(141, 23);
            this.btnLB_BlinkLED_Addr.Text = "LB_BlinkLED_Addr( )";
            this.btnLB_BlinkLED_Addr.Click += new System.EventHandler(this.btnLB_BlinkLED_Addr_Click);
            // 
            // btnLB_BlinkLED_Idx
            // 
            this.btnLB_BlinkLED_Idx.Location = new System.Drawing.Point(358, 13);
            this.btnLB_BlinkLED_Idx.Name = "btnLB_BlinkLED_Idx";
            this.btnLB_BlinkLED_Idx.Size = new System.Drawing.Size(141, 23);
            this.btnLB_BlinkLED_Idx.Text = "LB_BlinkLED_Idx( )";
            this.btnLB_BlinkLED_Idx.Click += new System.EventHandler(this.btnLB_BlinkLED_Idx_Click);
            // 
            // lblLB_WillAddressConflict
            // 
            this.lblLB_WillAddressConflict.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_WillAddressConflict.Location = new System.Drawing.Point(249, 248);
            this.lblLB_WillAddressConflict.Name = "lblLB_WillAddressConflict";
            this.lblLB_WillAddressConflict.Size = new System.Drawing.Size(94, 23);
            this.lblLB_WillAddressConflict.Text = "not tested";
            // 
            // udLB_WillAddressConflict
            // 
            this.udLB_WillAddressConflict.Location = new System.Drawing.Point(153, 249);
            this.udLB_WillAddressConflict.Maximum = new decimal(new int[] { 256, 0, 0, 0 });
            this.udLB_WillAddressConflict.Minimum = new decimal(new int[] { 1, 0, 0, -2147483648 });
            this.udLB_WillAddressConflict.Name = "udLB_WillAddressConflict";
            this.udLB_WillAddressConflict.Size = new System.Drawing.Size(92, 20);
            this.udLB_WillAddressConflict.Value = new decimal(new int[] { 1, 0, 0, 0 });
            // 
            // btnLB_WillAddressConflict
            // 
            this.btnLB_WillAddressConflict.Location = new System.Drawing.Point(6, 248);
            this.btnLB_WillAddressConflict.Name = "btnLB_WillAddressConflict";
            this.btnLB_WillAddressConflict.Size = new System.Drawing.Size(141, 23);
            this.btnLB_WillAddressConflict.Text = "LB_WillAddressConflict( )";
            this.btnLB_WillAddressConflict.Click += new System.EventHandler(this.btnLB_WillAddressConflict_Click);
            // 
            // lblLB_AddressConflictExists
            // 
            this.lblLB_AddressConflictExists.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_AddressConflictExists.Location = new System.Drawing.Point(153, 219);
            this.lblLB_AddressConflictExists.Name = "lblLB_AddressConflictExists";
            this.lblLB_AddressConflictExists.Size = new System.Drawing.Size(92, 23);
            this.lblLB_AddressConflictExists.Text = "not tested";
            // 
            // btnLB_AddressConflictExists
            // 
            this.btnLB_AddressConflictExists.Location = new System.Drawing.Point(6, 219);
            this.btnLB_AddressConflictExists.Name = "btnLB_AddressConflictExists";
            this.btnLB_AddressConflictExists.Size = new System.Drawing.Size(141, 23);
            this.btnLB_AddressConflictExists.Text = "LB_AddressConflictExists( )";
            this.btnLB_AddressConflictExists.Click += new System.EventHandler(this.btnLB_AddressConflictExists_Click);
            // 
            // udLB_ChangeAddress_NewAddress
            // 
            this.udLB_ChangeAddress_NewAddress.Location = new System.Drawing.Point(153, 130);
            this.udLB_ChangeAddress_NewAddress.Maximum = new decimal(new int[] { 256, 0, 0, 0 });
            this.udLB_ChangeAddress_NewAddress.Minimum = new decimal(new int[] { 1, 0, 0, -2147483648 });
            this.udLB_ChangeAddress_NewAddress.Name = "udLB_ChangeAddress_NewAddress";
            this.udLB_ChangeAddress_NewAddress.Size = new System.Drawing.Size(92, 20);
            this.udLB_ChangeAddress_NewAddress.Value = new decimal(new int[] { 1, 0, 0, 0 });
            // 
            // btnLB_ChangeAddress
            // 
            this.btnLB_ChangeAddress.Location = new System.Drawing.Point(6, 129);
            this.btnLB_ChangeAddress.Name = "btnLB_ChangeAddress";
            this.btnLB_ChangeAddress.Size = new System.Drawing.Size(141, 23);
            this.btnLB_ChangeAddress.Text = "LB_ChangeAddress";
            this.btnLB_ChangeAddress.Click += new System.EventHandler(this.btnLB_ChangeAddress_Click);
            // 
            // udLB_SetAddress_Idx_Address
            // 
            this.udLB_SetAddress_Idx_Address.Location = new System.Drawing.Point(153, 72);
            this.udLB_SetAddress_Idx_Address.Maximum = new decimal(new int[] { 256, 0, 0, 0 });
            this.udLB_SetAddress_Idx_Address.Minimum = new decimal(new int[] { 1, 0, 0, -2147483648 });
            this.udLB_SetAddress_Idx_Address.Name = "udLB_SetAddress_Idx_Address";
            this.udLB_SetAddress_Idx_Address.Size = new System.Drawing.Size(92, 20);
            this.udLB_SetAddress_Idx_Address.Value = new decimal(new int[] { 1, 0, 0, 0 });
            // 
            // btnLB_SetAddress_Idx
            // 
            this.btnLB_SetAddress_Idx.Location = new System.Drawing.Point(6, 71);
            this.btnLB_SetAddress_Idx.Name = "btnLB_SetAddress_Idx";
            this.btnLB_SetAddress_Idx.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SetAddress_Idx.Text = "LB_SetAddress_Idx( )";
            this.btnLB_SetAddress_Idx.Click += new System.EventHandler(this.btnLB_SetAddress_Idx_Click);
            // 
            // lblLB_GetAddress_Idx
            // 
            this.lblLB_GetAddress_Idx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetAddress_Idx.Location = new System.Drawing.Point(153, 13);
            this.lblLB_GetAddress_Idx.Name = "lblLB_GetAddress_Idx";
            this.lblLB_GetAddress_Idx.Size = new System.Drawing.Size(92, 23);
            this.lblLB_GetAddress_Idx.Text = "-";
            // 
            // btnLB_GetAddress_Idx
            // 
            this.btnLB_GetAddress_Idx.Location = new System.Drawing.Point(6, 13);
            this.btnLB_GetAddress_Idx.Name = "btnLB_GetAddress_Idx";
            this.btnLB_GetAddress_Idx.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetAddress_Idx.Text = "LB_GetAddress_Idx( )";
            this.btnLB_GetAddress_Idx.Click += new System.EventHandler(this.btnLB_GetAddress_Idx_Click);
            // 
            // lblLB_GetAddress_SN
            // 
            this.lblLB_GetAddress_SN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetAddress_SN.Location = new System.Drawing.Point(153, 42);
            this.lblLB_GetAddress_SN.Name = "lblLB_GetAddress_SN";
            this.lblLB_GetAddress_SN.Size = new System.Drawing.Size(92, 23);
            this.lblLB_GetAddress_SN.Text = "-";
            // 
            // btnLB_GetAddress_SN
            // 
            this.btnLB_GetAddress_SN.Location = new System.Drawing.Point(6, 42);
            this.btnLB_GetAddress_SN.Name = "btnLB_GetAddress_SN";
            this.btnLB_GetAddress_SN.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetAddress_SN.Text = "LB_GetAddress_SN( )";
            this.btnLB_GetAddress_SN.Click += new System.EventHandler(this.btnLB_GetAddress_SN_Click);
            // 
            // tabInitCW
            // 
            this.tabInitCW.Controls.Add(this.lblBurstMin);
            this.tabInitCW.Controls.Add(this.label81);
            this.tabInitCW.Controls.Add(this.chkBurstTrigExt);
            this.tabInitCW.Controls.Add(this.lblBurstAvg);
            this.tabInitCW.Controls.Add(this.label80);
            this.tabInitCW.Controls.Add(this.udBurstTime);
            this.tabInitCW.Controls.Add(this.label78);
            this.tabInitCW.Controls.Add(this.udBurstDelay);
            this.tabInitCW.Controls.Add(this.label77);
            this.tabInitCW.Controls.Add(this.lblBurstPeak);
            this.tabInitCW.Controls.Add(this.label79);
            this.tabInitCW.Controls.Add(this.btnLB_MeasureBurst_DBM);
            this.tabInitCW.Controls.Add(this.lblLB_GetAverages);
            this.tabInitCW.Controls.Add(this.lblLB_SetFrequency);
            this.tabInitCW.Controls.Add(this.ckPulsePF);
            this.tabInitCW.Controls.Add(this.ckCWPF);
            this.tabInitCW.Controls.Add(this.cboLB_SetMeasurementPowerUnits);
            this.tabInitCW.Controls.Add(this.label2);
            this.tabInitCW.Controls.Add(this.lblLB_GetMeasurementPowerUnits);
            this.tabInitCW.Controls.Add(this.btnLB_GetMeasurementPowerUnits);
            this.tabInitCW.Controls.Add(this.lblLB_SetMeasurementPowerUnits);
            this.tabInitCW.Controls.Add(this.btnLB_SetMeasurementPowerUnits);
            this.tabInitCW.Controls.Add(this.txtLB_GetAverages);
            this.tabInitCW.Controls.Add(this.label3);
            this.tabInitCW.Controls.Add(this.txtLB_SetAverages);
            this.tabInitCW.Controls.Add(this.label4);
            this.tabInitCW.Controls.Add(this.btnLB_GetAverages);
            this.tabInitCW.Controls.Add(this.lblLB_SetAverages);
            this.tabInitCW.Controls.Add(this.btnLB_SetAverages);
            this.tabInitCW.Controls.Add(this.txtLB_GetFrequency);
            this.tabInitCW.Controls.Add(this.label6);
            this.tabInitCW.Controls.Add(this.txtLB_SetFrequency);
            this.tabInitCW.Controls.Add(this.label5);
            this.tabInitCW.Controls.Add(this.lblLB_GetFrequency);
            this.tabInitCW.Controls.Add(this.btnLB_GetFrequency);
            this.tabInitCW.Controls.Add(this.btnLB_SetFrequency);
            this.tabInitCW.Controls.Add(this.cbLB_MeasurePulse);
            this.tabInitCW.Controls.Add(this.lblLB_MeasurePulse);
            this.tabInitCW.Controls.Add(this.btnLB_MeasurePulse);
            this.tabInitCW.Controls.Add(this.cbLB_MeasureCW);
            this.tabInitCW.Controls.Add(this.lblLB_MeasureCW);
            this.tabInitCW.Controls.Add(this.btnLB_MeasureCW);
            this.tabInitCW.Controls.Add(this.lblLB_InitializeSensor_SN);
            this.tabInitCW.Controls.Add(this.lblLB_InitializeSensor_Addr);
            this.tabInitCW.Controls.Add(this.lblLB_InitializeSensor_Idx);
            this.tabInitCW.Controls.Add(this.btnLB_InitializeSensor_SN);
            this.tabInitCW.Controls.Add(this.btnLB_InitializeSensor_Addr);
            this.tabInitCW.Controls.Add(this.btnLB_InitializeSensor_Idx);
            this.tabInitCW.Name = "tabInitCW";
            this.tabInitCW.Text = "Init, CW && Pulse Mod";
            // 
            // lblBurstMin
            // 
            this.lblBurstMin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblBurstMin.Location = new System.Drawing.Point(737, 251);
            this.lblBurstMin.Name = "lblBurstMin";
            this.lblBurstMin.Size = new System.Drawing.Size(83, 23);
            this.lblBurstMin.Text = "-";
            // 
            // label81
            // 
            this.label81.AutoSize = true;
            this.label81.Location = new System.Drawing.Point(751, 235);
            this.label81.Name = "label81";
            this.label81.Size = new System.Drawing.Size(54, 13);
            this.label81.Text = "Min (dBm)";
            // 
            // chkBurstTrigExt
            // 
            this.chkBurstTrigExt.AutoSize = true;
            this.chkBurstTrigExt.Location = new System.Drawing.Point(720, 209);
            this.chkBurstTrigExt.Name = "chkBurstTrigExt";
            this.chkBurstTrigExt.Size = new System.Drawing.Size(100, 17);
            this.chkBurstTrigExt.Text = "External Trigger";
            // 
            // lblBurstAvg
            // 
            this.lblBurstAvg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblBurstAvg.Location = new System.Drawing.Point(648, 251);
            this.lblBurstAvg.Name = "lblBurstAvg";
            this.lblBurstAvg.Size = new System.Drawing.Size(83, 23);
            this.lblBurstAvg.Text = "-";
            // 
            // label80
            // 
            this.label80.AutoSize = true;
            this.label80.Location = new System.Drawing.Point(661, 235);
            this.label80.Name = "label80";
            this.label80.Size = new System.Drawing.Size(56, 13);
            this.label80.Text = "Avg (dBm)";
            // 
            // udBurstTime
            // 
            this.udBurstTime.Increment = new decimal(new int[] { 2, 0, 0, 0 });
            this.udBurstTime.Location = new System.Drawing.Point(633, 207);
            this.udBurstTime.Maximum = new decimal(new int[] { 1000000, 0, 0, 0 });
            this.udBurstTime.Name = "udBurstTime";
            this.udBurstTime.Size = new System.Drawing.Size(68, 20);
            this.udBurstTime.Value = new decimal(new int[] { 500, 0, 0, 0 });
            // 
            // label78
            // 
            this.label78.AutoSize = true;
            this.label78.Location = new System.Drawing.Point(635, 189);
            this.label78.Name = "label78";
            this.label78.Size = new System.Drawing.Size(62, 13);
            this.label78.Text = "Time (usec)";
            // 
            // udBurstDelay
            // 
            this.udBurstDelay.Increment = new decimal(new int[] { 2, 0, 0, 0 });
            this.udBurstDelay.Location = new System.Drawing.Point(559, 207);
            this.udBurstDelay.Maximum = new decimal(new int[] { 1000000, 0, 0, 0 });
            this.udBurstDelay.Name = "udBurstDelay";
            this.udBurstDelay.Size = new System.Drawing.Size(68, 20);
            this.udBurstDelay.Value = new decimal(new int[] { 500, 0, 0, 0 });
            // 
            // label77
            // 
            this.label77.AutoSize = true;
            this.label77.Location = new System.Drawing.Point(556, 189);
            this.label77.Name = "label77";
            this.label77.Size = new System.Drawing.Size(66, 13);
            this.label77.Text = "Delay (usec)";
            // 
            // lblBurstPeak
            // 
            this.lblBurstPeak.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblBurstPeak.Location = new System.Drawing.Point(559, 251);
            this.lblBurstPeak.Name = "lblBurstPeak";
            this.lblBurstPeak.Size = new System.Drawing.Size(83, 23);
            this.lblBurstPeak.Text = "-";
            // 
            // label79
            // 
            this.label79.AutoSize = true;
            this.label79.Location = new System.Drawing.Point(569, 235);
            this.label79.Name = "label79";
            this.label79.Size = new System.Drawing.Size(62, 13);
            this.label79.Text = "Peak (dBm)";
            // 
            // btnLB_MeasureBurst_DBM
            // 
            this.btnLB_MeasureBurst_DBM.Location = new System.Drawing.Point(410, 206);
            this.btnLB_MeasureBurst_DBM.Name = "btnLB_MeasureBurst_DBM";
            this.btnLB_MeasureBurst_DBM.Size = new System.Drawing.Size(141, 23);
            this.btnLB_MeasureBurst_DBM.Text = "LB_MeasureBurst_DBM( )";
            this.btnLB_MeasureBurst_DBM.Click += new System.EventHandler(this.btnLB_MeasureBurst_DBM_Click);
            // 
            // lblLB_GetAverages
            // 
            this.lblLB_GetAverages.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetAverages.Location = new System.Drawing.Point(310, 304);
            this.lblLB_GetAverages.Name = "lblLB_GetAverages";
            this.lblLB_GetAverages.Size = new System.Drawing.Size(92, 23);
            this.lblLB_GetAverages.Text = "-";
            // 
            // lblLB_SetFrequency
            // 
            this.lblLB_SetFrequency.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetFrequency.Location = new System.Drawing.Point(310, 111);
            this.lblLB_SetFrequency.Name = "lblLB_SetFrequency";
            this.lblLB_SetFrequency.Size = new System.Drawing.Size(92, 23);
            this.lblLB_SetFrequency.Text = "-";
            // 
            // ckPulsePF
            // 
            this.ckPulsePF.AutoSize = true;
            this.ckPulsePF.Location = new System.Drawing.Point(557, 75);
            this.ckPulsePF.Name = "ckPulsePF";
            this.ckPulsePF.Size = new System.Drawing.Size(68, 17);
            this.ckPulsePF.Text = "Pass Fail";
            // 
            // ckCWPF
            // 
            this.ckCWPF.AutoSize = true;
            this.ckCWPF.Location = new System.Drawing.Point(557, 19);
            this.ckCWPF.Name = "ckCWPF";
            this.ckCWPF.Size = new System.Drawing.Size(68, 17);
            this.ckCWPF.Text = "Pass Fail";
            // 
            // cboLB_SetMeasurementPowerUnits
            // 
            this.cboLB_SetMeasurementPowerUnits.Items.AddRange(new object[] { "DBM = 0", "DBW = 1", "DBKW = 2", "DBUV = 3", "DBmV =4", "DBV = 5", "W = 6", "V = 7", "DBREL = 8" });
            this.cboLB_SetMeasurementPowerUnits.Location = new System.Drawing.Point(153, 190);
            this.cboLB_SetMeasurementPowerUnits.Name = "cboLB_SetMeasurementPowerUnits";
            this.cboLB_SetMeasurementPowerUnits.Size = new System.Drawing.Size(151, 21);
            // 
            // label2
            // 
            this.label2.AutoSize = true;
            this.label2.Location = new System.Drawing.Point(190, 174);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(64, 13);
            this.label2.Text = "Power Units";
            // 
            // lblLB_GetMeasurementPowerUnits
            // 
            this.lblLB_GetMeasurementPowerUnits.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetMeasurementPowerUnits.Location = new System.Drawing.Point(153, 228);
            this.lblLB_GetMeasurementPowerUnits.Name = "lblLB_GetMeasurementPowerUnits";
            this.lblLB_GetMeasurementPowerUnits.Size = new System.Drawing.Size(151, 23);
            this.lblLB_GetMeasurementPowerUnits.Text = "-";
            // 
            // btnLB_GetMeasurementPowerUnits
            // 
            this.btnLB_GetMeasurementPowerUnits.Location = new System.Drawing.Point(6, 228);
            this.btnLB_GetMeasurementPowerUnits.Name = "btnLB_GetMeasurementPowerUnits";
            this.btnLB_GetMeasurementPowerUnits.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetMeasurementPowerUnits.Text = "GetMeasPowerUnits";
            this.btnLB_GetMeasurementPowerUnits.Click += new System.EventHandler(this.btnLB_GetMeasurementPowerUnits_Click);
            // 
            // lblLB_SetMeasurementPowerUnits
            // 
            this.lblLB_SetMeasurementPowerUnits.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetMeasurementPowerUnits.Location = new System.Drawing.Point(310, 189);
            this.lblLB_SetMeasurementPowerUnits.Name = "lblLB_SetMeasurementPowerUnits";
            this.lblLB_SetMeasurementPowerUnits.Size = new System.Drawing.Size(92, 23);
            this.lblLB_SetMeasurementPowerUnits.Text = "-";
            // 
            // btnLB_SetMeasurementPowerUnits
            // 
            this.btnLB_SetMeasurementPowerUnits.Location = new System.Drawing.Point(6, 189);
            this.btnLB_SetMeasurementPowerUnits.Name = "btnLB_SetMeasurementPowerUnits";
            this.btnLB_SetMeasurementPowerUnits.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SetMeasurementPowerUnits.Text = "SetMeasPowerUnits";
            this.btnLB_SetMeasurementPowerUnits.Click += new System.EventHandler(this.btnLB_SetMeasurementPowerUnits_Click);
            // 
            // txtLB_GetAverages
            // 
            this.txtLB_GetAverages.Location = new System.Drawing.Point(153, 306);
            this.txtLB_GetAverages.Name = "txtLB_GetAverages";
            this.txtLB_GetAverages.Size = new System.Drawing.Size(151, 20);
            // 
            // label3
            // 
            this.label3.AutoSize = true;
            this.label3.Location = new System.Drawing.Point(202, 290);
            this.label3.Name = "label3";
            this.label3.Size = new System.Drawing.Size(52, 13);
            this.label3.Text = "Averages";
            // 
            // txtLB_SetAverages
            // 
            this.txtLB_SetAverages.Location = new System.Drawing.Point(153, 267);
            this.txtLB_SetAverages.Name = "txtLB_SetAverages";
            this.txtLB_SetAverages.Size = new System.Drawing.Size(151, 20);
            // 
            // label4
            // 
            this.label4.AutoSize = true;
            this.label4.Location = new System.Drawing.Point(202, 251);
            this.label4.Name = "label4";
            this.label4.Size = new System.Drawing.Size(52, 13);
            this.label4.Text = "Averages";
            // 
            // btnLB_GetAverages
            // 
            this.btnLB_GetAverages.Location = new System.Drawing.Point(6, 304);
            this.btnLB_GetAverages.Name = "btnLB_GetAverages";
            this.btnLB_GetAverages.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetAverages.Text = "LB_GetAverages( )";
            this.btnLB_GetAverages.Click += new System.EventHandler(this.btnLB_GetAverages_Click);
            // 
            // lblLB_SetAverages
            // 
            this.lblLB_SetAverages.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetAverages.Location = new System.Drawing.Point(310, 265);
            this.lblLB_SetAverages.Name = "lblLB_SetAverages";
            this.lblLB_SetAverages.Size = new System.Drawing.Size(92, 23);
            this.lblLB_SetAverages.Text = "-";
            // 
            // btnLB_SetAverages
            // 
            this.btnLB_SetAverages.Location = new System.Drawing.Point(6, 267);
            this.btnLB_SetAverages.Name = "btnLB_SetAverages";
            this.btnLB_SetAverages.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SetAverages.Text = "LB_SetAverages( )";
            this.btnLB_SetAverages.Click += new System.EventHandler(this.btnLB_SetAverages_Click);
            // 
            // txtLB_GetFrequency
            // 
            this.txtLB_GetFrequency.Location = new System.Drawing.Point(153, 151);
            this.txtLB_GetFrequency.Name = "txtLB_GetFrequency";
            this.txtLB_GetFrequency.Size = new System.Drawing.Size(151, 20);
            // 
            // label6
            // 
            this.label6.AutoSize = true;
            this.label6.Location = new System.Drawing.Point(188, 137);
            this.label6.Name = "label6";
            this.label6.Size = new System.Drawing.Size(79, 13);
            this.label6.Text = "Frequency (Hz)";
            // 
            // txtLB_SetFrequency
            // 
            this.txtLB_SetFrequency.Location = new System.Drawing.Point(153, 113);
            this.txtLB_SetFrequency.Name = "txtLB_SetFrequency";
            this.txtLB_SetFrequency.Size = new System.Drawing.Size(151, 20);
            // 
            // label5
            // 
            this.label5.AutoSize = true;
            this.label5.Location = new System.Drawing.Point(188, 94);
            this.label5.Name = "label5";
            this.label5.Size = new System.Drawing.Size(79, 13);
            this.label5.Text = "Frequency (Hz)";
            // 
            // lblLB_GetFrequency
            // 
            this.lblLB_GetFrequency.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetFrequency.Location = new System.Drawing.Point(310, 150);
            this.lblLB_GetFrequency.Name = "lblLB_GetFrequency";
            this.lblLB_GetFrequency.Size = new System.Drawing.Size(92, 23);
            this.lblLB_GetFrequency.Text = "-";
            // 
            // btnLB_GetFrequency
            // 
            this.btnLB_GetFrequency.Location = new System.Drawing.Point(6, 150);
            this.btnLB_GetFrequency.Name = "btnLB_GetFrequency";
            this.btnLB_GetFrequency.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetFrequency.Text = "LB_GetFrequency( )";
            this.btnLB_GetFrequency.Click += new System.EventHandler(this.btnLB_GetFrequency_Click);
            // 
            // btnLB_SetFrequency
            // 
            this.btnLB_SetFrequency.Location = new System.Drawing.Point(6, 110);
            this.btnLB_SetFrequency.Name = "btnLB_SetFrequency";
            this.btnLB_SetFrequency.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SetFrequency.Text = "LB_SetFrequency( )";
            this.btnLB_SetFrequency.Click += new System.EventHandler(this.btnLB_SetFrequency_Click);
            // 
            // cbLB_MeasurePulse
            // 
            this.cbLB_MeasurePulse.AutoSize = true;
            this.cbLB_MeasurePulse.Location = new System.Drawing.Point(631, 77);
            this.cbLB_MeasurePulse.Name = "cbLB_MeasurePulse";
            this.cbLB_MeasurePulse.Size = new System.Drawing.Size(48, 17);
            this.cbLB_MeasurePulse.Text = "Cont";
            this.cbLB_MeasurePulse.CheckedChanged += new System.EventHandler(this.cbLB_MeasurePulse_CheckedChanged);
            // 
            // lblLB_MeasurePulse
            // 
            this.lblLB_MeasurePulse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_MeasurePulse.Location = new System.Drawing.Point(410, 102);
            this.lblLB_MeasurePulse.Name = "lblLB_MeasurePulse";
            this.lblLB_MeasurePulse.Size = new System.Drawing.Size(468, 58);
            this.lblLB_MeasurePulse.Text = "-";
            // 
            // btnLB_MeasurePulse
            // 
            this.btnLB_MeasurePulse.Location = new System.Drawing.Point(410, 71);
            this.btnLB_MeasurePulse.Name = "btnLB_MeasurePulse";
            this.btnLB_MeasurePulse.Size = new System.Drawing.Size(141, 23);
            this.btnLB_MeasurePulse.Text = "LB_MeasurePulse( )";
            this.btnLB_MeasurePulse.Click += new System.EventHandler(this.btnLB_MeasurePulse_Click);
            // 
            // cbLB_MeasureCW
            // 
            this.cbLB_MeasureCW.AutoSize = true;
            this.cbLB_MeasureCW.Location = new System.Drawing.Point(631, 19);
            this.cbLB_MeasureCW.Name = "cbLB_MeasureCW";
            this.cbLB_MeasureCW.Size = new System.Drawing.Size(48, 17);
            this.cbLB_MeasureCW.Text = "Cont";
            this.cbLB_MeasureCW.CheckedChanged += new System.EventHandler(this.cbLB_MeasureCW_CheckedChanged);
            // 
            // lblLB_MeasureCW
            // 
            this.lblLB_MeasureCW.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_MeasureCW.Location = new System.Drawing.Point(410, 42);
            this.lblLB_MeasureCW.Name = "lblLB_MeasureCW";
            this.lblLB_MeasureCW.Size = new System.Drawing.Size(468, 23);
            this.lblLB_MeasureCW.Text = "-";
            // 
            // btnLB_MeasureCW
            // 
            this.btnLB_MeasureCW.Location = new System.Drawing.Point(410, 13);
            this.btnLB_MeasureCW.Name = "btnLB_MeasureCW";
            this.btnLB_MeasureCW.Size = new System.Drawing.Size(141, 23);
            this.btnLB_MeasureCW.Text = "LB_MeasureCW( )";
            this.btnLB_MeasureCW.Click += new System.EventHandler(this.btnLB_MeasureCW_Click);
            // 
            // lblLB_InitializeSensor_SN
            // 
            this.lblLB_InitializeSensor_SN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_InitializeSensor_SN.Location = new System.Drawing.Point(153, 71);
            this.lblLB_InitializeSensor_SN.Name = "lblLB_InitializeSensor_SN";
            this.lblLB_InitializeSensor_SN.Size = new System.Drawing.Size(92, 23);
            this.lblLB_InitializeSensor_SN.Text = "-";
            // 
            // lblLB_InitializeSensor_Addr
            // 
            this.lblLB_InitializeSensor_Addr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_InitializeSensor_Addr.Location = new System.Drawing.Point(153, 42);
            this.lblLB_InitializeSensor_Addr.Name = "lblLB_InitializeSensor_Addr";
            this.lblLB_InitializeSensor_Addr.Size = new System.Drawing.Size(92, 23);
            this.lblLB_InitializeSensor_Addr.Text = "-";
            // 
            // lblLB_InitializeSensor_Idx
            // 
            this.lblLB_InitializeSensor_Idx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_InitializeSensor_Idx.Location = new System.Drawing.Point(153, 13);
            this.lblLB_InitializeSensor_Idx.Name = "lblLB_InitializeSensor_Idx";
            this.lblLB_InitializeSensor_Idx.Size = new System.Drawing.Size(92, 23);
            this.lblLB_InitializeSensor_Idx.Text = "-";
            // 
            // btnLB_InitializeSensor_SN
            // 
            this.btnLB_InitializeSensor_SN.Location = new System.Drawing.Point(6, 71);
            this.btnLB_InitializeSensor_SN.Name = "btnLB_InitializeSensor_SN";
            this.btnLB_InitializeSensor_SN.Size = new System.Drawing.Size(141, 23);
            this.btnLB_InitializeSensor_SN.Text = "LB_InitializeSensor_SN( )";
            this.btnLB_InitializeSensor_SN.Click += new System.EventHandler(this.btnLB_InitializeSensor_SN_Click);
            // 
            // btnLB_InitializeSensor_Addr
            // 
            this.btnLB_InitializeSensor_Addr.Location = new System.Drawing.Point(6, 42);
            this.btnLB_InitializeSensor_Addr.Name = "btnLB_InitializeSensor_Addr";
            this.btnLB_InitializeSensor_Addr.Size = new System.Drawing.Size(141, 23);
            this.btnLB_InitializeSensor_Addr.Text = "LB_InitializeSensor_Addr( )";
            this.btnLB_InitializeSensor_Addr.Click += new System.EventHandler(this.btnLB_InitializeSensor_Addr_Click);
            // 
            // btnLB_InitializeSensor_Idx
            // 
            this.btnLB_InitializeSensor_Idx.Location = new System.Drawing.Point(6, 13);
            this.btnLB_InitializeSensor_Idx.Name = "btnLB_InitializeSensor_Idx";
            this.btnLB_InitializeSensor_Idx.Size = new System.Drawing.Size(141, 23);
            this.btnLB_InitializeSensor_Idx.Text = "LB_InitializeSensor_Idx( )";
            this.btnLB_InitializeSensor_Idx.Click += new System.EventHandler(this.btnLB_InitializeSensor_Idx_Click);
            // 
            // tabMeasSettings_1
            // 
            this.tabMeasSettings_1.Controls.Add(this.lblLB_SetResponse);
            this.tabMeasSettings_1.Controls.Add(this.lblLB_SetPulseReference);
            this.tabMeasSettings_1.Controls.Add(this.cboLB_SetResponseEnabled);
            this.tabMeasSettings_1.Controls.Add(this.lblLB_SetResponseEnabled);
            this.tabMeasSettings_1.Controls.Add(this.lblLB_GetResponseEnabled);
            this.tabMeasSettings_1.Controls.Add(this.btnLB_GetResponseEnabled);
            this.tabMeasSettings_1.Controls.Add(this.btnLB_SetResponseEnabled);
            this.tabMeasSettings_1.Controls.Add(this.btnLB_SetResponse);
            this.tabMeasSettings_1.Controls.Add(this.btnLB_SetPulseReference);
            this.tabMeasSettings_1.Controls.Add(this.btnLB_GetCWReference);
            this.tabMeasSettings_1.Controls.Add(this.lblLB_GetCWReference);
            this.tabMeasSettings_1.Controls.Add(this.btnLB_SetCWReference);
            this.tabMeasSettings_1.Controls.Add(this.lblLB_SetCWReference);
            this.tabMeasSettings_1.Controls.Add(this.udLB_SetCWReference);
            this.tabMeasSettings_1.Controls.Add(this.btnLB_GetOffset);
            this.tabMeasSettings_1.Controls.Add(this.lblLB_GetOffset);
            this.tabMeasSettings_1.Controls.Add(this.btnLB_SetOffset);
            this.tabMeasSettings_1.Controls.Add(this.lblLB_SetOffset);
            this.tabMeasSettings_1.Controls.Add(this.udLB_SetOffset);
            this.tabMeasSettings_1.Controls.Add(this.cboLB_SetOffsetEnabled);
            this.tabMeasSettings_1.Controls.Add(this.lblLB_SetOffsetEnabled);
            this.tabMeasSettings_1.Controls.Add(this.lblLB_GetOffsetEnabled);
            this.tabMeasSettings_1.Controls.Add(this.btnLB_GetOffsetEnabled);
            this.tabMeasSettings_1.Controls.Add(this.btnLB_SetOffsetEnabled);
            this.tabMeasSettings_1.Controls.Add(this.btnGetDutyCyclePerCent);
            this.tabMeasSettings_1.Controls.Add(this.lblGetDutyCyclePerCent);
            this.tabMeasSettings_1.Controls.Add(this.cboSetDutyCycleEnabled);
            this.tabMeasSettings_1.Controls.Add(this.lblSetDutyCycleEnabled);
            this.tabMeasSettings_1.Controls.Add(this.lblGetDutyCycleEnabled);
            this.tabMeasSettings_1.Controls.Add(this.btnGetDutyCycleEnabled);
            this.tabMeasSettings_1.Controls.Add(this.btnSetDutyCycleEnabled);
            this.tabMeasSettings_1.Controls.Add(this.btnSetDutyCyclePerCent);
            this.tabMeasSettings_1.Controls.Add(this.lblSetDutyCyclePerCent);
            this.tabMeasSettings_1.Controls.Add(this.udSetDutyCyclePerCent);
            this.tabMeasSettings_1.Controls.Add(this.btnLB_GetPulseCriteria);
            this.tabMeasSettings_1.Controls.Add(this.lblLB_GetPulseCriteria);
            this.tabMeasSettings_1.Controls.Add(this.btnLB_SetPulseCriteria);
            this.tabMeasSettings_1.Controls.Add(this.lblLB_SetPulseCriteria);
            this.tabMeasSettings_1.Controls.Add(this.udLB_SetPulseCriteria);
            this.tabMeasSettings_1.Controls.Add(this.cboSetAutoPulseEnabled);
            this.tabMeasSettings_1.Controls.Add(this.lblSetAutoPulseEnabled);
            this.tabMeasSettings_1.Controls.Add(this.lblGetAutoPulseEnabled);
            this.tabMeasSettings_1.Controls.Add(this.btnGetAutoPulseEnabled);
            this.tabMeasSettings_1.Controls.Add(this.btnSetAutoPulseEnabled);
            this.tabMeasSettings_1.Controls.Add(this.cboLB_SetAntiAliasing);
            this.tabMeasSettings_1.Controls.Add(this.lblLB_SetAntiAliasing);
            this.tabMeasSettings_1.Controls.Add(this.lblLB_GetAntiAliasing);
            this.tabMeasSettings_1.Controls.Add(this.btnLB_GetAntiAliasing);
            this.tabMeasSettings_1.Controls.Add(this.btnLB_SetAntiAliasing);
            this.tabMeasSettings_1.Name = "tabMeasSettings_1";
            this.tabMeasSettings_1.Text = "Meas Criteria && Offsets";
            // 
            // lblLB_SetResponse
            // 
            this.lblLB_SetResponse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetResponse.Location = new System.Drawing.Point(559, 273);
            this.lblLB_SetResponse.Name = "lblLB_SetResponse";
            this.lblLB_SetResponse.Size = new System.Drawing.Size(161, 23);
            this.lblLB_SetResponse.Text = "-";
            // 
            // lblLB_SetPulseReference
            // 
            this.lblLB_SetPulseReference.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetPulseReference.Location = new System.Drawing.Point(559, 190);
            this.lblLB_SetPulseReference.Name = "lblLB_SetPulseReference";
            this.lblLB_SetPulseReference.Size = new System.Drawing.Size(161, 23);
            this.lblLB_SetPulseReference.Text = "-";
            // 
            // cboLB_SetResponseEnabled
            // 
            this.cboLB_SetResponseEnabled.Items.AddRange(new object[] { "ST_OFF", "ST_ON" });
            this.cboLB_SetResponseEnabled.Location = new System.Drawing.Point(532, 220);
            this.cboLB_SetResponseEnabled.Name = "cboLB_SetResponseEnabled";
            this.cboLB_SetResponseEnabled.Size = new System.Drawing.Size(92, 21);
            // 
            // lblLB_SetResponseEnabled
            // 
            this.lblLB_SetResponseEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetResponseEnabled.Location = new System.Drawing.Point(630, 219);
            this.lblLB_SetResponseEnabled.Name = "lblLB_SetResponseEnabled";
            this.lblLB_SetResponseEnabled.Size = new System.Drawing.Size(92, 23);
            this.lblLB_SetResponseEnabled.Text = "-";
            // 
            // lblLB_GetResponseEnabled
            // 
            this.lblLB_GetResponseEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetResponseEnabled.Location = new System.Drawing.Point(532, 247);
            this.lblLB_GetResponseEnabled.Name = "lblLB_GetResponseEnabled";
            this.lblLB_GetResponseEnabled.Size = new System.Drawing.Size(190, 23);
            this.lblLB_GetResponseEnabled.Text = "-";
            // 
            // btnLB_GetResponseEnabled
            // 
            this.btnLB_GetResponseEnabled.Location = new System.Drawing.Point(385, 245);
            this.btnLB_GetResponseEnabled.Name = "btnLB_GetResponseEnabled";
            this.btnLB_GetResponseEnabled.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetResponseEnabled.Text = "LB_GetResponseEnabled";
            this.btnLB_GetResponseEnabled.Click += new System.EventHandler(this.btnLB_GetResponseEnabled_Click);
            // 
            // btnLB_SetResponseEnabled
            // 
            this.btnLB_SetResponseEnabled.Location = new System.Drawing.Point(385, 219);
            this.btnLB_SetResponseEnabled.Name = "btnLB_SetResponseEnabled";
            this.btnLB_SetResponseEnabled.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SetResponseEnabled.Text = "LB_SetResponseEnabled";
            this.btnLB_SetResponseEnabled.Click += new System.EventHandler(this.btnLB_SetResponseEnabled_Click);
            // 
            // btnLB_SetResponse
            // 
            this.btnLB_SetResponse.Location = new System.Drawing.Point(385, 273);
            this.btnLB_SetResponse.Name = "btnLB_SetResponse";
            this.btnLB_SetResponse.Size = new System.Drawing.Size(168, 23);
            this.btnLB_SetResponse.Text = "LB_Get(Set)Response...";
            this.btnLB_SetResponse.Click += new System.EventHandler(this.btnLB_SetResponse_Click);
            // 
            // btnLB_SetPulseReference
            // 
            this.btnLB_SetPulseReference.Location = new System.Drawing.Point(385, 190);
            this.btnLB_SetPulseReference.Name = "btnLB_SetPulseReference";
            this.btnLB_SetPulseReference.Size = new System.Drawing.Size(168, 23);
            this.btnLB_SetPulseReference.Text = "LB_Get(Set)PulseReference...";
            this.btnLB_SetPulseReference.Click += new System.EventHandler(this.btnLB_SetPulseReference_Click);
            // 
            // btnLB_GetCWReference
            // 
            this.btnLB_GetCWReference.Location = new System.Drawing.Point(385, 160);
            this.btnLB_GetCWReference.Name = "btnLB_GetCWReference";
            this.btnLB_GetCWReference.Size = new System.Drawing.Size(141, 24);
            this.btnLB_GetCWReference.Text = "LB_GetCWReference";
            this.btnLB_GetCWReference.Click += new System.EventHandler(this.btnLB_GetCWReference_Click);
            // 
            // lblLB_GetCWReference
            // 
            this.lblLB_GetCWReference.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetCWReference.Location = new System.Drawing.Point(532, 160);
            this.lblLB_GetCWReference.Name = "lblLB_GetCWReference";
            this.lblLB_GetCWReference.Size = new System.Drawing.Size(188, 24);
            // 
            // btnLB_SetCWReference
            // 
            this.btnLB_SetCWReference.Location = new System.Drawing.Point(385, 130);
            this.btnLB_SetCWReference.Name = "btnLB_SetCWReference";
            this.btnLB_SetCWReference.Size = new System.Drawing.Size(141, 24);
            this.btnLB_SetCWReference.Text = "LB_SetCWReference";
            this.btnLB_SetCWReference.Click += new System.EventHandler(this.btnLB_SetCWReference_Click);
            // 
            // lblLB_SetCWReference
            // 
            this.lblLB_SetCWReference.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetCWReference.Location = new System.Drawing.Point(617, 130);
            this.lblLB_SetCWReference.Name = "lblLB_SetCWReference";
            this.lblLB_SetCWReference.Size = new System.Drawing.Size(103, 24);
            // 
            // udLB_SetCWReference
            // 
            this.udLB_SetCWReference.DecimalPlaces = 1;
            this.udLB_SetCWReference.Increment = new decimal(new int[] { 5, 0, 0, 65536 });
            this.udLB_SetCWReference.Location = new System.Drawing.Point(532, 132);
            this.udLB_SetCWReference.Maximum = new decimal(new int[] { 210, 0, 0, 0 });
            this.udLB_SetCWReference.Minimum = new decimal(new int[] { 210, 0, 0, -2147483648 });
            this.udLB_SetCWReference.Name = "udLB_SetCWReference";
            this.udLB_SetCWReference.Size = new System.Drawing.Size(79, 20);
            // 
            // btnLB_GetOffset
            // 
            this.btnLB_GetOffset.Location = new System.Drawing.Point(385, 100);
            this.btnLB_GetOffset.Name = "btnLB_GetOffset";
            this.btnLB_GetOffset.Size = new System.Drawing.Size(141, 24);
            this.btnLB_GetOffset.Text = "LB_GetOffset";
            this.btnLB_GetOffset.Click += new System.EventHandler(this.btnLB_GetOffset_Click);
            // 
            // lblLB_GetOffset
            // 
            this.lblLB_GetOffset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetOffset.Location = new System.Drawing.Point(532, 100);
            this.lblLB_GetOffset.Name = "lblLB_GetOffset";
            this.lblLB_GetOffset.Size = new System.Drawing.Size(188, 24);
            // 
            // btnLB_SetOffset
            // 
            this.btnLB_SetOffset.Location = new System.Drawing.Point(385, 70);
            this.btnLB_SetOffset.Name = "btnLB_SetOffset";
            this.btnLB_SetOffset.Size = new System.Drawing.Size(141, 24);
            this.btnLB_SetOffset.Text = "LB_SetOffset";
            this.btnLB_SetOffset.Click += new System.EventHandler(this.btnLB_SetOffset_Click);
            // 
            // lblLB_SetOffset
            // 
            this.lblLB_SetOffset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetOffset.Location = new System.Drawing.Point(617, 70);
            this.lblLB_SetOffset.Name = "lblLB_SetOffset";
            this.lblLB_SetOffset.Size = new System.Drawing.Size(103, 24);
            // 
            // udLB_SetOffset
            // 
            this.udLB_SetOffset.DecimalPlaces = 1;
            this.udLB_SetOffset.Increment = new decimal(new int[] { 5, 0, 0, 65536 });
            this.udLB_SetOffset.Location = new System.Drawing.Point(532, 72);
            this.udLB_SetOffset.Maximum = new decimal(new int[] { 210, 0, 0, 0 });
            this.udLB_SetOffset.Minimum = new decimal(new int[] { 210, 0, 0, -2147483648 });
            this.udLB_SetOffset.Name = "udLB_SetOffset";
            this.udLB_SetOffset.Size = new System.Drawing.Size(79, 20);
            // 
            // cboLB_SetOffsetEnabled
            // 
            this.cboLB_SetOffsetEnabled.Items.AddRange(new object[] { "ST_OFF", "ST_ON" });
            this.cboLB_SetOffsetEnabled.Location = new System.Drawing.Point(532, 15);
            this.cboLB_SetOffsetEnabled.Name = "cboLB_SetOffsetEnabled";
            this.cboLB_SetOffsetEnabled.Size = new System.Drawing.Size(92, 21);
            // 
            // lblLB_SetOffsetEnabled
            // 
            this.lblLB_SetOffsetEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetOffsetEnabled.Location = new System.Drawing.Point(630, 14);
            this.lblLB_SetOffsetEnabled.Name = "lblLB_SetOffsetEnabled";
            this.lblLB_SetOffsetEnabled.Size = new System.Drawing.Size(92, 23);
            this.lblLB_SetOffsetEnabled.Text = "-";
            // 
            // lblLB_GetOffsetEnabled
            // 
            this.lblLB_GetOffsetEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetOffsetEnabled.Location = new System.Drawing.Point(532, 42);
            this.lblLB_GetOffsetEnabled.Name = "lblLB_GetOffsetEnabled";
            this.lblLB_GetOffsetEnabled.Size = new System.Drawing.Size(190, 23);
            this.lblLB_GetOffsetEnabled.Text = "-";
            // 
            // btnLB_GetOffsetEnabled
            // 
            this.btnLB_GetOffsetEnabled.Location = new System.Drawing.Point(385, 40);
            this.btnLB_GetOffsetEnabled.Name = "btnLB_GetOffsetEnabled";
            this.btnLB_GetOffsetEnabled.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetOffsetEnabled.Text = "LB_GetOffsetEnabled";
            this.btnLB_GetOffsetEnabled.Click += new System.EventHandler(this.btnLB_GetOffsetEnabled_Click);
            // 
            // btnLB_SetOffsetEnabled
            // 
            this.btnLB_SetOffsetEnabled.Location = new System.Drawing.Point(385, 14);
            this.btnLB_SetOffsetEnabled.Name = "btnLB_SetOffsetEnabled";
            this.btnLB_SetOffsetEnabled.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SetOffsetEnabled.Text = "LB_SetOffsetEnabled";
            this.btnLB_SetOffsetEnabled.Click += new System.EventHandler(this.btnLB_SetOffsetEnabled_Click);
            // 
            // btnGetDutyCyclePerCent
            // 
            this.btnGetDutyCyclePerCent.Location = new System.Drawing.Point(6, 270);
            this.btnGetDutyCyclePerCent.Name = "btnGetDutyCyclePerCent";
            this.btnGetDutyCyclePerCent.Size = new System.Drawing.Size(141, 24);
            this.btnGetDutyCyclePerCent.Text = "GetDutyCyclePerCent";
            this.btnGetDutyCyclePerCent.Click += new System.EventHandler(this.btnGetDutyCyclePerCent_Click);
            // 
            // lblGetDutyCyclePerCent
            // 
            this.lblGetDutyCyclePerCent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetDutyCyclePerCent.Location = new System.Drawing.Point(153, 270);
            this.lblGetDutyCyclePerCent.Name = "lblGetDutyCyclePerCent";
            this.lblGetDutyCyclePerCent.Size = new System.Drawing.Size(188, 24);
            // 
            // cboSetDutyCycleEnabled
            // 
            this.cboSetDutyCycleEnabled.Items.AddRange(new object[] { "ST_OFF", "ST_ON" });
            this.cboSetDutyCycleEnabled.Location = new System.Drawing.Point(153, 185);
            this.cboSetDutyCycleEnabled.Name = "cboSetDutyCycleEnabled";
            this.cboSetDutyCycleEnabled.Size = new System.Drawing.Size(92, 21);
            // 
            // lblSetDutyCycleEnabled
            // 
            this.lblSetDutyCycleEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblSetDutyCycleEnabled.Location = new System.Drawing.Point(251, 184);
            this.lblSetDutyCycleEnabled.Name = "lblSetDutyCycleEnabled";
            this.lblSetDutyCycleEnabled.Size = new System.Drawing.Size(92, 23);
            this.lblSetDutyCycleEnabled.Text = "-";
            // 
            // lblGetDutyCycleEnabled
            // 
            this.lblGetDutyCycleEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetDutyCycleEnabled.Location = new System.Drawing.Point(153, 212);
            this.lblGetDutyCycleEnabled.Name = "lblGetDutyCycleEnabled";
            this.lblGetDutyCycleEnabled.Size = new System.Drawing.Size(190, 23);
            this.lblGetDutyCycleEnabled.Text = "-";
            // 
            // btnGetDutyCycleEnabled
            // 
            this.btnGetDutyCycleEnabled.Location = new System.Drawing.Point(6, 212);
            this.btnGetDutyCycleEnabled.Name = "btnGetDutyCycleEnabled";
            this.btnGetDutyCycleEnabled.Size = new System.Drawing.Size(141, 23);
            this.btnGetDutyCycleEnabled.Text = "GetDutyCycleEnabled";
            this.btnGetDutyCycleEnabled.Click += new System.EventHandler(this.btnGetDutyCycleEnabled_Click);
            // 
            // btnSetDutyCycleEnabled
            // 
            this.btnSetDutyCycleEnabled.Location = new System.Drawing.Point(6, 184);
            this.btnSetDutyCycleEnabled.Name = "btnSetDutyCycleEnabled";
            this.btnSetDutyCycleEnabled.Size = new System.Drawing.Size(141, 23);
            this.btnSetDutyCycleEnabled.Text = "SetDutyCycleEnabled";
            this.btnSetDutyCycleEnabled.Click += new System.EventHandler(this.btnSetDutyCycleEnabled_Click);
            // 
            // btnSetDutyCyclePerCent
            // 
            this.btnSetDutyCyclePerCent.Location = new System.Drawing.Point(6, 241);
            this.btnSetDutyCyclePerCent.Name = "btnSetDutyCyclePerCent";
            this.btnSetDutyCyclePerCent.Size = new System.Drawing.Size(141, 23);
            this.btnSetDutyCyclePerCent.Text = "SetDutyCyclePerCent";
            this.btnSetDutyCyclePerCent.Click += new System.EventHandler(this.btnSetDutyCyclePerCent_Click);
            // 
            // lblSetDutyCyclePerCent
            // 
            this.lblSetDutyCyclePerCent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblSetDutyCyclePerCent.Location = new System.Drawing.Point(251, 241);
            this.lblSetDutyCyclePerCent.Name = "lblSetDutyCyclePerCent";
            this.lblSetDutyCyclePerCent.Size = new System.Drawing.Size(92, 23);
            // 
            // udSetDutyCyclePerCent
            // 
            this.udSetDutyCyclePerCent.DecimalPlaces = 2;
            this.udSetDutyCyclePerCent.Increment = new decimal(new int[] { 1, 0, 0, 131072 });
            this.udSetDutyCyclePerCent.Location = new System.Drawing.Point(153, 242);
            this.udSetDutyCyclePerCent.Minimum = new decimal(new int[] { 1, 0, 0, 65536 });
            this.udSetDutyCyclePerCent.Name = "udSetDutyCyclePerCent";
            this.udSetDutyCyclePerCent.Size = new System.Drawing.Size(92, 20);
            this.udSetDutyCyclePerCent.Value = new decimal(new int[] { 1, 0, 0, 65536 });
            // 
            // btnLB_GetPulseCriteria
            // 
            this.btnLB_GetPulseCriteria.Location = new System.Drawing.Point(6, 154);
            this.btnLB_GetPulseCriteria.Name = "btnLB_GetPulseCriteria";
            this.btnLB_GetPulseCriteria.Size = new System.Drawing.Size(141, 24);
            this.btnLB_GetPulseCriteria.Text = "LB_GetPulseCriteria";
            this.btnLB_GetPulseCriteria.Click += new System.EventHandler(this.btnLB_GetPulseCriteria_Click);
            // 
            // lblLB_GetPulseCriteria
            // 
            this.lblLB_GetPulseCriteria.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetPulseCriteria.Location = new System.Drawing.Point(153, 154);
            this.lblLB_GetPulseCriteria.Name = "lblLB_GetPulseCriteria";
            this.lblLB_GetPulseCriteria.Size = new System.Drawing.Size(188, 24);
            // 
            // btnLB_SetPulseCriteria
            // 
            this.btnLB_SetPulseCriteria.Location = new System.Drawing.Point(6, 124);
            this.btnLB_SetPulseCriteria.Name = "btnLB_SetPulseCriteria";
            this.btnLB_SetPulseCriteria.Size = new System.Drawing.Size(141, 24);
            this.btnLB_SetPulseCriteria.Text = "LB_SetPulseCriteria";
            this.btnLB_SetPulseCriteria.Click += new System.EventHandler(this.btnLB_SetPulseCriteria_Click);
            // 
            // lblLB_SetPulseCriteria
            // 
            this.lblLB_SetPulseCriteria.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetPulseCriteria.Location = new System.Drawing.Point(238, 124);
            this.lblLB_SetPulseCriteria.Name = "lblLB_SetPulseCriteria";
            this.lblLB_SetPulseCriteria.Size = new System.Drawing.Size(103, 24);
            // 
            // udLB_SetPulseCriteria
            // 
            this.udLB_SetPulseCriteria.DecimalPlaces = 1;
            this.udLB_SetPulseCriteria.Increment = new decimal(new int[] { 1, 0, 0, 65536 });
            this.udLB_SetPulseCriteria.Location = new System.Drawing.Point(153, 126);
            this.udLB_SetPulseCriteria.Maximum = new decimal(new int[] { 20, 0, 0, 0 });
            this.udLB_SetPulseCriteria.Minimum = new decimal(new int[] { 1, 0, 0, 65536 });
            this.udLB_SetPulseCriteria.Name = "udLB_SetPulseCriteria";
            this.udLB_SetPulseCriteria.Size = new System.Drawing.Size(79, 20);
            this.udLB_SetPulseCriteria.Value = new decimal(new int[] { 1, 0, 0, 65536 });
            // 
            // cboSetAutoPulseEnabled
            // 
            this.cboSetAutoPulseEnabled.Items.AddRange(new object[] { "ST_OFF", "ST_ON" });
            this.cboSetAutoPulseEnabled.Location = new System.Drawing.Point(153, 69);
            this.cboSetAutoPulseEnabled.Name = "cboSetAutoPulseEnabled";
            this.cboSetAutoPulseEnabled.Size = new System.Drawing.Size(92, 21);
            // 
            // lblSetAutoPulseEnabled
            // 
            this.lblSetAutoPulseEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblSetAutoPulseEnabled.Location = new System.Drawing.Point(251, 68);
            this.lblSetAutoPulseEnabled.Name = "lblSetAutoPulseEnabled";
            this.lblSetAutoPulseEnabled.Size = new System.Drawing.Size(92, 23);
            this.lblSetAutoPulseEnabled.Text = "-";
            // 
            // lblGetAutoPulseEnabled
            // 
            this.lblGetAutoPulseEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetAutoPulseEnabled.Location = new System.Drawing.Point(153, 96);
            this.lblGetAutoPulseEnabled.Name = "lblGetAutoPulseEnabled";
            this.lblGetAutoPulseEnabled.Size = new System.Drawing.Size(190, 23);
            this.lblGetAutoPulseEnabled.Text = "-";
            // 
            // btnGetAutoPulseEnabled
            // 
            this.btnGetAutoPulseEnabled.Location = new System.Drawing.Point(6, 96);
            this.btnGetAutoPulseEnabled.Name = "btnGetAutoPulseEnabled";
            this.btnGetAutoPulseEnabled.Size = new System.Drawing.Size(141, 23);
            this.btnGetAutoPulseEnabled.Text = "GetAutoPulseEnabled";
            this.btnGetAutoPulseEnabled.Click += new System.EventHandler(this.btnGetAutoPulseEnabled_Click);
            // 
            // btnSetAutoPulseEnabled
            // 
            this.btnSetAutoPulseEnabled.Location = new System.Drawing.Point(6, 68);
            this.btnSetAutoPulseEnabled.Name = "btnSetAutoPulseEnabled";
            this.btnSetAutoPulseEnabled.Size = new System.Drawing.Size(141, 23);
            this.btnSetAutoPulseEnabled.Text = "SetAutoPulseEnabled";
            this.btnSetAutoPulseEnabled.Click += new System.EventHandler(this.btnSetAutoPulseEnabled_Click);
            // 
            // cboLB_SetAntiAliasing
            // 
            this.cboLB_SetAntiAliasing.Items.AddRange(new object[] { "ST_OFF", "ST_ON" });
            this.cboLB_SetAntiAliasing.Location = new System.Drawing.Point(153, 14);
            this.cboLB_SetAntiAliasing.Name = "cboLB_SetAntiAliasing";
            this.cboLB_SetAntiAliasing.Size = new System.Drawing.Size(92, 21);
            // 
            // lblLB_SetAntiAliasing
            // 
            this.lblLB_SetAntiAliasing.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetAntiAliasing.Location = new System.Drawing.Point(251, 13);
            this.lblLB_SetAntiAliasing.Name = "lblLB_SetAntiAliasing";
            this.lblLB_SetAntiAliasing.Size = new System.Drawing.Size(92, 23);
            this.lblLB_SetAntiAliasing.Text = "-";
            // 
            // lblLB_GetAntiAliasing
            // 
            this.lblLB_GetAntiAliasing.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetAntiAliasing.Location = new System.Drawing.Point(153, 41);
            this.lblLB_GetAntiAliasing.Name = "lblLB_GetAntiAliasing";
            this.lblLB_GetAntiAliasing.Size = new System.Drawing.Size(190, 22);
            this.lblLB_GetAntiAliasing.Text = "-";
            // 
            // btnLB_GetAntiAliasing
            // 
            this.btnLB_GetAntiAliasing.Location = new System.Drawing.Point(6, 41);
            this.btnLB_GetAntiAliasing.Name = "btnLB_GetAntiAliasing";
            this.btnLB_GetAntiAliasing.Size = new System.Drawing.Size(141, 22);
            this.btnLB_GetAntiAliasing.Text = "LB_GetAntiAliasing";
            this.btnLB_GetAntiAliasing.Click += new System.EventHandler(this.btnLB_GetAntiAliasing_Click);
            // 
            // btnLB_SetAntiAliasing
            // 
            this.btnLB_SetAntiAliasing.Location = new System.Drawing.Point(6, 13);
            this.btnLB_SetAntiAliasing.Name = "btnLB_SetAntiAliasing";
            this.btnLB_SetAntiAliasing.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SetAntiAliasing.Text = "LB_SetAntiAliasing";
            this.btnLB_SetAntiAliasing.Click += new System.EventHandler(this.btnLB_SetAntiAliasing_Click);
            // 
            // tabLimits
            // 
            this.tabLimits.Controls.Add(this.lblGetDoubleSidedLimit_Rslt);
            this.tabLimits.Controls.Add(this.cboLB_SetDoubleSidedLimit_Rule);
            this.tabLimits.Controls.Add(this.cboSetSingleSidedLimit_Rule);
            this.tabLimits.Controls.Add(this.lblLB_GetLimitEnabled_State);
            this.tabLimits.Controls.Add(this.cboLB_SetLimitEnabled_State);
            this.tabLimits.Controls.Add(this.lblLB_GetLimitEnabled_Rslt);
            this.tabLimits.Controls.Add(this.lblLB_SetLimitEnabled_Rslt);
            this.tabLimits.Controls.Add(this.btnLB_GetLimitEnabled);
            this.tabLimits.Controls.Add(this.btnLB_SetLimitEnabled);
            this.tabLimits.Controls.Add(this.lblLB_SetDoubleSidedLimit);
            this.tabLimits.Controls.Add(this.lblGetDoubleSidedLimit);
            this.tabLimits.Controls.Add(this.btnSetDoubleSidedLimit);
            this.tabLimits.Controls.Add(this.btnGetDoubleSidedLimit);
            this.tabLimits.Controls.Add(this.btnSetSingleSidedLimit);
            this.tabLimits.Controls.Add(this.lblSetSingleSidedLimit);
            this.tabLimits.Controls.Add(this.udSetSingleSidedLimit);
            this.tabLimits.Controls.Add(this.udLB_SetDoubleSidedLimit_Lower);
            this.tabLimits.Controls.Add(this.udLB_SetDoubleSidedLimit_Upper);
            this.tabLimits.Controls.Add(this.btnLB_GetSingleSidedLimit);
            this.tabLimits.Controls.Add(this.lblGetSingleSidedLimit);
            this.tabLimits.Name = "tabLimits";
            this.tabLimits.Text = "Limits";
            // 
            // lblGetDoubleSidedLimit_Rslt
            // 
            this.lblGetDoubleSidedLimit_Rslt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetDoubleSidedLimit_Rslt.Location = new System.Drawing.Point(356, 186);
            this.lblGetDoubleSidedLimit_Rslt.Name = "lblGetDoubleSidedLimit_Rslt";
            this.lblGetDoubleSidedLimit_Rslt.Size = new System.Drawing.Size(92, 23);
            this.lblGetDoubleSidedLimit_Rslt.Text = "-";
            // 
            // cboLB_SetDoubleSidedLimit_Rule
            // 
            this.cboLB_SetDoubleSidedLimit_Rule.Items.AddRange(new object[] { "BETWEEN_EXC", "BETWEEN_INC", "OUTSIDE_EXC", "OUTSIDE_INC" });
            this.cboLB_SetDoubleSidedLimit_Rule.Location = new System.Drawing.Point(261, 130);
            this.cboLB_SetDoubleSidedLimit_Rule.Name = "cboLB_SetDoubleSidedLimit_Rule";
            this.cboLB_SetDoubleSidedLimit_Rule.Size = new System.Drawing.Size(92, 21);
            // 
            // cboSetSingleSidedLimit_Rule
            // 
            this.cboSetSingleSidedLimit_Rule.Items.AddRange(new object[] { "PASS_LT", "PASS_LTE", "PASS_GT", "PASS_GTE" });
            this.cboSetSingleSidedLimit_Rule.Location = new System.Drawing.Point(261, 101);
            this.cboSetSingleSidedLimit_Rule.Name = "cboSetSingleSidedLimit_Rule";
            this.cboSetSingleSidedLimit_Rule.Size = new System.Drawing.Size(92, 21);
            // 
            // lblLB_GetLimitEnabled_State
            // 
            this.lblLB_GetLimitEnabled_State.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetLimitEnabled_State.Location = new System.Drawing.Point(163, 42);
            this.lblLB_GetLimitEnabled_State.Name = "lblLB_GetLimitEnabled_State";
            this.lblLB_GetLimitEnabled_State.Size = new System.Drawing.Size(92, 24);
            // 
            // cboLB_SetLimitEnabled_State
            // 
            this.cboLB_SetLimitEnabled_State.Items.AddRange(new object[] { "LIMITS_OFF", "SINGLE_SIDED", "DOUBLE_SIDED" });
            this.cboLB_SetLimitEnabled_State.Location = new System.Drawing.Point(163, 13);
            this.cboLB_SetLimitEnabled_State.Name = "cboLB_SetLimitEnabled_State";
            this.cboLB_SetLimitEnabled_State.Size = new System.Drawing.Size(92, 21);
            // 
            // lblLB_GetLimitEnabled_Rslt
            // 
            this.lblLB_GetLimitEnabled_Rslt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_GetLimitEnabled_Rslt.Location = new System.Drawing.Point(259, 42);
            this.lblLB_GetLimitEnabled_Rslt.Name = "lblLB_GetLimitEnabled_Rslt";
            this.lblLB_GetLimitEnabled_Rslt.Size = new System.Drawing.Size(92, 24);
            // 
            // lblLB_SetLimitEnabled_Rslt
            // 
            this.lblLB_SetLimitEnabled_Rslt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetLimitEnabled_Rslt.Location = new System.Drawing.Point(259, 13);
            this.lblLB_SetLimitEnabled_Rslt.Name = "lblLB_SetLimitEnabled_Rslt";
            this.lblLB_SetLimitEnabled_Rslt.Size = new System.Drawing.Size(92, 24);
            // 
            // btnLB_GetLimitEnabled
            // 
            this.btnLB_GetLimitEnabled.Location = new System.Drawing.Point(16, 42);
            this.btnLB_GetLimitEnabled.Name = "btnLB_GetLimitEnabled";
            this.btnLB_GetLimitEnabled.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetLimitEnabled.Text = "LB_GetLimitEnabled";
            this.btnLB_GetLimitEnabled.Click += new System.EventHandler(this.btnLB_GetLimitEnabled_Click);
            // 
            // btnLB_SetLimitEnabled
            // 
            this.btnLB_SetLimitEnabled.Location = new System.Drawing.Point(16, 13);
            this.btnLB_SetLimitEnabled.Name = "btnLB_SetLimitEnabled";
            this.btnLB_SetLimitEnabled.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SetLimitEnabled.Text = "LB_SetLimitEnabled";
            this.btnLB_SetLimitEnabled.Click += new System.EventHandler(this.btnLB_SetLimitEnabled_Click);
            // 
            // lblLB_SetDoubleSidedLimit
            // 
            this.lblLB_SetDoubleSidedLimit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetDoubleSidedLimit.Location = new System.Drawing.Point(356, 129);
            this.lblLB_SetDoubleSidedLimit.Name = "lblLB_SetDoubleSidedLimit";
            this.lblLB_SetDoubleSidedLimit.Size = new System.Drawing.Size(92, 23);
            this.lblLB_SetDoubleSidedLimit.Text = "-";
            // 
            // lblGetDoubleSidedLimit
            // 
            this.lblGetDoubleSidedLimit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetDoubleSidedLimit.Location = new System.Drawing.Point(163, 186);
            this.lblGetDoubleSidedLimit.Name = "lblGetDoubleSidedLimit";
            this.lblGetDoubleSidedLimit.Size = new System.Drawing.Size(190, 47);
            this.lblGetDoubleSidedLimit.Text = "-";
            // 
            // btnSetDoubleSidedLimit
            // 
            this.btnSetDoubleSidedLimit.Location = new System.Drawing.Point(16, 129);
            this.btnSetDoubleSidedLimit.Name = "btnSetDoubleSidedLimit";
            this.btnSetDoubleSidedLimit.Size = new System.Drawing.Size(141, 23);
            this.btnSetDoubleSidedLimit.Text = "SetDoubleSidedLimit";
            this.btnSetDoubleSidedLimit.Click += new System.EventHandler(this.btnSetDoubleSidedLimit_Click);
            // 
            // btnGetDoubleSidedLimit
            // 
            this.btnGetDoubleSidedLimit.Location = new System.Drawing.Point(16, 186);
            this.btnGetDoubleSidedLimit.Name = "btnGetDoubleSidedLimit";
            this.btnGetDoubleSidedLimit.Size = new System.Drawing.Size(141, 23);
            this.btnGetDoubleSidedLimit.Text = "GetDoubleSidedLimit";
            this.btnGetDoubleSidedLimit.Click += new System.EventHandler(this.btnGetDoubleSidedLimit_Click);
            // 
            // btnSetSingleSidedLimit
            // 
            this.btnSetSingleSidedLimit.Location = new System.Drawing.Point(16, 100);
            this.btnSetSingleSidedLimit.Name = "btnSetSingleSidedLimit";
            this.btnSetSingleSidedLimit.Size = new System.Drawing.Size(141, 23);
            this.btnSetSingleSidedLimit.Text = "SetSingleSidedLimit";
            this.btnSetSingleSidedLimit.Click += new System.EventHandler(this.btnSetSingleSidedLimit_Click);
            // 
            // lblSetSingleSidedLimit
            // 
            this.lblSetSingleSidedLimit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblSetSingleSidedLimit.Location = new System.Drawing.Point(358, 99);
            this.lblSetSingleSidedLimit.Name = "lblSetSingleSidedLimit";
            this.lblSetSingleSidedLimit.Size = new System.Drawing.Size(90, 24);
            // 
            // udSetSingleSidedLimit
            // 
            this.udSetSingleSidedLimit.DecimalPlaces = 2;
            this.udSetSingleSidedLimit.Increment = new decimal(new int[] { 1, 0, 0, 65536 });
            this.udSetSingleSidedLimit.Location = new System.Drawing.Point(163, 101);
            this.udSetSingleSidedLimit.Maximum = new decimal(new int[] { 200, 0, 0, 0 });
            this.udSetSingleSidedLimit.Minimum = new decimal(new int[] { 200, 0, 0, -2147483648 });
            this.udSetSingleSidedLimit.Name = "udSetSingleSidedLimit";
            this.udSetSingleSidedLimit.Size = new System.Drawing.Size(92, 20);
            // 
            // udLB_SetDoubleSidedLimit_Lower
            // 
            this.udLB_SetDoubleSidedLimit_Lower.DecimalPlaces = 2;
            this.udLB_SetDoubleSidedLimit_Lower.Increment = new decimal(new int[] { 1, 0, 0, 65536 });
            this.udLB_SetDoubleSidedLimit_Lower.Location = new System.Drawing.Point(163, 158);
            this.udLB_SetDoubleSidedLimit_Lower.Maximum = new decimal(new int[] { 200, 0, 0, 0 });
            this.udLB_SetDoubleSidedLimit_Lower.Minimum = new decimal(new int[] { 200, 0, 0, -2147483648 });
            this.udLB_SetDoubleSidedLimit_Lower.Name = "udLB_SetDoubleSidedLimit_Lower";
            this.udLB_SetDoubleSidedLimit_Lower.Size = new System.Drawing.Size(92, 20);
            // 
            // udLB_SetDoubleSidedLimit_Upper
            // 
            this.udLB_SetDoubleSidedLimit_Upper.DecimalPlaces = 2;
            this.udLB_SetDoubleSidedLimit_Upper.Increment = new decimal(new int[] { 1, 0, 0, 65536 });
            this.udLB_SetDoubleSidedLimit_Upper.Location = new System.Drawing.Point(163, 130);
            this.udLB_SetDoubleSidedLimit_Upper.Maximum = new decimal(new int[] { 200, 0, 0, 0 });
            this.udLB_SetDoubleSidedLimit_Upper.Minimum = new decimal(new int[] { 200, 0, 0, -2147483648 });
            this.udLB_SetDoubleSidedLimit_Upper.Name = "udLB_SetDoubleSidedLimit_Upper";
            this.udLB_SetDoubleSidedLimit_Upper.Size = new System.Drawing.Size(92, 20);
            // 
            // btnLB_GetSingleSidedLimit
            // 
            this.btnLB_GetSingleSidedLimit.Location = new System.Drawing.Point(16, 71);
            this.btnLB_GetSingleSidedLimit.Name = "btnLB_GetSingleSidedLimit";
            this.btnLB_GetSingleSidedLimit.Size = new System.Drawing.Size(141, 23);
            this.btnLB_GetSingleSidedLimit.Text = "GetSingleSidedLimit";
            this.btnLB_GetSingleSidedLimit.Click += new System.EventHandler(this.btnLB_GetSingleSidedLimit_Click);
            // 
            // lblGetSingleSidedLimit
            // 
            this.lblGetSingleSidedLimit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetSingleSidedLimit.Location = new System.Drawing.Point(164, 70);
            this.lblGetSingleSidedLimit.Name = "lblGetSingleSidedLimit";
            this.lblGetSingleSidedLimit.Size = new System.Drawing.Size(189, 24);
            // 
            // tabTriggering
            // 
            this.tabTriggering.Controls.Add(this.btnGetTTLTriggerInTimeOut);
            this.tabTriggering.Controls.Add(this.lblGetTTLTriggerInTimeOut);
            this.tabTriggering.Controls.Add(this.btnSetTTLTriggerInTimeOut);
            this.tabTriggering.Controls.Add(this.lblSetTTLTriggerInTimeOut);
            this.tabTriggering.Controls.Add(this.udSetTTLTriggerInTimeOut);
            this.tabTriggering.Controls.Add(this.cboSetTTLTriggerOutInverted);
            this.tabTriggering.Controls.Add(this.lblSetTTLTriggerOutInverted);
            this.tabTriggering.Controls.Add(this.lblGetTTLTriggerOutInverted);
            this.tabTriggering.Controls.Add(this.btnGetTTLTriggerOutInverted);
            this.tabTriggering.Controls.Add(this.btnSetTTLTriggerOutInverted);
            this.tabTriggering.Controls.Add(this.cboSetTTLTriggerOutEnabled);
            this.tabTriggering.Controls.Add(this.lblSetTTLTriggerOutEnabled);
            this.tabTriggering.Controls.Add(this.lblGetTTLTriggerOutEnabled);
            this.tabTriggering.Controls.Add(this.btnGetTTLTriggerOutEnabled);
            this.tabTriggering.Controls.Add(this.btnSetTTLTriggerOutEnabled);
            this.tabTriggering.Controls.Add(this.cboSetTTLTriggerInInverted);
            this.tabTriggering.Controls.Add(this.lblSetTTLTriggerInInverted);
            this.tabTriggering.Controls.Add(this.lblGetTTLTriggerInInverted);
            this.tabTriggering.Controls.Add(this.btnGetTTLTriggerInInverted);
            this.tabTriggering.Controls.Add(this.btnSetTTLTriggerInInverted);
            this.tabTriggering.Controls.Add(this.cboSetTTLTriggerInEnabled);
            this.tabTriggering.Controls.Add(this.lblSetTTLTriggerInEnabled);
            this.tabTriggering.Controls.Add(this.lblGetTTLTriggerInEnabled);
            this.tabTriggering.Controls.Add(this.btnGetTTLTriggerInEnabled);
            this.tabTriggering.Controls.Add(this.btnSetTTLTriggerInEnabled);
            this.tabTriggering.Name = "tabTriggering";
            this.tabTriggering.Text = "Triggering";
            // 
            // btnGetTTLTriggerInTimeOut
            // 
            this.btnGetTTLTriggerInTimeOut.Location = new System.Drawing.Point(6, 101);
            this.btnGetTTLTriggerInTimeOut.Name = "btnGetTTLTriggerInTimeOut";
            this.btnGetTTLTriggerInTimeOut.Size = new System.Drawing.Size(141, 24);
            this.btnGetTTLTriggerInTimeOut.Text = "GetTTLTriggerInTimeOut";
            this.btnGetTTLTriggerInTimeOut.Click += new System.EventHandler(this.btnGetTTLTriggerInTimeOut_Click);
            // 
            // lblGetTTLTriggerInTimeOut
            // 
            this.lblGetTTLTriggerInTimeOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetTTLTriggerInTimeOut.Location = new System.Drawing.Point(153, 101);
            this.lblGetTTLTriggerInTimeOut.Name = "lblGetTTLTriggerInTimeOut";
            this.lblGetTTLTriggerInTimeOut.Size = new System.Drawing.Size(188, 24);
            // 
            // btnSetTTLTriggerInTimeOut
            // 
            this.btnSetTTLTriggerInTimeOut.Location = new System.Drawing.Point(6, 71);
            this.btnSetTTLTriggerInTimeOut.Name = "btnSetTTLTriggerInTimeOut";
            this.btnSetTTLTriggerInTimeOut.Size = new System.Drawing.Size(141, 24);
            this.btnSetTTLTriggerInTimeOut.Text = "SetTTLTriggerInTimeOut";
            this.btnSetTTLTriggerInTimeOut.Click += new System.EventHandler(this.btnSetTTLTriggerInTimeOut_Click);
            // 
            // lblSetTTLTriggerInTimeOut
            // 
            this.lblSetTTLTriggerInTimeOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblSetTTLTriggerInTimeOut.Location = new System.Drawing.Point(251, 72);
            this.lblSetTTLTriggerInTimeOut.Name = "lblSetTTLTriggerInTimeOut";
            this.lblSetTTLTriggerInTimeOut.Size = new System.Drawing.Size(92, 23);
            // 
            // udSetTTLTriggerInTimeOut
            // 
            this.udSetTTLTriggerInTimeOut.Location = new System.Drawing.Point(153, 73);
            this.udSetTTLTriggerInTimeOut.Maximum = new decimal(new int[] { 30000, 0, 0, 0 });
            this.udSetTTLTriggerInTimeOut.Name = "udSetTTLTriggerInTimeOut";
            this.udSetTTLTriggerInTimeOut.Size = new System.Drawing.Size(92, 20);
            // 
            // cboSetTTLTriggerOutInverted
            // 
            this.cboSetTTLTriggerOutInverted.Items.AddRange(new object[] { "ST_OFF", "ST_ON" });
            this.cboSetTTLTriggerOutInverted.Location = new System.Drawing.Point(516, 73);
            this.cboSetTTLTriggerOutInverted.Name = "cboSetTTLTriggerOutInverted";
            this.cboSetTTLTriggerOutInverted.Size = new System.Drawing.Size(92, 21);
            // 
            // lblSetTTLTriggerOutInverted
            // 
            this.lblSetTTLTriggerOutInverted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblSetTTLTriggerOutInverted.Location = new System.Drawing.Point(614, 72);
            this.lblSetTTLTriggerOutInverted.Name = "lblSetTTLTriggerOutInverted";
            this.lblSetTTLTriggerOutInverted.Size = new System.Drawing.Size(92, 23);
            this.lblSetTTLTriggerOutInverted.Text = "-";
            // 
            // lblGetTTLTriggerOutInverted
            // 
            this.lblGetTTLTriggerOutInverted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetTTLTriggerOutInverted.Location = new System.Drawing.Point(516, 102);
            this.lblGetTTLTriggerOutInverted.Name = "lblGetTTLTriggerOutInverted";
            this.lblGetTTLTriggerOutInverted.Size = new System.Drawing.Size(190, 23);
            this.lblGetTTLTriggerOutInverted.Text = "-";
            // 
            // btnGetTTLTriggerOutInverted
            // 
            this.btnGetTTLTriggerOutInverted.Location = new System.Drawing.Point(369, 102);
            this.btnGetTTLTriggerOutInverted.Name = "btnGetTTLTriggerOutInverted";
            this.btnGetTTLTriggerOutInverted.Size = new System.Drawing.Size(141, 23);
            this.btnGetTTLTriggerOutInverted.Text = "GetTTLTriggerOutInverted";
            this.btnGetTTLTriggerOutInverted.Click += new System.EventHandler(this.btnGetTTLTriggerOutInverted_Click);
            // 
            // btnSetTTLTriggerOutInverted
            // 
            this.btnSetTTLTriggerOutInverted.Location = new System.Drawing.Point(369, 72);
            this.btnSetTTLTriggerOutInverted.Name = "btnSetTTLTriggerOutInverted";
            this.btnSetTTLTriggerOutInverted.Size = new System.Drawing.Size(141, 23);
            this.btnSetTTLTriggerOutInverted.Text = "SetTTLTriggerOutInverted";
            this.btnSetTTLTriggerOutInverted.Click += new System.EventHandler(this.btnSetTTLTriggerOutInverted_Click);
            // 
            // cboSetTTLTriggerOutEnabled
            // 
            this.cboSetTTLTriggerOutEnabled.Items.AddRange(new object[] { "ST_OFF", "ST_ON" });
            this.cboSetTTLTriggerOutEnabled.Location = new System.Drawing.Point(516, 14);
            this.cboSetTTLTriggerOutEnabled.Name = "cboSetTTLTriggerOutEnabled";
            this.cboSetTTLTriggerOutEnabled.Size = new System.Drawing.Size(92, 21);
            // 
            // lblSetTTLTriggerOutEnabled
            // 
            this.lblSetTTLTriggerOutEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblSetTTLTriggerOutEnabled.Location = new System.Drawing.Point(614, 13);
            this.lblSetTTLTriggerOutEnabled.Name = "lblSetTTLTriggerOutEnabled";
            this.lblSetTTLTriggerOutEnabled.Size = new System.Drawing.Size(92, 23);
            this.lblSetTTLTriggerOutEnabled.Text = "-";
            // 
            // lblGetTTLTriggerOutEnabled
            // 
            this.lblGetTTLTriggerOutEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetTTLTriggerOutEnabled.Location = new System.Drawing.Point(516, 42);
            this.lblGetTTLTriggerOutEnabled.Name = "lblGetTTLTriggerOutEnabled";
            this.lblGetTTLTriggerOutEnabled.Size = new System.Drawing.Size(190, 23);
            this.lblGetTTLTriggerOutEnabled.Text = "-";
            // 
            // btnGetTTLTriggerOutEnabled
            // 
            this.btnGetTTLTriggerOutEnabled.Location = new System.Drawing.Point(369, 42);
            this.btnGetTTLTriggerOutEnabled.Name = "btnGetTTLTriggerOutEnabled";
            this.btnGetTTLTriggerOutEnabled.Size = new System.Drawing.Size(141, 23);
            this.btnGetTTLTriggerOutEnabled.Text = "GetTTLTriggerOutEnabled";
            this.btnGetTTLTriggerOutEnabled.Click += new System.EventHandler(this.btnGetTTLTriggerOutEnabled_Click);
            // 
            // btnSetTTLTriggerOutEnabled
            // 
            this.btnSetTTLTriggerOutEnabled.Location = new System.Drawing.Point(369, 13);
            this.btnSetTTLTriggerOutEnabled.Name = "btnSetTTLTriggerOutEnabled";
            this.btnSetTTLTriggerOutEnabled.Size = new System.Drawing.Size(141, 23);
            this.btnSetTTLTriggerOutEnabled.Text = "SetTTLTriggerOutEnabled";
            this.btnSetTTLTriggerOutEnabled.Click += new System.EventHandler(this.btnSetTTLTriggerOutEnabled_Click);
            // 
            // cboSetTTLTriggerInInverted
            // 
            this.cboSetTTLTriggerInInverted.Items.AddRange(new object[] { "ST_OFF", "ST_ON" });
            this.cboSetTTLTriggerInInverted.Location = new System.Drawing.Point(153, 130);
            this.cboSetTTLTriggerInInverted.Name = "cboSetTTLTriggerInInverted";
            this.cboSetTTLTriggerInInverted.Size = new System.Drawing.Size(92, 21);
            // 
            // lblSetTTLTriggerInInverted
            // 
            this.lblSetTTLTriggerInInverted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblSetTTLTriggerInInverted.Location = new System.Drawing.Point(251, 129);
            this.lblSetTTLTriggerInInverted.Name = "lblSetTTLTriggerInInverted";
            this.lblSetTTLTriggerInInverted.Size = new System.Drawing.Size(92, 23);
            this.lblSetTTLTriggerInInverted.Text = "-";
            // 
            // lblGetTTLTriggerInInverted
            // 
            this.lblGetTTLTriggerInInverted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetTTLTriggerInInverted.Location = new System.Drawing.Point(153, 158);
            this.lblGetTTLTriggerInInverted.Name = "lblGetTTLTriggerInInverted";
            this.lblGetTTLTriggerInInverted.Size = new System.Drawing.Size(190, 23);
            this.lblGetTTLTriggerInInverted.Text = "-";
            // 
            // btnGetTTLTriggerInInverted
            // 
            this.btnGetTTLTriggerInInverted.Location = new System.Drawing.Point(6, 158);
            this.btnGetTTLTriggerInInverted.Name = "btnGetTTLTriggerInInverted";
            this.btnGetTTLTriggerInInverted.Size = new System.Drawing.Size(141, 23);
            this.btnGetTTLTriggerInInverted.Text = "GetTTLTriggerInInverted";
            this.btnGetTTLTriggerInInverted.Click += new System.EventHandler(this.btnGetTTLTriggerInInverted_Click);
            // 
            // btnSetTTLTriggerInInverted
            // 
            this.btnSetTTLTriggerInInverted.Location = new System.Drawing.Point(6, 129);
            this.btnSetTTLTriggerInInverted.Name = "btnSetTTLTriggerInInverted";
            this.btnSetTTLTriggerInInverted.Size = new System.Drawing.Size(141, 23);
            this.btnSetTTLTriggerInInverted.Text = "SetTTLTriggerInInverted";
            this.btnSetTTLTriggerInInverted.Click += new System.EventHandler(this.btnSetTTLTriggerInInverted_Click);
            // 
            // cboSetTTLTriggerInEnabled
            // 
            this.cboSetTTLTriggerInEnabled.Items.AddRange(new object[] { "ST_OFF", "ST_ON" });
            this.cboSetTTLTriggerInEnabled.Location = new System.Drawing.Point(153, 14);
            this.cboSetTTLTriggerInEnabled.Name = "cboSetTTLTriggerInEnabled";
            this.cboSetTTLTriggerInEnabled.Size = new System.Drawing.Size(92, 21);
            // 
            // lblSetTTLTriggerInEnabled
            // 
            this.lblSetTTLTriggerInEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblSetTTLTriggerInEnabled.Location = new System.Drawing.Point(251, 13);
            this.lblSetTTLTriggerInEnabled.Name = "lblSetTTLTriggerInEnabled";
            this.lblSetTTLTriggerInEnabled.Size = new System.Drawing.Size(92, 23);
            this.lblSetTTLTriggerInEnabled.Text = "-";
            // 
            // lblGetTTLTriggerInEnabled
            // 
            this.lblGetTTLTriggerInEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetTTLTriggerInEnabled.Location = new System.Drawing.Point(153, 42);
            this.lblGetTTLTriggerInEnabled.Name = "lblGetTTLTriggerInEnabled";
            this.lblGetTTLTriggerInEnabled.Size = new System.Drawing.Size(190, 23);
            this.lblGetTTLTriggerInEnabled.Text = "-";
            // 
            // btnGetTTLTriggerInEnabled
            // 
            this.btnGetTTLTriggerInEnabled.Location = new System.Drawing.Point(6, 42);
            this.btnGetTTLTriggerInEnabled.Name = "btnGetTTLTriggerInEnabled";
            this.btnGetTTLTriggerInEnabled.Size = new System.Drawing.Size(141, 23);
            this.btnGetTTLTriggerInEnabled.Text = "GetTTLTriggerInEnabled";
            this.btnGetTTLTriggerInEnabled.Click += new System.EventHandler(this.btnGetTTLTriggerInEnabled_Click);
            // 
            // btnSetTTLTriggerInEnabled
            // 
            this.btnSetTTLTriggerInEnabled.Location = new System.Drawing.Point(6, 13);
            this.btnSetTTLTriggerInEnabled.Name = "btnSetTTLTriggerInEnabled";
            this.btnSetTTLTriggerInEnabled.Size = new System.Drawing.Size(141, 23);
            this.btnSetTTLTriggerInEnabled.Text = "SetTTLTriggerInEnabled";
            this.btnSetTTLTriggerInEnabled.Click += new System.EventHandler(this.btnSetTTLTriggerInEnabled_Click);
            // 
            // tabRecorderOut
            // 
            this.tabRecorderOut.Controls.Add(this.cboSetRecorderOutEnabled);
            this.tabRecorderOut.Controls.Add(this.lblSetRecorderOutEnabled);
            this.tabRecorderOut.Controls.Add(this.lblGetRecorderOutEnabled);
            this.tabRecorderOut.Controls.Add(this.btnGetRecorderOutEnabled);
            this.tabRecorderOut.Controls.Add(this.btnSetRecorderOutEnabled);
            this.tabRecorderOut.Controls.Add(this.udSetRecorderOutSetup_One);
            this.tabRecorderOut.Controls.Add(this.label8);
            this.tabRecorderOut.Controls.Add(this.btnGetRecorderOutSetup);
            this.tabRecorderOut.Controls.Add(this.lblGetRecorderOutSetup);
            this.tabRecorderOut.Controls.Add(this.btnSetRecorderOutSetup);
            this.tabRecorderOut.Controls.Add(this.lblSetRecorderOutSetup);
            this.tabRecorderOut.Controls.Add(this.udSetRecorderOutSetup_Zero);
            this.tabRecorderOut.Controls.Add(this.label7);
            this.tabRecorderOut.Name = "tabRecorderOut";
            this.tabRecorderOut.Text = "Recorder Out";
            // 
            // cboSetRecorderOutEnabled
            // 
            this.cboSetRecorderOutEnabled.Items.AddRange(new object[] { "ST_OFF", "ST_ON" });
            this.cboSetRecorderOutEnabled.Location = new System.Drawing.Point(153, 81);
            this.cboSetRecorderOutEnabled.Name = "cboSetRecorderOutEnabled";
            this.cboSetRecorderOutEnabled.Size = new System.Drawing.Size(92, 21);
            // 
            // lblSetRecorderOutEnabled
            // 
            this.lblSetRecorderOutEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblSetRecorderOutEnabled.Location = new System.Drawing.Point(251, 80);
            this.lblSetRecorderOutEnabled.Name = "lblSetRecorderOutEnabled";
            this.lblSetRecorderOutEnabled.Size = new System.Drawing.Size(92, 23);
            this.lblSetRecorderOutEnabled.Text = "-";
            // 
            // lblGetRecorderOutEnabled
            // 
            this.lblGetRecorderOutEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetRecorderOutEnabled.Location = new System.Drawing.Point(153, 108);
            this.lblGetRecorderOutEnabled.Name = "lblGetRecorderOutEnabled";
            this.lblGetRecorderOutEnabled.Size = new System.Drawing.Size(190, 23);
            this.lblGetRecorderOutEnabled.Text = "-";
            // 
            // btnGetRecorderOutEnabled
            // 
            this.btnGetRecorderOutEnabled.Location = new System.Drawing.Point(6, 106);
            this.btnGetRecorderOutEnabled.Name = "btnGetRecorderOutEnabled";
            this.btnGetRecorderOutEnabled.Size = new System.Drawing.Size(141, 23);
            this.btnGetRecorderOutEnabled.Text = "GetRecorderOutEnabled";
            this.btnGetRecorderOutEnabled.Click += new System.EventHandler(this.btnGetRecorderOutEnabled_Click);
            // 
            // btnSetRecorderOutEnabled
            // 
            this.btnSetRecorderOutEnabled.Location = new System.Drawing.Point(6, 80);
            this.btnSetRecorderOutEnabled.Name = "btnSetRecorderOutEnabled";
            this.btnSetRecorderOutEnabled.Size = new System.Drawing.Size(141, 23);
            this.btnSetRecorderOutEnabled.Text = "SetRecorderOutEnabled";
            this.btnSetRecorderOutEnabled.Click += new System.EventHandler(this.btnSetRecorderOutEnabled_Click);
            // 
            // udSetRecorderOutSetup_One
            // 
            this.udSetRecorderOutSetup_One.DecimalPlaces = 1;
            this.udSetRecorderOutSetup_One.Increment = new decimal(new int[] { 5, 0, 0, 65536 });
            this.udSetRecorderOutSetup_One.Location = new System.Drawing.Point(238, 22);
            this.udSetRecorderOutSetup_One.Maximum = new decimal(new int[] { 200, 0, 0, 0 });
            this.udSetRecorderOutSetup_One.Minimum = new decimal(new int[] { 200, 0, 0, -2147483648 });
            this.udSetRecorderOutSetup_One.Name = "udSetRecorderOutSetup_One";
            this.udSetRecorderOutSetup_One.Size = new System.Drawing.Size(79, 20);
            // 
            // label8
            // 
            this.label8.AutoSize = true;
            this.label8.Location = new System.Drawing.Point(248, 6);
            this.label8.Name = "label8";
            this.label8.Size = new System.Drawing.Size(61, 13);
            this.label8.Text = "1.0 V Level";
            // 
            // btnGetRecorderOutSetup
            // 
            this.btnGetRecorderOutSetup.Location = new System.Drawing.Point(6, 50);
            this.btnGetRecorderOutSetup.Name = "btnGetRecorderOutSetup";
            this.btnGetRecorderOutSetup.Size = new System.Drawing.Size(141, 24);
            this.btnGetRecorderOutSetup.Text = "GetRecorderOutSetup";
            this.btnGetRecorderOutSetup.Click += new System.EventHandler(this.btnGetRecorderOutSetup_Click);
            // 
            // lblGetRecorderOutSetup
            // 
            this.lblGetRecorderOutSetup.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetRecorderOutSetup.Location = new System.Drawing.Point(153, 50);
            this.lblGetRecorderOutSetup.Name = "lblGetRecorderOutSetup";
            this.lblGetRecorderOutSetup.Size = new System.Drawing.Size(273, 24);
            // 
            // btnSetRecorderOutSetup
            // 
            this.btnSetRecorderOutSetup.Location = new System.Drawing.Point(6, 20);
            this.btnSetRecorderOutSetup.Name = "btnSetRecorderOutSetup";
            this.btnSetRecorderOutSetup.Size = new System.Drawing.Size(141, 24);
            this.btnSetRecorderOutSetup.Text = "SetRecorderOutSetup";
            this.btnSetRecorderOutSetup.Click += new System.EventHandler(this.btnSetRecorderOutSetup_Click);
            // 
            // lblSetRecorderOutSetup
            // 
            this.lblSetRecorderOutSetup.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblSetRecorderOutSetup.Location = new System.Drawing.Point(323, 20);
            this.lblSetRecorderOutSetup.Name = "lblSetRecorderOutSetup";
            this.lblSetRecorderOutSetup.Size = new System.Drawing.Size(103, 24);
            // 
            // udSetRecorderOutSetup_Zero
            // 
            this.udSetRecorderOutSetup_Zero.DecimalPlaces = 1;
            this.udSetRecorderOutSetup_Zero.Increment = new decimal(new int[] { 5, 0, 0, 65536 });
            this.udSetRecorderOutSetup_Zero.Location = new System.Drawing.Point(153, 22);
            this.udSetRecorderOutSetup_Zero.Maximum = new decimal(new int[] { 200, 0, 0, 0 });
            this.udSetRecorderOutSetup_Zero.Minimum = new decimal(new int[] { 200, 0, 0, -2147483648 });
            this.udSetRecorderOutSetup_Zero.Name = "udSetRecorderOutSetup_Zero";
            this.udSetRecorderOutSetup_Zero.Size = new System.Drawing.Size(79, 20);
            // 
            // label7
            // 
            this.label7.AutoSize = true;
            this.label7.Location = new System.Drawing.Point(160, 6);
            this.label7.Name = "label7";
            this.label7.Size = new System.Drawing.Size(63, 13);
            this.label7.Text = "O.0 V Level";
            // 
            // tmrLB_MeasureCW
            // 
            this.tmrLB_MeasureCW.Interval = 250;
            this.tmrLB_MeasureCW.Tick += new System.EventHandler(this.tmrLB_MeasureCW_Tick);
            // 
            // tmrLB_MeasurePulse
            // 
            this.tmrLB_MeasurePulse.Interval = 250;
            this.tmrLB_MeasurePulse.Tick += new System.EventHandler(this.tmrLB_MeasurePulse_Tick);
            // 
            // tmrDiagCW
            // 
            this.tmrDiagCW.Tick += new System.EventHandler(this.tmrDiagCW_Tick);
            // 
            // tmrContSweep
            // 
            this.tmrContSweep.Tick += new System.EventHandler(this.tmrContSweep_Tick);
            // 
            // tabPPSetup
            // 
            this.tabPPSetup.Controls.Add(this.btnPPInitializeSensor_Addr);
            this.tabPPSetup.Controls.Add(this.lblPPInitializeSensor_Addr);
            this.tabPPSetup.Controls.Add(this.btnPP_GetTraceLength);
            this.tabPPSetup.Controls.Add(this.lblPP_GetTraceLength);
            this.tabPPSetup.Controls.Add(this.btnPP_SetSweepTime);
            this.tabPPSetup.Controls.Add(this.cboSetSweepTime);
            this.tabPPSetup.Controls.Add(this.lblSetSweepTime);
            this.tabPPSetup.Controls.Add(this.btnGetSweepTime);
            this.tabPPSetup.Controls.Add(this.lblGetSweepTime);
            this.tabPPSetup.Controls.Add(this.btnPP_SetSweepDelay);
            this.tabPPSetup.Controls.Add(this.udPP_SetSweepDelay_Delay);
            this.tabPPSetup.Controls.Add(this.lblPP_SetSweepDelay);
            this.tabPPSetup.Controls.Add(this.btnPP_GetSweepDelay);
            this.tabPPSetup.Controls.Add(this.lblPP_GetSweepDelay);
            this.tabPPSetup.Controls.Add(this.btnSetSweepDelayMode);
            this.tabPPSetup.Controls.Add(this.cboSetSweepDelayMode);
            this.tabPPSetup.Controls.Add(this.lblSetSweepDelayMode);
            this.tabPPSetup.Controls.Add(this.btnGetSweepDelayMode);
            this.tabPPSetup.Controls.Add(this.lblGetSweepDelayMode);
            this.tabPPSetup.Controls.Add(this.btnPP_SetTraceAvgs);
            this.tabPPSetup.Controls.Add(this.udPP_SetTraceAvgs_Avgs);
            this.tabPPSetup.Controls.Add(this.lblPP_SetTraceAvgs);
            this.tabPPSetup.Controls.Add(this.btnPP_GetTraceAvgs);
            this.tabPPSetup.Controls.Add(this.lblPP_GetTraceAvgs);
            this.tabPPSetup.Controls.Add(this.btnPP_SetAvgMode);
            this.tabPPSetup.Controls.Add(this.cboPP_SetAvgMode);
            this.tabPPSetup.Controls.Add(this.lblPP_SetAvgMode);
            this.tabPPSetup.Controls.Add(this.btnPP_GetAvgMode);
            this.tabPPSetup.Controls.Add(this.lblPP_GetAvgMode);
            this.tabPPSetup.Controls.Add(this.btnPP_SetTriggerLevel);
            this.tabPPSetup.Controls.Add(this.udPP_SetTriggerLevel_Level);
            this.tabPPSetup.Controls.Add(this.lblPP_SetTriggerLevel);
            this.tabPPSetup.Controls.Add(this.btnPP_GetTriggerLevel);
            this.tabPPSetup.Controls.Add(this.lblPP_GetTriggerLevel);
            this.tabPPSetup.Controls.Add(this.btnPP_SetTriggerSoure);
            this.tabPPSetup.Controls.Add(this.cboPP_SetTriggerSoure);
            this.tabPPSetup.Controls.Add(this.lblPP_SetTriggerSoure);
            this.tabPPSetup.Controls.Add(this.btnPP_GetTriggerSoure);
            this.tabPPSetup.Controls.Add(this.lblPP_GetTriggerSoure);
            this.tabPPSetup.Controls.Add(this.btnPP_SetFilter);
            this.tabPPSetup.Controls.Add(this.cboPP_SetFilter);
            this.tabPPSetup.Controls.Add(this.lblPP_SetFilter);
            this.tabPPSetup.Controls.Add(this.btnPP_GetFilter);
            this.tabPPSetup.Controls.Add(this.lblPP_GetFilter);
            this.tabPPSetup.Controls.Add(this.btnPP_SetPoles);
            this.tabPPSetup.Controls.Add(this.cboPP_SetPoles);
            this.tabPPSetup.Controls.Add(this.lblPP_SetPoles);
            this.tabPPSetup.Controls.Add(this.btnPP_GetPoles);
            this.tabPPSetup.Controls.Add(this.lblPP_GetPoles);
            this.tabPPSetup.Controls.Add(this.btnPP_SetTriggerOut);
            this.tabPPSetup.Controls.Add(this.cboPP_SetTriggerOut);
            this.tabPPSetup.Controls.Add(this.lblPP_SetTriggerOut);
            this.tabPPSetup.Controls.Add(this.btnPP_GetTriggerOut);
            this.tabPPSetup.Controls.Add(this.lblPP_GetTriggerOut);
            this.tabPPSetup.Controls.Add(this.btnPP_SetTimeOut);
            this.tabPPSetup.Controls.Add(this.udPP_SetTimeOut);
            this.tabPPSetup.Controls.Add(this.lblPP_SetTimeOut);
            this.tabPPSetup.Controls.Add(this.btnPP_GetTimeOut);
            this.tabPPSetup.Controls.Add(this.lblPP_GetTimeOut);
            this.tabPPSetup.Name = "tabPPSetup";
            this.tabPPSetup.Text = "PP Setup";
            // 
            // btnPPInitializeSensor_Addr
            // 
            this.btnPPInitializeSensor_Addr.Location = new System.Drawing.Point(6, 6);
            this.btnPPInitializeSensor_Addr.Name = "btnPPInitializeSensor_Addr";
            this.btnPPInitializeSensor_Addr.Size = new System.Drawing.Size(141, 23);
            this.btnPPInitializeSensor_Addr.Text = "LB_InitializeSensor_Addr";
            this.btnPPInitializeSensor_Addr.Click += new System.EventHandler(this.btnPPInitializeSensor_Addr_Click);
            // 
            // lblPPInitializeSensor_Addr
            // 
            this.lblPPInitializeSensor_Addr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPPInitializeSensor_Addr.Location = new System.Drawing.Point(153, 7);
            this.lblPPInitializeSensor_Addr.Name = "lblPPInitializeSensor_Addr";
            this.lblPPInitializeSensor_Addr.Size = new System.Drawing.Size(226, 20);
            // 
            // btnPP_GetTraceLength
            // 
            this.btnPP_GetTraceLength.Location = new System.Drawing.Point(445, 6);
            this.btnPP_GetTraceLength.Name = "btnPP_GetTraceLength";
            this.btnPP_GetTraceLength.Size = new System.Drawing.Size(141, 23);
            this.btnPP_GetTraceLength.Text = "PP_GetTraceLength";
            this.btnPP_GetTraceLength.Click += new System.EventHandler(this.btnPP_GetTraceLength_Click);
            // 
            // lblPP_GetTraceLength
            // 
            this.lblPP_GetTraceLength.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetTraceLength.Location = new System.Drawing.Point(592, 7);
            this.lblPP_GetTraceLength.Name = "lblPP_GetTraceLength";
            this.lblPP_GetTraceLength.Size = new System.Drawing.Size(200, 20);
            // 
            // btnPP_SetSweepTime
            // 
            this.btnPP_SetSweepTime.Location = new System.Drawing.Point(6, 41);
            this.btnPP_SetSweepTime.Name = "btnPP_SetSweepTime";
            this.btnPP_SetSweepTime.Size = new System.Drawing.Size(141, 23);
            this.btnPP_SetSweepTime.Text = "PP_SetSweepTime";
            this.btnPP_SetSweepTime.Click += new System.EventHandler(this.btnPP_SetSweepTime_Click);
            // 
            // cboSetSweepTime
            // 
            this.cboSetSweepTime.Items.AddRange(new object[] { "10", "20", "50", "100", "200", "500", "1000", "2000", "5000", "10000" });
            this.cboSetSweepTime.Location = new System.Drawing.Point(153, 42);
            this.cboSetSweepTime.Name = "cboSetSweepTime";
            this.cboSetSweepTime.Size = new System.Drawing.Size(100, 21);
            // 
            // lblSetSweepTime
            // 
            this.lblSetSweepTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblSetSweepTime.Location = new System.Drawing.Point(259, 42);
            this.lblSetSweepTime.Name = "lblSetSweepTime";
            this.lblSetSweepTime.Size = new System.Drawing.Size(120, 20);
            // 
            // btnGetSweepTime
            // 
            this.btnGetSweepTime.Location = new System.Drawing.Point(445, 41);
            this.btnGetSweepTime.Name = "btnGetSweepTime";
            this.btnGetSweepTime.Size = new System.Drawing.Size(141, 23);
            this.btnGetSweepTime.Text = "PP_GetSweepTime";
            this.btnGetSweepTime.Click += new System.EventHandler(this.btnGetSweepTime_Click);
            // 
            // lblGetSweepTime
            // 
            this.lblGetSweepTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetSweepTime.Location = new System.Drawing.Point(592, 42);
            this.lblGetSweepTime.Name = "lblGetSweepTime";
            this.lblGetSweepTime.Size = new System.Drawing.Size(200, 20);
            // 
            // btnPP_SetSweepDelay
            // 
            this.btnPP_SetSweepDelay.Location = new System.Drawing.Point(6, 72);
            this.btnPP_SetSweepDelay.Name = "btnPP_SetSweepDelay";
            this.btnPP_SetSweepDelay.Size = new System.Drawing.Size(141, 23);
            this.btnPP_SetSweepDelay.Text = "PP_SetSweepDelay";
            this.btnPP_SetSweepDelay.Click += new System.EventHandler(this.btnPP_SetSweepDelay_Click);
            // 
            // udPP_SetSweepDelay_Delay
            // 
            this.udPP_SetSweepDelay_Delay.Location = new System.Drawing.Point(153, 73);
            this.udPP_SetSweepDelay_Delay.Maximum = new decimal(new int[] { 10000, 0, 0, 0 });
            this.udPP_SetSweepDelay_Delay.Name = "udPP_SetSweepDelay_Delay";
            this.udPP_SetSweepDelay_Delay.Size = new System.Drawing.Size(100, 20);
            // 
            // lblPP_SetSweepDelay
            // 
            this.lblPP_SetSweepDelay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_SetSweepDelay.Location = new System.Drawing.Point(259, 73);
            this.lblPP_SetSweepDelay.Name = "lblPP_SetSweepDelay";
            this.lblPP_SetSweepDelay.Size = new System.Drawing.Size(120, 20);
            // 
            // btnPP_GetSweepDelay
            // 
            this.btnPP_GetSweepDelay.Location = new System.Drawing.Point(445, 72);
            this.btnPP_GetSweepDelay.Name = "btnPP_GetSweepDelay";
            this.btnPP_GetSweepDelay.Size = new System.Drawing.Size(141, 23);
            this.btnPP_GetSweepDelay.Text = "PP_GetSweepDelay";
            this.btnPP_GetSweepDelay.Click += new System.EventHandler(this.btnPP_GetSweepDelay_Click);
            // 
            // lblPP_GetSweepDelay
            // 
            this.lblPP_GetSweepDelay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetSweepDelay.Location = new System.Drawing.Point(592, 73);
            this.lblPP_GetSweepDelay.Name = "lblPP_GetSweepDelay";
            this.lblPP_GetSweepDelay.Size = new System.Drawing.Size(200, 20);
            // 
            // btnSetSweepDelayMode
            // 
            this.btnSetSweepDelayMode.Location = new System.Drawing.Point(6, 103);
            this.btnSetSweepDelayMode.Name = "btnSetSweepDelayMode";
            this.btnSetSweepDelayMode.Size = new System.Drawing.Size(141, 23);
            this.btnSetSweepDelayMode.Text = "PP_SetSweepDelayMode";
            this.btnSetSweepDelayMode.Click += new System.EventHandler(this.btnSetSweepDelayMode_Click);
            // 
            // cboSetSweepDelayMode
            // 
            this.cboSetSweepDelayMode.Items.AddRange(new object[] { "OFF", "ON" });
            this.cboSetSweepDelayMode.Location = new System.Drawing.Point(153, 104);
            this.cboSetSweepDelayMode.Name = "cboSetSweepDelayMode";
            this.cboSetSweepDelayMode.Size = new System.Drawing.Size(100, 21);
            // 
            // lblSetSweepDelayMode
            // 
            this.lblSetSweepDelayMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblSetSweepDelayMode.Location = new System.Drawing.Point(259, 104);
            this.lblSetSweepDelayMode.Name = "lblSetSweepDelayMode";
            this.lblSetSweepDelayMode.Size = new System.Drawing.Size(120, 20);
            // 
            // btnGetSweepDelayMode
            // 
            this.btnGetSweepDelayMode.Location = new System.Drawing.Point(445, 103);
            this.btnGetSweepDelayMode.Name = "btnGetSweepDelayMode";
            this.btnGetSweepDelayMode.Size = new System.Drawing.Size(141, 23);
            this.btnGetSweepDelayMode.Text = "PP_GetSweepDelayMode";
            this.btnGetSweepDelayMode.Click += new System.EventHandler(this.btnGetSweepDelayMode_Click);
            // 
            // lblGetSweepDelayMode
            // 
            this.lblGetSweepDelayMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetSweepDelayMode.Location = new System.Drawing.Point(592, 104);
            this.lblGetSweepDelayMode.Name = "lblGetSweepDelayMode";
            this.lblGetSweepDelayMode.Size = new System.Drawing.Size(200, 20);
            // 
            // btnPP_SetTraceAvgs
            // 
            this.btnPP_SetTraceAvgs.Location = new System.Drawing.Point(6, 134);
            this.btnPP_SetTraceAvgs.Name = "btnPP_SetTraceAvgs";
            this.btnPP_SetTraceAvgs.Size = new System.Drawing.Size(141, 23);
            this.btnPP_SetTraceAvgs.Text = "PP_SetTraceAvgs";
            this.btnPP_SetTraceAvgs.Click += new System.EventHandler(this.btnPP_SetTraceAvgs_Click);
            // 
            // udPP_SetTraceAvgs_Avgs
            // 
            this.udPP_SetTraceAvgs_Avgs.Location = new System.Drawing.Point(153, 135);
            this.udPP_SetTraceAvgs_Avgs.Maximum = new decimal(new int[] { 10000, 0, 0, 0 });
            this.udPP_SetTraceAvgs_Avgs.Minimum = new decimal(new int[] { 1, 0, 0, 0 });
            this.udPP_SetTraceAvgs_Avgs.Name = "udPP_SetTraceAvgs_Avgs";
            this.udPP_SetTraceAvgs_Avgs.Size = new System.Drawing.Size(100, 20);
            this.udPP_SetTraceAvgs_Avgs.Value = new decimal(new int[] { 1, 0, 0, 0 });
            // 
            // lblPP_SetTraceAvgs
            // 
            this.lblPP_SetTraceAvgs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_SetTraceAvgs.Location = new System.Drawing.Point(259, 135);
            this.lblPP_SetTraceAvgs.Name = "lblPP_SetTraceAvgs";
            this.lblPP_SetTraceAvgs.Size = new System.Drawing.Size(120, 20);
            // 
            // btnPP_GetTraceAvgs
            // 
            this.btnPP_GetTraceAvgs.Location = new System.Drawing.Point(445, 134);
            this.btnPP_GetTraceAvgs.Name = "btnPP_GetTraceAvgs";
            this.btnPP_GetTraceAvgs.Size = new System.Drawing.Size(141, 23);
            this.btnPP_GetTraceAvgs.Text = "PP_GetTraceAvgs";
            this.btnPP_GetTraceAvgs.Click += new System.EventHandler(this.btnPP_GetTraceAvgs_Click);
            // 
            // lblPP_GetTraceAvgs
            // 
            this.lblPP_GetTraceAvgs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetTraceAvgs.Location = new System.Drawing.Point(592, 135);
            this.lblPP_GetTraceAvgs.Name = "lblPP_GetTraceAvgs";
            this.lblPP_GetTraceAvgs.Size = new System.Drawing.Size(200, 20);
            // 
            // btnPP_SetAvgMode
            // 
            this.btnPP_SetAvgMode.Location = new System.Drawing.Point(6, 165);
            this.btnPP_SetAvgMode.Name = "btnPP_SetAvgMode";
            this.btnPP_SetAvgMode.Size = new System.Drawing.Size(141, 23);
            this.btnPP_SetAvgMode.Text = "PP_SetAvgMode";
            this.btnPP_SetAvgMode.Click += new System.EventHandler(this.btnPP_SetAvgMode_Click);
            // 
            // cboPP_SetAvgMode
            // 
            this.cboPP_SetAvgMode.Items.AddRange(new object[] { "AVG_OFF", "AVG_LINEAR", "AVG_EXPONENTIAL" });
            this.cboPP_SetAvgMode.Location = new System.Drawing.Point(153, 166);
            this.cboPP_SetAvgMode.Name = "cboPP_SetAvgMode";
            this.cboPP_SetAvgMode.Size = new System.Drawing.Size(160, 21);
            // 
            // lblPP_SetAvgMode
            // 
            this.lblPP_SetAvgMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_SetAvgMode.Location = new System.Drawing.Point(319, 166);
            this.lblPP_SetAvgMode.Name = "lblPP_SetAvgMode";
            this.lblPP_SetAvgMode.Size = new System.Drawing.Size(120, 20);
            // 
            // btnPP_GetAvgMode
            // 
            this.btnPP_GetAvgMode.Location = new System.Drawing.Point(445, 165);
            this.btnPP_GetAvgMode.Name = "btnPP_GetAvgMode";
            this.btnPP_GetAvgMode.Size = new System.Drawing.Size(141, 23);
            this.btnPP_GetAvgMode.Text = "PP_GetAvgMode";
            this.btnPP_GetAvgMode.Click += new System.EventHandler(this.btnPP_GetAvgMode_Click);
            // 
            // lblPP_GetAvgMode
            // 
            this.lblPP_GetAvgMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetAvgMode.Location = new System.Drawing.Point(592, 166);
            this.lblPP_GetAvgMode.Name = "lblPP_GetAvgMode";
            this.lblPP_GetAvgMode.Size = new System.Drawing.Size(200, 20);
            // 
            // btnPP_SetTriggerLevel
            // 
            this.btnPP_SetTriggerLevel.Location = new System.Drawing.Point(6, 196);
            this.btnPP_SetTriggerLevel.Name = "btnPP_SetTriggerLevel";
            this.btnPP_SetTriggerLevel.Size = new System.Drawing.Size(141, 23);
            this.btnPP_SetTriggerLevel.Text = "PP_SetTriggerLevel";
            this.btnPP_SetTriggerLevel.Click += new System.EventHandler(this.btnPP_SetTriggerLevel_Click);
            // 
            // udPP_SetTriggerLevel_Level
            // 
            this.udPP_SetTriggerLevel_Level.DecimalPlaces = 2;
            this.udPP_SetTriggerLevel_Level.Increment = new decimal(new int[] { 1, 0, 0, 65536 });
            this.udPP_SetTriggerLevel_Level.Location = new System.Drawing.Point(153, 197);
            this.udPP_SetTriggerLevel_Level.Maximum = new decimal(new int[] { 30, 0, 0, 0 });
            this.udPP_SetTriggerLevel_Level.Minimum = new decimal(new int[] { 100, 0, 0, -2147483648 });
            this.udPP_SetTriggerLevel_Level.Name = "udPP_SetTriggerLevel_Level";
            this.udPP_SetTriggerLevel_Level.Size = new System.Drawing.Size(100, 20);
            this.udPP_SetTriggerLevel_Level.Value = new decimal(new int[] { 20, 0, 0, -2147483648 });
            // 
            // lblPP_SetTriggerLevel
            // 
            this.lblPP_SetTriggerLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_SetTriggerLevel.Location = new System.Drawing.Point(259, 197);
            this.lblPP_SetTriggerLevel.Name = "lblPP_SetTriggerLevel";
            this.lblPP_SetTriggerLevel.Size = new System.Drawing.Size(120, 20);
            // 
            // btnPP_GetTriggerLevel
            // 
            this.btnPP_GetTriggerLevel.Location = new System.Drawing.Point(445, 196);
            this.btnPP_GetTriggerLevel.Name = "btnPP_GetTriggerLevel";
            this.btnPP_GetTriggerLevel.Size = new System.Drawing.Size(141, 23);
            this.btnPP_GetTriggerLevel.Text = "PP_GetTriggerLevel";
            this.btnPP_GetTriggerLevel.Click += new System.EventHandler(this.btnPP_GetTriggerLevel_Click);
            // 
            // lblPP_GetTriggerLevel
            // 
            this.lblPP_GetTriggerLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetTriggerLevel.Location = new System.Drawing.Point(592, 197);
            this.lblPP_GetTriggerLevel.Name = "lblPP_GetTriggerLevel";
            this.lblPP_GetTriggerLevel.Size = new System.Drawing.Size(200, 20);
            // 
            // btnPP_SetTriggerSoure
            // 
            this.btnPP_SetTriggerSoure.Location = new System.Drawing.Point(6, 227);
            this.btnPP_SetTriggerSoure.Name = "btnPP_SetTriggerSoure";
            this.btnPP_SetTriggerSoure.Size = new System.Drawing.Size(141, 23);
            this.btnPP_SetTriggerSoure.Text = "PP_SetTriggerSource";
            this.btnPP_SetTriggerSoure.Click += new System.EventHandler(this.btnPP_SetTriggerSoure_Click);
            // 
            // cboPP_SetTriggerSoure
            // 
            this.cboPP_SetTriggerSoure.Items.AddRange(new object[] { "INT_AUTO_LEVEL", "INT_LEVEL", "EXT_TTL" });
            this.cboPP_SetTriggerSoure.Location = new System.Drawing.Point(153, 228);
            this.cboPP_SetTriggerSoure.Name = "cboPP_SetTriggerSoure";
            this.cboPP_SetTriggerSoure.Size = new System.Drawing.Size(160, 21);
            // 
            // lblPP_SetTriggerSoure
            // 
            this.lblPP_SetTriggerSoure.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_SetTriggerSoure.Location = new System.Drawing.Point(319, 228);
            this.lblPP_SetTriggerSoure.Name = "lblPP_SetTriggerSoure";
            this.lblPP_SetTriggerSoure.Size = new System.Drawing.Size(120, 20);
            // 
            // btnPP_GetTriggerSoure
            // 
            this.btnPP_GetTriggerSoure.Location = new System.Drawing.Point(445, 227);
            this.btnPP_GetTriggerSoure.Name = "btnPP_GetTriggerSoure";
            this.btnPP_GetTriggerSoure.Size = new System.Drawing.Size(141, 23);
            this.btnPP_GetTriggerSoure.Text = "PP_GetTriggerSource";
            this.btnPP_GetTriggerSoure.Click += new System.EventHandler(this.btnPP_GetTriggerSoure_Click);
            // 
            // lblPP_GetTriggerSoure
            // 
            this.lblPP_GetTriggerSoure.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetTriggerSoure.Location = new System.Drawing.Point(592, 228);
            this.lblPP_GetTriggerSoure.Name = "lblPP_GetTriggerSoure";
            this.lblPP_GetTriggerSoure.Size = new System.Drawing.Size(200, 20);
            // 
            // btnPP_SetFilter
            // 
            this.btnPP_SetFilter.Location = new System.Drawing.Point(6, 258);
            this.btnPP_SetFilter.Name = "btnPP_SetFilter";
            this.btnPP_SetFilter.Size = new System.Drawing.Size(141, 23);
            this.btnPP_SetFilter.Text = "PP_SetFilter";
            this.btnPP_SetFilter.Click += new System.EventHandler(this.btnPP_SetFilter_Click);
            // 
            // cboPP_SetFilter
            // 
            this.cboPP_SetFilter.Items.AddRange(new object[] { "FLT_100KHZ", "FLT_300KHZ", "FLT_1MHZ", "FLT_3MHZ", "FLT_10MHZ" });
            this.cboPP_SetFilter.Location = new System.Drawing.Point(153, 259);
            this.cboPP_SetFilter.Name = "cboPP_SetFilter";
            this.cboPP_SetFilter.Size = new System.Drawing.Size(100, 21);
            // 
            // lblPP_SetFilter
            // 
            this.lblPP_SetFilter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_SetFilter.Location = new System.Drawing.Point(259, 259);
            this.lblPP_SetFilter.Name = "lblPP_SetFilter";
            this.lblPP_SetFilter.Size = new System.Drawing.Size(120, 20);
            // 
            // btnPP_GetFilter
            // 
            this.btnPP_GetFilter.Location = new System.Drawing.Point(445, 258);
            this.btnPP_GetFilter.Name = "btnPP_GetFilter";
            this.btnPP_GetFilter.Size = new System.Drawing.Size(141, 23);
            this.btnPP_GetFilter.Text = "PP_GetFilter";
            this.btnPP_GetFilter.Click += new System.EventHandler(this.btnPP_GetFilter_Click);
            // 
            // lblPP_GetFilter
            // 
            this.lblPP_GetFilter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetFilter.Location = new System.Drawing.Point(592, 259);
            this.lblPP_GetFilter.Name = "lblPP_GetFilter";
            this.lblPP_GetFilter.Size = new System.Drawing.Size(200, 20);
            // 
            // btnPP_SetPoles
            // 
            this.btnPP_SetPoles.Location = new System.Drawing.Point(6, 289);
            this.btnPP_SetPoles.Name = "btnPP_SetPoles";
            this.btnPP_SetPoles.Size = new System.Drawing.Size(141, 23);
            this.btnPP_SetPoles.Text = "PP_SetPoles";
            this.btnPP_SetPoles.Click += new System.EventHandler(this.btnPP_SetPoles_Click);
            // 
            // cboPP_SetPoles
            // 
            this.cboPP_SetPoles.Items.AddRange(new object[] { "ONE_POLE", "TWO_POLES" });
            this.cboPP_SetPoles.Location = new System.Drawing.Point(153, 290);
            this.cboPP_SetPoles.Name = "cboPP_SetPoles";
            this.cboPP_SetPoles.Size = new System.Drawing.Size(100, 21);
            // 
            // lblPP_SetPoles
            // 
            this.lblPP_SetPoles.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_SetPoles.Location = new System.Drawing.Point(259, 290);
            this.lblPP_SetPoles.Name = "lblPP_SetPoles";
            this.lblPP_SetPoles.Size = new System.Drawing.Size(120, 20);
            // 
            // btnPP_GetPoles
            // 
            this.btnPP_GetPoles.Location = new System.Drawing.Point(445, 289);
            this.btnPP_GetPoles.Name = "btnPP_GetPoles";
            this.btnPP_GetPoles.Size = new System.Drawing.Size(141, 23);
            this.btnPP_GetPoles.Text = "PP_GetPoles";
            this.btnPP_GetPoles.Click += new System.EventHandler(this.btnPP_GetPoles_Click);
            // 
            // lblPP_GetPoles
            // 
            this.lblPP_GetPoles.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetPoles.Location = new System.Drawing.Point(592, 290);
            this.lblPP_GetPoles.Name = "lblPP_GetPoles";
            this.lblPP_GetPoles.Size = new System.Drawing.Size(200, 20);
            // 
            // btnPP_SetTriggerOut
            // 
            this.btnPP_SetTriggerOut.Location = new System.Drawing.Point(6, 320);
            this.btnPP_SetTriggerOut.Name = "btnPP_SetTriggerOut";
            this.btnPP_SetTriggerOut.Size = new System.Drawing.Size(141, 23);
            this.btnPP_SetTriggerOut.Text = "PP_SetTriggerOut";
            this.btnPP_SetTriggerOut.Click += new System.EventHandler(this.btnPP_SetTriggerOut_Click);
            // 
            // cboPP_SetTriggerOut
            // 
            this.cboPP_SetTriggerOut.Items.AddRange(new object[] { "TRG_OUT_DISABLED", "TRG_OUT_ON_TRIGGER", "TRG_OUT_DURING_SWEEP" });
            this.cboPP_SetTriggerOut.Location = new System.Drawing.Point(153, 321);
            this.cboPP_SetTriggerOut.Name = "cboPP_SetTriggerOut";
            this.cboPP_SetTriggerOut.Size = new System.Drawing.Size(160, 21);
            // 
            // lblPP_SetTriggerOut
            // 
            this.lblPP_SetTriggerOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_SetTriggerOut.Location = new System.Drawing.Point(319, 321);
            this.lblPP_SetTriggerOut.Name = "lblPP_SetTriggerOut";
            this.lblPP_SetTriggerOut.Size = new System.Drawing.Size(120, 20);
            // 
            // btnPP_GetTriggerOut
            // 
            this.btnPP_GetTriggerOut.Location = new System.Drawing.Point(445, 320);
            this.btnPP_GetTriggerOut.Name = "btnPP_GetTriggerOut";
            this.btnPP_GetTriggerOut.Size = new System.Drawing.Size(141, 23);
            this.btnPP_GetTriggerOut.Text = "PP_GetTriggerOut";
            this.btnPP_GetTriggerOut.Click += new System.EventHandler(this.btnPP_GetTriggerOut_Click);
            // 
            // lblPP_GetTriggerOut
            // 
            this.lblPP_GetTriggerOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetTriggerOut.Location = new System.Drawing.Point(592, 321);
            this.lblPP_GetTriggerOut.Name = "lblPP_GetTriggerOut";
            this.lblPP_GetTriggerOut.Size = new System.Drawing.Size(200, 20);
            // 
            // btnPP_SetTimeOut
            // 
            this.btnPP_SetTimeOut.Location = new System.Drawing.Point(6, 351);
            this.btnPP_SetTimeOut.Name = "btnPP_SetTimeOut";
            this.btnPP_SetTimeOut.Size = new System.Drawing.Size(141, 23);
            this.btnPP_SetTimeOut.Text = "PP_SetTimeOut";
            this.btnPP_SetTimeOut.Click += new System.EventHandler(this.btnPP_SetTimeOut_Click);
            // 
            // udPP_SetTimeOut
            // 
            this.udPP_SetTimeOut.Location = new System.Drawing.Point(153, 352);
            this.udPP_SetTimeOut.Maximum = new decimal(new int[] { 100000, 0, 0, 0 });
            this.udPP_SetTimeOut.Name = "udPP_SetTimeOut";
            this.udPP_SetTimeOut.Size = new System.Drawing.Size(100, 20);
            this.udPP_SetTimeOut.Value = new decimal(new int[] { 1000, 0, 0, 0 });
            // 
            // lblPP_SetTimeOut
            // 
            this.lblPP_SetTimeOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_SetTimeOut.Location = new System.Drawing.Point(259, 352);
            this.lblPP_SetTimeOut.Name = "lblPP_SetTimeOut";
            this.lblPP_SetTimeOut.Size = new System.Drawing.Size(120, 20);
            // 
            // btnPP_GetTimeOut
            // 
            this.btnPP_GetTimeOut.Location = new System.Drawing.Point(445, 351);
            this.btnPP_GetTimeOut.Name = "btnPP_GetTimeOut";
            this.btnPP_GetTimeOut.Size = new System.Drawing.Size(141, 23);
            this.btnPP_GetTimeOut.Text = "PP_GetTimeOut";
            this.btnPP_GetTimeOut.Click += new System.EventHandler(this.btnPP_GetTimeOut_Click);
            // 
            // lblPP_GetTimeOut
            // 
            this.lblPP_GetTimeOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetTimeOut.Location = new System.Drawing.Point(592, 352);
            this.lblPP_GetTimeOut.Name = "lblPP_GetTimeOut";
            this.lblPP_GetTimeOut.Size = new System.Drawing.Size(200, 20);
            // 
            // tabGetTrace
            // 
            this.tabGetTrace.Controls.Add(this.btnPP_GetTrace);
            this.tabGetTrace.Controls.Add(this.btnCopy);
            this.tabGetTrace.Controls.Add(this.lblPP_GetTrace);
            this.tabGetTrace.Controls.Add(this.btnPP_GetTraceLength_Tr);
            this.tabGetTrace.Controls.Add(this.lblPP_GetTraceLength_Tr);
            this.tabGetTrace.Controls.Add(this.btnPP_CurrTrace2AnalysisTrace);
            this.tabGetTrace.Controls.Add(this.lblPP_CurrTrace2AnalysisTrace);
            this.tabGetTrace.Controls.Add(this.btnPP_GetAnalysisTraceLength);
            this.tabGetTrace.Controls.Add(this.lblPP_GetAnalysisTraceLength);
            this.tabGetTrace.Controls.Add(this.lstPP_GetTrace);
            this.tabGetTrace.Name = "tabGetTrace";
            this.tabGetTrace.Text = "Get Trace";
            // 
            // btnPP_GetTrace
            // 
            this.btnPP_GetTrace.Location = new System.Drawing.Point(6, 6);
            this.btnPP_GetTrace.Name = "btnPP_GetTrace";
            this.btnPP_GetTrace.Size = new System.Drawing.Size(141, 23);
            this.btnPP_GetTrace.Text = "PP_GetTrace";
            this.btnPP_GetTrace.Click += new System.EventHandler(this.btnPP_GetTrace_Click);
            // 
            // btnCopy
            // 
            this.btnCopy.Location = new System.Drawing.Point(153, 6);
            this.btnCopy.Name = "btnCopy";
            this.btnCopy.Size = new System.Drawing.Size(141, 23);
            this.btnCopy.Text = "Copy to Clipboard";
            this.btnCopy.Click += new System.EventHandler(this.btnCopy_Click);
            // 
            // lblPP_GetTrace
            // 
            this.lblPP_GetTrace.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetTrace.Location = new System.Drawing.Point(6, 35);
            this.lblPP_GetTrace.Name = "lblPP_GetTrace";
            this.lblPP_GetTrace.Size = new System.Drawing.Size(480, 20);
            // 
            // btnPP_GetTraceLength_Tr
            // 
            this.btnPP_GetTraceLength_Tr.Location = new System.Drawing.Point(6, 66);
            this.btnPP_GetTraceLength_Tr.Name = "btnPP_GetTraceLength_Tr";
            this.btnPP_GetTraceLength_Tr.Size = new System.Drawing.Size(141, 23);
            this.btnPP_GetTraceLength_Tr.Text = "PP_GetTraceLength";
            this.btnPP_GetTraceLength_Tr.Click += new System.EventHandler(this.btnPP_GetTraceLength_Click);
            // 
            // lblPP_GetTraceLength_Tr
            // 
            this.lblPP_GetTraceLength_Tr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetTraceLength_Tr.Location = new System.Drawing.Point(153, 67);
            this.lblPP_GetTraceLength_Tr.Name = "lblPP_GetTraceLength_Tr";
            this.lblPP_GetTraceLength_Tr.Size = new System.Drawing.Size(200, 20);
            // 
            // btnPP_CurrTrace2AnalysisTrace
            // 
            this.btnPP_CurrTrace2AnalysisTrace.Location = new System.Drawing.Point(6, 97);
            this.btnPP_CurrTrace2AnalysisTrace.Name = "btnPP_CurrTrace2AnalysisTrace";
            this.btnPP_CurrTrace2AnalysisTrace.Size = new System.Drawing.Size(170, 23);
            this.btnPP_CurrTrace2AnalysisTrace.Text = "PP_CurrTrace2AnalysisTrace";
            this.btnPP_CurrTrace2AnalysisTrace.Click += new System.EventHandler(this.btnPP_CurrTrace2AnalysisTrace_Click);
            // 
            // lblPP_CurrTrace2AnalysisTrace
            // 
            this.lblPP_CurrTrace2AnalysisTrace.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_CurrTrace2AnalysisTrace.Location = new System.Drawing.Point(182, 98);
            this.lblPP_CurrTrace2AnalysisTrace.Name = "lblPP_CurrTrace2AnalysisTrace";
            this.lblPP_CurrTrace2AnalysisTrace.Size = new System.Drawing.Size(171, 20);
            // 
            // btnPP_GetAnalysisTraceLength
            // 
            this.btnPP_GetAnalysisTraceLength.Location = new System.Drawing.Point(6, 128);
            this.btnPP_GetAnalysisTraceLength.Name = "btnPP_GetAnalysisTraceLength";
            this.btnPP_GetAnalysisTraceLength.Size = new System.Drawing.Size(170, 23);
            this.btnPP_GetAnalysisTraceLength.Text = "PP_GetAnalysisTraceLength";
            this.btnPP_GetAnalysisTraceLength.Click += new System.EventHandler(this.btnPP_GetAnalysisTraceLength_Click);
            // 
            // lblPP_GetAnalysisTraceLength
            // 
            this.lblPP_GetAnalysisTraceLength.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetAnalysisTraceLength.Location = new System.Drawing.Point(182, 129);
            this.lblPP_GetAnalysisTraceLength.Name = "lblPP_GetAnalysisTraceLength";
            this.lblPP_GetAnalysisTraceLength.Size = new System.Drawing.Size(171, 20);
            // 
            // lstPP_GetTrace
            // 
            this.lstPP_GetTrace.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lstPP_GetTrace.IntegralHeight = false;
            this.lstPP_GetTrace.Location = new System.Drawing.Point(500, 6);
            this.lstPP_GetTrace.Name = "lstPP_GetTrace";
            this.lstPP_GetTrace.Size = new System.Drawing.Size(300, 420);
            // 
            // tabPPMarkers
            // 
            this.tabPPMarkers.Controls.Add(this.btnPP_CurrTrace2AnalysisTrace_Mrks);
            this.tabPPMarkers.Controls.Add(this.udPP_GetPeaks_Idx_PkCrit_Mkrs);
            this.tabPPMarkers.Controls.Add(this.udPP_GetPeaks_Idx_MeasThresh_Mkrs);
            this.tabPPMarkers.Controls.Add(this.lblPP_CurrTrace2AnalysisTrace_Mrks);
            this.tabPPMarkers.Controls.Add(this.btnPP_GetPeaks_Idx);
            this.tabPPMarkers.Controls.Add(this.btnPP_GetPeaksFromTr_Val);
            this.tabPPMarkers.Controls.Add(this.lstPP_GetPeaks_Idx);
            this.tabPPMarkers.Controls.Add(this.lstPP_GetPeaks_Val);
            this.tabPPMarkers.Controls.Add(this.lblPP_GetPeaks_Idx_Count);
            this.tabPPMarkers.Controls.Add(this.lblPP_GetPeaks_Val_Count);
            this.tabPPMarkers.Controls.Add(this.btnPP_GetPulseEdgesPosition);
            this.tabPPMarkers.Controls.Add(this.udPulseEdgesPos);
            this.tabPPMarkers.Controls.Add(this.lblPulseEdgesPos);
            this.tabPPMarkers.Controls.Add(this.btnPP_GetPulseEdgesTime);
            this.tabPPMarkers.Controls.Add(this.udPulseEdgesTime);
            this.tabPPMarkers.Controls.Add(this.lblPulseEdgesTime);
            this.tabPPMarkers.Controls.Add(this.udMkrIdx);
            this.tabPPMarkers.Controls.Add(this.btnPP_SetMarkerMode);
            this.tabPPMarkers.Controls.Add(this.cboPP_SetMarkerMode);
            this.tabPPMarkers.Controls.Add(this.lblPP_SetMarkerMode);
            this.tabPPMarkers.Controls.Add(this.btnPP_GetMarkerMode);
            this.tabPPMarkers.Controls.Add(this.lblPP_GetMarkerMode);
            this.tabPPMarkers.Controls.Add(this.btnPP_MarkerToPk);
            this.tabPPMarkers.Controls.Add(this.lblPP_MarkerToPk);
            this.tabPPMarkers.Controls.Add(this.btnPP_MarkerToLowestPk);
            this.tabPPMarkers.Controls.Add(this.lblPP_MarkerToLowestPk);
            this.tabPPMarkers.Controls.Add(this.btnPP_MarkerPkLower);
            this.tabPPMarkers.Controls.Add(this.lblPP_MarkerPkLower);
            this.tabPPMarkers.Controls.Add(this.btnPP_MarkerPkHigher);
            this.tabPPMarkers.Controls.Add(this.lblPP_MarkerPkHigher);
            this.tabPPMarkers.Controls.Add(this.btnPP_MarkerToFirstPk);
            this.tabPPMarkers.Controls.Add(this.lblPP_MarkerToFirstPk);
            this.tabPPMarkers.Controls.Add(this.btnPP_MarkerToLastPk);
            this.tabPPMarkers.Controls.Add(this.lblPP_MarkerToLastPk);
            this.tabPPMarkers.Controls.Add(this.btnPP_MarkerPrevPk);
            this.tabPPMarkers.Controls.Add(this.lblPP_MarkerPrevPk);
            this.tabPPMarkers.Controls.Add(this.btnPP_MarkerNextPk);
            this.tabPPMarkers.Controls.Add(this.lblPP_MarkerNextPk);
            this.tabPPMarkers.Controls.Add(this.btnSetGetMarkerPosition);
            this.tabPPMarkers.Controls.Add(this.udSetGetMarkerPosition);
            this.tabPPMarkers.Controls.Add(this.lblSetGetMarkerPosition);
            this.tabPPMarkers.Controls.Add(this.btnGetMarkerPosition);
            this.tabPPMarkers.Controls.Add(this.lblGetMarkerPosition);
            this.tabPPMarkers.Controls.Add(this.btnPP_GetMarkerPositionTime);
            this.tabPPMarkers.Controls.Add(this.lblGetMarkerTime);
            this.tabPPMarkers.Controls.Add(this.btnGetMarkerAmp);
            this.tabPPMarkers.Controls.Add(this.lblGetMarkerAmp);
            this.tabPPMarkers.Controls.Add(this.btnGetMarkerDeltaAmp);
            this.tabPPMarkers.Controls.Add(this.lblGetMarkerDeltaAmp);
            this.tabPPMarkers.Controls.Add(this.btnGetDeltaMarkerTime);
            this.tabPPMarkers.Controls.Add(this.lblGetDeltaMarkerTime);
            this.tabPPMarkers.Name = "tabPPMarkers";
            this.tabPPMarkers.Text = "PP Markers";
            // 
            // btnPP_CurrTrace2AnalysisTrace_Mrks
            // 
            this.btnPP_CurrTrace2AnalysisTrace_Mrks.Location = new System.Drawing.Point(6, 6);
            this.btnPP_CurrTrace2AnalysisTrace_Mrks.Name = "btnPP_CurrTrace2AnalysisTrace_Mrks";
            this.btnPP_CurrTrace2AnalysisTrace_Mrks.Size = new System.Drawing.Size(170, 23);
            this.btnPP_CurrTrace2AnalysisTrace_Mrks.Text = "PP_CurrTrace2AnalysisTrace";
            this.btnPP_CurrTrace2AnalysisTrace_Mrks.Click += new System.EventHandler(this.btnPP_CurrTrace2AnalysisTrace_Mrks_Click);
            // 
            // udPP_GetPeaks_Idx_PkCrit_Mkrs
            // 
            this.udPP_GetPeaks_Idx_PkCrit_Mkrs.DecimalPlaces = 2;
            this.udPP_GetPeaks_Idx_PkCrit_Mkrs.Increment = new decimal(new int[] { 5, 0, 0, 65536 });
            this.udPP_GetPeaks_Idx_PkCrit_Mkrs.Location = new System.Drawing.Point(182, 7);
            this.udPP_GetPeaks_Idx_PkCrit_Mkrs.Maximum = new decimal(new int[] { 100, 0, 0, 0 });
            this.udPP_GetPeaks_Idx_PkCrit_Mkrs.Name = "udPP_GetPeaks_Idx_PkCrit_Mkrs";
            this.udPP_GetPeaks_Idx_PkCrit_Mkrs.Size = new System.Drawing.Size(60, 20);
            this.udPP_GetPeaks_Idx_PkCrit_Mkrs.Value = new decimal(new int[] { 3, 0, 0, 0 });
            this.tt.SetToolTip(this.udPP_GetPeaks_Idx_PkCrit_Mkrs, "Pulse criteria (dB)");
            // 
            // udPP_GetPeaks_Idx_MeasThresh_Mkrs
            // 
            this.udPP_GetPeaks_Idx_MeasThresh_Mkrs.DecimalPlaces = 2;
            this.udPP_GetPeaks_Idx_MeasThresh_Mkrs.Increment = new decimal(new int[] { 5, 0, 0, 65536 });
            this.udPP_GetPeaks_Idx_MeasThresh_Mkrs.Location = new System.Drawing.Point(248, 7);
            this.udPP_GetPeaks_Idx_MeasThresh_Mkrs.Maximum = new decimal(new int[] { 200, 0, 0, 0 });
            this.udPP_GetPeaks_Idx_MeasThresh_Mkrs.Name = "udPP_GetPeaks_Idx_MeasThresh_Mkrs";
            this.udPP_GetPeaks_Idx_MeasThresh_Mkrs.Size = new System.Drawing.Size(60, 20);
            this.udPP_GetPeaks_Idx_MeasThresh_Mkrs.Value = new decimal(new int[] { 20, 0, 0, 0 });
            this.tt.SetToolTip(this.udPP_GetPeaks_Idx_MeasThresh_Mkrs, "Measurement threshold (dB)");
            // 
            // lblPP_CurrTrace2AnalysisTrace_Mrks
            // 
            this.lblPP_CurrTrace2AnalysisTrace_Mrks.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_CurrTrace2AnalysisTrace_Mrks.Location = new System.Drawing.Point(314, 7);
            this.lblPP_CurrTrace2AnalysisTrace_Mrks.Name = "lblPP_CurrTrace2AnalysisTrace_Mrks";
            this.lblPP_CurrTrace2AnalysisTrace_Mrks.Size = new System.Drawing.Size(110, 20);
            // 
            // btnPP_GetPeaks_Idx
            // 
            this.btnPP_GetPeaks_Idx.Location = new System.Drawing.Point(6, 37);
            this.btnPP_GetPeaks_Idx.Name = "btnPP_GetPeaks_Idx";
            this.btnPP_GetPeaks_Idx.Size = new System.Drawing.Size(205, 23);
            this.btnPP_GetPeaks_Idx.Text = "PP_GetPeaks_Idx";
            this.btnPP_GetPeaks_Idx.Click += new System.EventHandler(this.btnPP_GetPeaks_Idx_Click);
            // 
            // btnPP_GetPeaksFromTr_Val
            // 
            this.btnPP_GetPeaksFromTr_Val.Location = new System.Drawing.Point(219, 37);
            this.btnPP_GetPeaksFromTr_Val.Name = "btnPP_GetPeaksFromTr_Val";
            this.btnPP_GetPeaksFromTr_Val.Size = new System.Drawing.Size(205, 23);
            this.btnPP_GetPeaksFromTr_Val.Text = "PP_GetPeaks_Val";
            this.btnPP_GetPeaksFromTr_Val.Click += new System.EventHandler(this.btnPP_GetPeaksFromTr_Val_Click);
            // 
            // lstPP_GetPeaks_Idx
            // 
            this.lstPP_GetPeaks_Idx.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lstPP_GetPeaks_Idx.IntegralHeight = false;
            this.lstPP_GetPeaks_Idx.Location = new System.Drawing.Point(6, 66);
            this.lstPP_GetPeaks_Idx.Name = "lstPP_GetPeaks_Idx";
            this.lstPP_GetPeaks_Idx.Size = new System.Drawing.Size(205, 160);
            // 
            // lstPP_GetPeaks_Val
            // 
            this.lstPP_GetPeaks_Val.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lstPP_GetPeaks_Val.IntegralHeight = false;
            this.lstPP_GetPeaks_Val.Location = new System.Drawing.Point(219, 66);
            this.lstPP_GetPeaks_Val.Name = "lstPP_GetPeaks_Val";
            this.lstPP_GetPeaks_Val.Size = new System.Drawing.Size(205, 160);
            // 
            // lblPP_GetPeaks_Idx_Count
            // 
            this.lblPP_GetPeaks_Idx_Count.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetPeaks_Idx_Count.Location = new System.Drawing.Point(6, 230);
            this.lblPP_GetPeaks_Idx_Count.Name = "lblPP_GetPeaks_Idx_Count";
            this.lblPP_GetPeaks_Idx_Count.Size = new System.Drawing.Size(205, 20);
            // 
            // lblPP_GetPeaks_Val_Count
            // 
            this.lblPP_GetPeaks_Val_Count.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetPeaks_Val_Count.Location = new System.Drawing.Point(219, 230);
            this.lblPP_GetPeaks_Val_Count.Name = "lblPP_GetPeaks_Val_Count";
            this.lblPP_GetPeaks_Val_Count.Size = new System.Drawing.Size(205, 20);
            // 
            // btnPP_GetPulseEdgesPosition
            // 
            this.btnPP_GetPulseEdgesPosition.Location = new System.Drawing.Point(6, 262);
            this.btnPP_GetPulseEdgesPosition.Name = "btnPP_GetPulseEdgesPosition";
            this.btnPP_GetPulseEdgesPosition.Size = new System.Drawing.Size(170, 23);
            this.btnPP_GetPulseEdgesPosition.Text = "PP_GetPulseEdgesPosition";
            this.btnPP_GetPulseEdgesPosition.Click += new System.EventHandler(this.btnPP_GetPulseEdgesPosition_Click);
            // 
            // udPulseEdgesPos
            // 
            this.udPulseEdgesPos.Location = new System.Drawing.Point(182, 263);
            this.udPulseEdgesPos.Maximum = new decimal(new int[] { 100, 0, 0, 0 });
            this.udPulseEdgesPos.Name = "udPulseEdgesPos";
            this.udPulseEdgesPos.Size = new System.Drawing.Size(60, 20);
            this.udPulseEdgesPos.Value = new decimal(new int[] { 50, 0, 0, 0 });
            this.tt.SetToolTip(this.udPulseEdgesPos, "Threshold");
            // 
            // lblPulseEdgesPos
            // 
            this.lblPulseEdgesPos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPulseEdgesPos.Location = new System.Drawing.Point(6, 291);
            this.lblPulseEdgesPos.Name = "lblPulseEdgesPos";
            this.lblPulseEdgesPos.Size = new System.Drawing.Size(418, 20);
            // 
            // btnPP_GetPulseEdgesTime
            // 
            this.btnPP_GetPulseEdgesTime.Location = new System.Drawing.Point(6, 320);
            this.btnPP_GetPulseEdgesTime.Name = "btnPP_GetPulseEdgesTime";
            this.btnPP_GetPulseEdgesTime.Size = new System.Drawing.Size(170, 23);
            this.btnPP_GetPulseEdgesTime.Text = "PP_GetPulseEdgesTime";
            this.btnPP_GetPulseEdgesTime.Click += new System.EventHandler(this.btnPP_GetPulseEdgesTime_Click);
            // 
            // udPulseEdgesTime
            // 
            this.udPulseEdgesTime.DecimalPlaces = 1;
            this.udPulseEdgesTime.Location = new System.Drawing.Point(182, 321);
            this.udPulseEdgesTime.Maximum = new decimal(new int[] { 100, 0, 0, 0 });
            this.udPulseEdgesTime.Name = "udPulseEdgesTime";
            this.udPulseEdgesTime.Size = new System.Drawing.Size(60, 20);
            this.udPulseEdgesTime.Value = new decimal(new int[] { 50, 0, 0, 0 });
            this.tt.SetToolTip(this.udPulseEdgesTime, "Threshold");
            // 
            // lblPulseEdgesTime
            // 
            this.lblPulseEdgesTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPulseEdgesTime.Location = new System.Drawing.Point(6, 349);
            this.lblPulseEdgesTime.Name = "lblPulseEdgesTime";
            this.lblPulseEdgesTime.Size = new System.Drawing.Size(418, 20);
            // 
            // udMkrIdx
            // 
            this.udMkrIdx.Location = new System.Drawing.Point(606, 7);
            this.udMkrIdx.Maximum = new decimal(new int[] { 9, 0, 0, 0 });
            this.udMkrIdx.Name = "udMkrIdx";
            this.udMkrIdx.Size = new System.Drawing.Size(100, 20);
            this.udMkrIdx.ValueChanged += new System.EventHandler(this.udMkrIdx_ValueChanged);
            this.tt.SetToolTip(this.udMkrIdx, "Marker index used by every marker button");
            // 
            // btnPP_SetMarkerMode
            // 
            this.btnPP_SetMarkerMode.Location = new System.Drawing.Point(440, 31);
            this.btnPP_SetMarkerMode.Name = "btnPP_SetMarkerMode";
            this.btnPP_SetMarkerMode.Size = new System.Drawing.Size(160, 23);
            this.btnPP_SetMarkerMode.Text = "PP_SetMarkerMode";
            this.btnPP_SetMarkerMode.Click += new System.EventHandler(this.btnPP_SetMarkerMode_Click);
            // 
            // cboPP_SetMarkerMode
            // 
            this.cboPP_SetMarkerMode.Items.AddRange(new object[] { "MKR_OFF", "MKR_NORMAL", "MKR_DELTA" });
            this.cboPP_SetMarkerMode.Location = new System.Drawing.Point(606, 32);
            this.cboPP_SetMarkerMode.Name = "cboPP_SetMarkerMode";
            this.cboPP_SetMarkerMode.Size = new System.Drawing.Size(100, 21);
            // 
            // lblPP_SetMarkerMode
            // 
            this.lblPP_SetMarkerMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_SetMarkerMode.Location = new System.Drawing.Point(712, 32);
            this.lblPP_SetMarkerMode.Name = "lblPP_SetMarkerMode";
            this.lblPP_SetMarkerMode.Size = new System.Drawing.Size(210, 20);
            // 
            // btnPP_GetMarkerMode
            // 
            this.btnPP_GetMarkerMode.Location = new System.Drawing.Point(440, 56);
            this.btnPP_GetMarkerMode.Name = "btnPP_GetMarkerMode";
            this.btnPP_GetMarkerMode.Size = new System.Drawing.Size(160, 23);
            this.btnPP_GetMarkerMode.Text = "PP_GetMarkerMode";
            this.btnPP_GetMarkerMode.Click += new System.EventHandler(this.btnPP_GetMarkerMode_Click);
            // 
            // lblPP_GetMarkerMode
            // 
            this.lblPP_GetMarkerMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetMarkerMode.Location = new System.Drawing.Point(606, 57);
            this.lblPP_GetMarkerMode.Name = "lblPP_GetMarkerMode";
            this.lblPP_GetMarkerMode.Size = new System.Drawing.Size(316, 20);
            // 
            // btnPP_MarkerToPk
            // 
            this.btnPP_MarkerToPk.Location = new System.Drawing.Point(440, 81);
            this.btnPP_MarkerToPk.Name = "btnPP_MarkerToPk";
            this.btnPP_MarkerToPk.Size = new System.Drawing.Size(160, 23);
            this.btnPP_MarkerToPk.Text = "PP_MarkerToPk";
            this.btnPP_MarkerToPk.Click += new System.EventHandler(this.btnPP_MarkerToPk_Click);
            // 
            // lblPP_MarkerToPk
            // 
            this.lblPP_MarkerToPk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_MarkerToPk.Location = new System.Drawing.Point(606, 82);
            this.lblPP_MarkerToPk.Name = "lblPP_MarkerToPk";
            this.lblPP_MarkerToPk.Size = new System.Drawing.Size(316, 20);
            // 
            // btnPP_MarkerToLowestPk
            // 
            this.btnPP_MarkerToLowestPk.Location = new System.Drawing.Point(440, 106);
            this.btnPP_MarkerToLowestPk.Name = "btnPP_MarkerToLowestPk";
            this.btnPP_MarkerToLowestPk.Size = new System.Drawing.Size(160, 23);
            this.btnPP_MarkerToLowestPk.Text = "PP_MarkerToLowestPk";
            this.btnPP_MarkerToLowestPk.Click += new System.EventHandler(this.btnPP_MarkerToLowestPk_Click);
            // 
            // lblPP_MarkerToLowestPk
            // 
            this.lblPP_MarkerToLowestPk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_MarkerToLowestPk.Location = new System.Drawing.Point(606, 107);
            this.lblPP_MarkerToLowestPk.Name = "lblPP_MarkerToLowestPk";
            this.lblPP_MarkerToLowestPk.Size = new System.Drawing.Size(316, 20);
            // 
            // btnPP_MarkerPkLower
            // 
            this.btnPP_MarkerPkLower.Location = new System.Drawing.Point(440, 131);
            this.btnPP_MarkerPkLower.Name = "btnPP_MarkerPkLower";
            this.btnPP_MarkerPkLower.Size = new System.Drawing.Size(160, 23);
            this.btnPP_MarkerPkLower.Text = "PP_MarkerPkLower";
            this.btnPP_MarkerPkLower.Click += new System.EventHandler(this.btnPP_MarkerPkLower_Click);
            // 
            // lblPP_MarkerPkLower
            // 
            this.lblPP_MarkerPkLower.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_MarkerPkLower.Location = new System.Drawing.Point(606, 132);
            this.lblPP_MarkerPkLower.Name = "lblPP_MarkerPkLower";
            this.lblPP_MarkerPkLower.Size = new System.Drawing.Size(316, 20);
            // 
            // btnPP_MarkerPkHigher
            // 
            this.btnPP_MarkerPkHigher.Location = new System.Drawing.Point(440, 156);
            this.btnPP_MarkerPkHigher.Name = "btnPP_MarkerPkHigher";
            this.btnPP_MarkerPkHigher.Size = new System.Drawing.Size(160, 23);
            this.btnPP_MarkerPkHigher.Text = "PP_MarkerPkHigher";
            this.btnPP_MarkerPkHigher.Click += new System.EventHandler(this.btnPP_MarkerPkHigher_Click);
            // 
            // lblPP_MarkerPkHigher
            // 
            this.lblPP_MarkerPkHigher.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_MarkerPkHigher.Location = new System.Drawing.Point(606, 157);
            this.lblPP_MarkerPkHigher.Name = "lblPP_MarkerPkHigher";
            this.lblPP_MarkerPkHigher.Size = new System.Drawing.Size(316, 20);
            // 
            // btnPP_MarkerToFirstPk
            // 
            this.btnPP_MarkerToFirstPk.Location = new System.Drawing.Point(440, 181);
            this.btnPP_MarkerToFirstPk.Name = "btnPP_MarkerToFirstPk";
            this.btnPP_MarkerToFirstPk.Size = new System.Drawing.Size(160, 23);
            this.btnPP_MarkerToFirstPk.Text = "PP_MarkerToFirstPk";
            this.btnPP_MarkerToFirstPk.Click += new System.EventHandler(this.btnPP_MarkerToFirstPk_Click);
            // 
            // lblPP_MarkerToFirstPk
            // 
            this.lblPP_MarkerToFirstPk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_MarkerToFirstPk.Location = new System.Drawing.Point(606, 182);
            this.lblPP_MarkerToFirstPk.Name = "lblPP_MarkerToFirstPk";
            this.lblPP_MarkerToFirstPk.Size = new System.Drawing.Size(316, 20);
            // 
            // btnPP_MarkerToLastPk
            // 
            this.btnPP_MarkerToLastPk.Location = new System.Drawing.Point(440, 206);
            this.btnPP_MarkerToLastPk.Name = "btnPP_MarkerToLastPk";
            this.btnPP_MarkerToLastPk.Size = new System.Drawing.Size(160, 23);
            this.btnPP_MarkerToLastPk.Text = "PP_MarkerToLastPk";
            this.btnPP_MarkerToLastPk.Click += new System.EventHandler(this.btnPP_MarkerToLastPk_Click);
            // 
            // lblPP_MarkerToLastPk
            // 
            this.lblPP_MarkerToLastPk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_MarkerToLastPk.Location = new System.Drawing.Point(606, 207);
            this.lblPP_MarkerToLastPk.Name = "lblPP_MarkerToLastPk";
            this.lblPP_MarkerToLastPk.Size = new System.Drawing.Size(316, 20);
            // 
            // btnPP_MarkerPrevPk
            // 
            this.btnPP_MarkerPrevPk.Location = new System.Drawing.Point(440, 231);
            this.btnPP_MarkerPrevPk.Name = "btnPP_MarkerPrevPk";
            this.btnPP_MarkerPrevPk.Size = new System.Drawing.Size(160, 23);
            this.btnPP_MarkerPrevPk.Text = "PP_MarkerPrevPk";
            this.btnPP_MarkerPrevPk.Click += new System.EventHandler(this.btnPP_MarkerPrevPk_Click);
            // 
            // lblPP_MarkerPrevPk
            // 
            this.lblPP_MarkerPrevPk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_MarkerPrevPk.Location = new System.Drawing.Point(606, 232);
            this.lblPP_MarkerPrevPk.Name = "lblPP_MarkerPrevPk";
            this.lblPP_MarkerPrevPk.Size = new System.Drawing.Size(316, 20);
            // 
            // btnPP_MarkerNextPk
            // 
            this.btnPP_MarkerNextPk.Location = new System.Drawing.Point(440, 256);
            this.btnPP_MarkerNextPk.Name = "btnPP_MarkerNextPk";
            this.btnPP_MarkerNextPk.Size = new System.Drawing.Size(160, 23);
            this.btnPP_MarkerNextPk.Text = "PP_MarkerNextPk";
            this.btnPP_MarkerNextPk.Click += new System.EventHandler(this.btnPP_MarkerNextPk_Click);
            // 
            // lblPP_MarkerNextPk
            // 
            this.lblPP_MarkerNextPk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_MarkerNextPk.Location = new System.Drawing.Point(606, 257);
            this.lblPP_MarkerNextPk.Name = "lblPP_MarkerNextPk";
            this.lblPP_MarkerNextPk.Size = new System.Drawing.Size(316, 20);
            // 
            // btnSetGetMarkerPosition
            // 
            this.btnSetGetMarkerPosition.Location = new System.Drawing.Point(440, 281);
            this.btnSetGetMarkerPosition.Name = "btnSetGetMarkerPosition";
            this.btnSetGetMarkerPosition.Size = new System.Drawing.Size(160, 23);
            this.btnSetGetMarkerPosition.Text = "PP_Set/GetMarkerPosition";
            this.btnSetGetMarkerPosition.Click += new System.EventHandler(this.btnSetGetMarkerPosition_Click);
            // 
            // udSetGetMarkerPosition
            // 
            this.udSetGetMarkerPosition.Location = new System.Drawing.Point(606, 282);
            this.udSetGetMarkerPosition.Maximum = new decimal(new int[] { 100000, 0, 0, 0 });
            this.udSetGetMarkerPosition.Name = "udSetGetMarkerPosition";
            this.udSetGetMarkerPosition.Size = new System.Drawing.Size(100, 20);
            // 
            // lblSetGetMarkerPosition
            // 
            this.lblSetGetMarkerPosition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblSetGetMarkerPosition.Location = new System.Drawing.Point(712, 282);
            this.lblSetGetMarkerPosition.Name = "lblSetGetMarkerPosition";
            this.lblSetGetMarkerPosition.Size = new System.Drawing.Size(210, 20);
            // 
            // btnGetMarkerPosition
            // 
            this.btnGetMarkerPosition.Location = new System.Drawing.Point(440, 306);
            this.btnGetMarkerPosition.Name = "btnGetMarkerPosition";
            this.btnGetMarkerPosition.Size = new System.Drawing.Size(160, 23);
            this.btnGetMarkerPosition.Text = "PP_GetMarkerPosition";
            this.btnGetMarkerPosition.Click += new System.EventHandler(this.btnGetMarkerPosition_Click);
            // 
            // lblGetMarkerPosition
            // 
            this.lblGetMarkerPosition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetMarkerPosition.Location = new System.Drawing.Point(606, 307);
            this.lblGetMarkerPosition.Name = "lblGetMarkerPosition";
            this.lblGetMarkerPosition.Size = new System.Drawing.Size(316, 20);
            // 
            // btnPP_GetMarkerPositionTime
            // 
            this.btnPP_GetMarkerPositionTime.Location = new System.Drawing.Point(440, 331);
            this.btnPP_GetMarkerPositionTime.Name = "btnPP_GetMarkerPositionTime";
            this.btnPP_GetMarkerPositionTime.Size = new System.Drawing.Size(160, 23);
            this.btnPP_GetMarkerPositionTime.Text = "PP_GetMarkerPositionTime";
            this.btnPP_GetMarkerPositionTime.Click += new System.EventHandler(this.btnPP_GetMarkerPositionTime_Click);
            // 
            // lblGetMarkerTime
            // 
            this.lblGetMarkerTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetMarkerTime.Location = new System.Drawing.Point(606, 332);
            this.lblGetMarkerTime.Name = "lblGetMarkerTime";
            this.lblGetMarkerTime.Size = new System.Drawing.Size(316, 20);
            // 
            // btnGetMarkerAmp
            // 
            this.btnGetMarkerAmp.Location = new System.Drawing.Point(440, 356);
            this.btnGetMarkerAmp.Name = "btnGetMarkerAmp";
            this.btnGetMarkerAmp.Size = new System.Drawing.Size(160, 23);
            this.btnGetMarkerAmp.Text = "PP_GetMarkerAmp";
            this.btnGetMarkerAmp.Click += new System.EventHandler(this.btnGetMarkerAmp_Click);
            // 
            // lblGetMarkerAmp
            // 
            this.lblGetMarkerAmp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetMarkerAmp.Location = new System.Drawing.Point(606, 357);
            this.lblGetMarkerAmp.Name = "lblGetMarkerAmp";
            this.lblGetMarkerAmp.Size = new System.Drawing.Size(316, 20);
            // 
            // btnGetMarkerDeltaAmp
            // 
            this.btnGetMarkerDeltaAmp.Location = new System.Drawing.Point(440, 381);
            this.btnGetMarkerDeltaAmp.Name = "btnGetMarkerDeltaAmp";
            this.btnGetMarkerDeltaAmp.Size = new System.Drawing.Size(160, 23);
            this.btnGetMarkerDeltaAmp.Text = "PP_GetMarkerDeltaAmp";
            this.btnGetMarkerDeltaAmp.Click += new System.EventHandler(this.btnGetMarkerDeltaAmp_Click);
            // 
            // lblGetMarkerDeltaAmp
            // 
            this.lblGetMarkerDeltaAmp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetMarkerDeltaAmp.Location = new System.Drawing.Point(606, 382);
            this.lblGetMarkerDeltaAmp.Name = "lblGetMarkerDeltaAmp";
            this.lblGetMarkerDeltaAmp.Size = new System.Drawing.Size(316, 20);
            // 
            // btnGetDeltaMarkerTime
            // 
            this.btnGetDeltaMarkerTime.Location = new System.Drawing.Point(440, 406);
            this.btnGetDeltaMarkerTime.Name = "btnGetDeltaMarkerTime";
            this.btnGetDeltaMarkerTime.Size = new System.Drawing.Size(160, 23);
            this.btnGetDeltaMarkerTime.Text = "PP_GetMarkerDeltaTime";
            this.btnGetDeltaMarkerTime.Click += new System.EventHandler(this.btnGetDeltaMarkerTime_Click);
            // 
            // lblGetDeltaMarkerTime
            // 
            this.lblGetDeltaMarkerTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblGetDeltaMarkerTime.Location = new System.Drawing.Point(606, 407);
            this.lblGetDeltaMarkerTime.Name = "lblGetDeltaMarkerTime";
            this.lblGetDeltaMarkerTime.Size = new System.Drawing.Size(316, 20);
            // 
            // tabPPGates
            // 
            this.tabPPGates.Controls.Add(this.btnPP_GetGateOverShoot);
            this.tabPPGates.Controls.Add(this.lblPP_GetGateOverShoot);
            this.tabPPGates.Controls.Add(this.btnPP_GetGatePulsePower);
            this.tabPPGates.Controls.Add(this.lblPP_GetGatePulsePower);
            this.tabPPGates.Name = "tabPPGates";
            this.tabPPGates.Text = "PP Gates";
            // 
            // btnPP_GetGateOverShoot
            // 
            this.btnPP_GetGateOverShoot.Location = new System.Drawing.Point(6, 6);
            this.btnPP_GetGateOverShoot.Name = "btnPP_GetGateOverShoot";
            this.btnPP_GetGateOverShoot.Size = new System.Drawing.Size(141, 23);
            this.btnPP_GetGateOverShoot.Text = "PP_GetGateOverShoot";
            this.btnPP_GetGateOverShoot.Click += new System.EventHandler(this.btnPP_GetGateOverShoot_Click);
            // 
            // lblPP_GetGateOverShoot
            // 
            this.lblPP_GetGateOverShoot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetGateOverShoot.Location = new System.Drawing.Point(153, 7);
            this.lblPP_GetGateOverShoot.Name = "lblPP_GetGateOverShoot";
            this.lblPP_GetGateOverShoot.Size = new System.Drawing.Size(200, 20);
            // 
            // btnPP_GetGatePulsePower
            // 
            this.btnPP_GetGatePulsePower.Location = new System.Drawing.Point(6, 37);
            this.btnPP_GetGatePulsePower.Name = "btnPP_GetGatePulsePower";
            this.btnPP_GetGatePulsePower.Size = new System.Drawing.Size(141, 23);
            this.btnPP_GetGatePulsePower.Text = "PP_GetGatePulsePower";
            this.btnPP_GetGatePulsePower.Click += new System.EventHandler(this.btnPP_GetGatePulsePower_Click);
            // 
            // lblPP_GetGatePulsePower
            // 
            this.lblPP_GetGatePulsePower.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPP_GetGatePulsePower.Location = new System.Drawing.Point(153, 38);
            this.lblPP_GetGatePulsePower.Name = "lblPP_GetGatePulsePower";
            this.lblPP_GetGatePulsePower.Size = new System.Drawing.Size(200, 20);
            // 
            // tabOptions
            // 
            this.tabOptions.Controls.Add(this.label86);
            this.tabOptions.Controls.Add(this.txtPassWord);
            this.tabOptions.Controls.Add(this.btnLB_SetSerialNumber);
            this.tabOptions.Controls.Add(this.txtLB_SetSerialNumber);
            this.tabOptions.Controls.Add(this.lblLB_SetSerialNumber);
            this.tabOptions.Controls.Add(this.btnLB_SetModelNumber);
            this.tabOptions.Controls.Add(this.cboLB_SetModelNumber);
            this.tabOptions.Controls.Add(this.lblLB_SetModelNumber);
            this.tabOptions.Controls.Add(this.btnLB_SetRecorderOutOption);
            this.tabOptions.Controls.Add(this.cboLB_SetRecorderOutOption);
            this.tabOptions.Controls.Add(this.lblLB_SetRecorderOutOption);
            this.tabOptions.Controls.Add(this.btnLB_SetBestMatchOpt);
            this.tabOptions.Controls.Add(this.cboLB_SetBestMatchOpt);
            this.tabOptions.Controls.Add(this.lblLB_SetBestMatchOpt);
            this.tabOptions.Controls.Add(this.btnLB_SetTriggerOpt);
            this.tabOptions.Controls.Add(this.cboLB_SetTriggerOpt);
            this.tabOptions.Controls.Add(this.lblLB_SetTriggerOpt);
            this.tabOptions.Controls.Add(this.btnLB_SetFilterOpt);
            this.tabOptions.Controls.Add(this.cboLB_SetFilterOpt);
            this.tabOptions.Controls.Add(this.lblLB_SetFilterOpt);
            this.tabOptions.Name = "tabOptions";
            this.tabOptions.Text = "Options";
            // 
            // label86
            // 
            this.label86.Location = new System.Drawing.Point(6, 9);
            this.label86.Name = "label86";
            this.label86.Size = new System.Drawing.Size(141, 13);
            this.label86.Text = "Password";
            this.label86.Click += new System.EventHandler(this.label86_Click);
            // 
            // txtPassWord
            // 
            this.txtPassWord.Location = new System.Drawing.Point(153, 6);
            this.txtPassWord.Name = "txtPassWord";
            this.txtPassWord.PasswordChar = '*';
            this.txtPassWord.Size = new System.Drawing.Size(120, 20);
            // 
            // btnLB_SetSerialNumber
            // 
            this.btnLB_SetSerialNumber.Location = new System.Drawing.Point(6, 37);
            this.btnLB_SetSerialNumber.Name = "btnLB_SetSerialNumber";
            this.btnLB_SetSerialNumber.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SetSerialNumber.Text = "LB_SetSerialNumber";
            this.btnLB_SetSerialNumber.Click += new System.EventHandler(this.btnLB_SetSerialNumber_Click);
            // 
            // txtLB_SetSerialNumber
            // 
            this.txtLB_SetSerialNumber.Location = new System.Drawing.Point(153, 38);
            this.txtLB_SetSerialNumber.MaxLength = 6;
            this.txtLB_SetSerialNumber.Name = "txtLB_SetSerialNumber";
            this.txtLB_SetSerialNumber.Size = new System.Drawing.Size(120, 20);
            // 
            // lblLB_SetSerialNumber
            // 
            this.lblLB_SetSerialNumber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetSerialNumber.Location = new System.Drawing.Point(279, 38);
            this.lblLB_SetSerialNumber.Name = "lblLB_SetSerialNumber";
            this.lblLB_SetSerialNumber.Size = new System.Drawing.Size(250, 20);
            // 
            // btnLB_SetModelNumber
            // 
            this.btnLB_SetModelNumber.Location = new System.Drawing.Point(6, 68);
            this.btnLB_SetModelNumber.Name = "btnLB_SetModelNumber";
            this.btnLB_SetModelNumber.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SetModelNumber.Text = "LB_SetModelNumber";
            this.btnLB_SetModelNumber.Click += new System.EventHandler(this.btnLB_SetModelNumber_Click);
            // 
            // cboLB_SetModelNumber
            // 
            this.cboLB_SetModelNumber.Items.AddRange(new object[] { "MNUknwn", "LB4xxA", "LB478A", "LB479A", "LB480A", "LB559A", "LB579A", "LB589A", "LB679A", "LB680A", "MNUknwn", "GOEMOEM", "GUnSet", "GT8888A", "GT8551A", "GT8552A", "GT8553A", "GT8554A", "GT8555A" });
            this.cboLB_SetModelNumber.Location = new System.Drawing.Point(153, 69);
            this.cboLB_SetModelNumber.Name = "cboLB_SetModelNumber";
            this.cboLB_SetModelNumber.Size = new System.Drawing.Size(120, 21);
            // 
            // lblLB_SetModelNumber
            // 
            this.lblLB_SetModelNumber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetModelNumber.Location = new System.Drawing.Point(279, 69);
            this.lblLB_SetModelNumber.Name = "lblLB_SetModelNumber";
            this.lblLB_SetModelNumber.Size = new System.Drawing.Size(250, 20);
            // 
            // btnLB_SetRecorderOutOption
            // 
            this.btnLB_SetRecorderOutOption.Location = new System.Drawing.Point(6, 99);
            this.btnLB_SetRecorderOutOption.Name = "btnLB_SetRecorderOutOption";
            this.btnLB_SetRecorderOutOption.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SetRecorderOutOption.Text = "LB_SetRecorderOutOption";
            this.btnLB_SetRecorderOutOption.Click += new System.EventHandler(this.btnLB_SetRecorderOutOption_Click);
            // 
            // cboLB_SetRecorderOutOption
            // 
            this.cboLB_SetRecorderOutOption.Items.AddRange(new object[] { "ST_OFF", "ST_ON" });
            this.cboLB_SetRecorderOutOption.Location = new System.Drawing.Point(153, 100);
            this.cboLB_SetRecorderOutOption.Name = "cboLB_SetRecorderOutOption";
            this.cboLB_SetRecorderOutOption.Size = new System.Drawing.Size(120, 21);
            // 
            // lblLB_SetRecorderOutOption
            // 
            this.lblLB_SetRecorderOutOption.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetRecorderOutOption.Location = new System.Drawing.Point(279, 100);
            this.lblLB_SetRecorderOutOption.Name = "lblLB_SetRecorderOutOption";
            this.lblLB_SetRecorderOutOption.Size = new System.Drawing.Size(250, 20);
            // 
            // btnLB_SetBestMatchOpt
            // 
            this.btnLB_SetBestMatchOpt.Location = new System.Drawing.Point(6, 130);
            this.btnLB_SetBestMatchOpt.Name = "btnLB_SetBestMatchOpt";
            this.btnLB_SetBestMatchOpt.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SetBestMatchOpt.Text = "LB_SetBestMatchOpt";
            this.btnLB_SetBestMatchOpt.Click += new System.EventHandler(this.btnLB_SetBestMatchOpt_Click);
            // 
            // cboLB_SetBestMatchOpt
            // 
            this.cboLB_SetBestMatchOpt.Items.AddRange(new object[] { "ST_OFF", "ST_ON" });
            this.cboLB_SetBestMatchOpt.Location = new System.Drawing.Point(153, 131);
            this.cboLB_SetBestMatchOpt.Name = "cboLB_SetBestMatchOpt";
            this.cboLB_SetBestMatchOpt.Size = new System.Drawing.Size(120, 21);
            // 
            // lblLB_SetBestMatchOpt
            // 
            this.lblLB_SetBestMatchOpt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetBestMatchOpt.Location = new System.Drawing.Point(279, 131);
            this.lblLB_SetBestMatchOpt.Name = "lblLB_SetBestMatchOpt";
            this.lblLB_SetBestMatchOpt.Size = new System.Drawing.Size(250, 20);
            // 
            // btnLB_SetTriggerOpt
            // 
            this.btnLB_SetTriggerOpt.Location = new System.Drawing.Point(6, 161);
            this.btnLB_SetTriggerOpt.Name = "btnLB_SetTriggerOpt";
            this.btnLB_SetTriggerOpt.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SetTriggerOpt.Text = "LB_SetTriggerOpt";
            this.btnLB_SetTriggerOpt.Click += new System.EventHandler(this.btnLB_SetTriggerOpt_Click);
            // 
            // cboLB_SetTriggerOpt
            // 
            this.cboLB_SetTriggerOpt.Items.AddRange(new object[] { "ST_OFF", "ST_ON" });
            this.cboLB_SetTriggerOpt.Location = new System.Drawing.Point(153, 162);
            this.cboLB_SetTriggerOpt.Name = "cboLB_SetTriggerOpt";
            this.cboLB_SetTriggerOpt.Size = new System.Drawing.Size(120, 21);
            // 
            // lblLB_SetTriggerOpt
            // 
            this.lblLB_SetTriggerOpt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetTriggerOpt.Location = new System.Drawing.Point(279, 162);
            this.lblLB_SetTriggerOpt.Name = "lblLB_SetTriggerOpt";
            this.lblLB_SetTriggerOpt.Size = new System.Drawing.Size(250, 20);
            // 
            // btnLB_SetFilterOpt
            // 
            this.btnLB_SetFilterOpt.Location = new System.Drawing.Point(6, 192);
            this.btnLB_SetFilterOpt.Name = "btnLB_SetFilterOpt";
            this.btnLB_SetFilterOpt.Size = new System.Drawing.Size(141, 23);
            this.btnLB_SetFilterOpt.Text = "LB_SetFilterOpt";
            this.btnLB_SetFilterOpt.Click += new System.EventHandler(this.btnLB_SetFilterOpt_Click);
            // 
            // cboLB_SetFilterOpt
            // 
            this.cboLB_SetFilterOpt.Items.AddRange(new object[] { "ST_OFF", "ST_ON" });
            this.cboLB_SetFilterOpt.Location = new System.Drawing.Point(153, 193);
            this.cboLB_SetFilterOpt.Name = "cboLB_SetFilterOpt";
            this.cboLB_SetFilterOpt.Size = new System.Drawing.Size(120, 21);
            // 
            // lblLB_SetFilterOpt
            // 
            this.lblLB_SetFilterOpt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblLB_SetFilterOpt.Location = new System.Drawing.Point(279, 193);
            this.lblLB_SetFilterOpt.Name = "lblLB_SetFilterOpt";
            this.lblLB_SetFilterOpt.Size = new System.Drawing.Size(250, 20);
            // 
            // tabDiag
            // 
            this.tabDiag.Controls.Add(this.btnLB_DiagCW);
            this.tabDiag.Controls.Add(this.udAverages);
            this.tabDiag.Controls.Add(this.chkContinuousDiag);
            this.tabDiag.Controls.Add(this.chkLogToList);
            this.tabDiag.Controls.Add(this.chkLog2File);
            this.tabDiag.Controls.Add(this.groupBox1);
            this.tabDiag.Controls.Add(this.lstDiagRslt);
            this.tabDiag.Controls.Add(this.btnClrDiagList);
            this.tabDiag.Controls.Add(this.btnLB_DiagStoreCoeff);
            this.tabDiag.Controls.Add(this.cmdDiagSweep);
            this.tabDiag.Controls.Add(this.lblDiagSweepPass);
            this.tabDiag.Controls.Add(this.lblDiagSweepFail);
            this.tabDiag.Controls.Add(this.groupBox2);
            this.tabDiag.Controls.Add(this.btnLB_DiagGetRawBuff);
            this.tabDiag.Controls.Add(this.btnClearRawBuff);
            this.tabDiag.Controls.Add(this.lstRawBuff);
            this.tabDiag.Name = "tabDiag";
            this.tabDiag.Text = "Diag";
            // 
            // btnLB_DiagCW
            // 
            this.btnLB_DiagCW.Location = new System.Drawing.Point(6, 6);
            this.btnLB_DiagCW.Name = "btnLB_DiagCW";
            this.btnLB_DiagCW.Size = new System.Drawing.Size(141, 23);
            this.btnLB_DiagCW.Text = "LB_DiagCW";
            this.btnLB_DiagCW.Click += new System.EventHandler(this.btnLB_DiagCW_Click);
            // 
            // udAverages
            // 
            this.udAverages.Location = new System.Drawing.Point(153, 7);
            this.udAverages.Maximum = new decimal(new int[] { 100000, 0, 0, 0 });
            this.udAverages.Minimum = new decimal(new int[] { 1, 0, 0, 0 });
            this.udAverages.Name = "udAverages";
            this.udAverages.Size = new System.Drawing.Size(80, 20);
            this.udAverages.Value = new decimal(new int[] { 1000, 0, 0, 0 });
            this.udAverages.ValueChanged += new System.EventHandler(this.udAverages_ValueChanged);
            this.tt.SetToolTip(this.udAverages, "Averages");
            // 
            // chkContinuousDiag
            // 
            this.chkContinuousDiag.Location = new System.Drawing.Point(245, 8);
            this.chkContinuousDiag.Name = "chkContinuousDiag";
            this.chkContinuousDiag.Size = new System.Drawing.Size(85, 17);
            this.chkContinuousDiag.Text = "Continuous";
            this.chkContinuousDiag.CheckedChanged += new System.EventHandler(this.chkContinuousDiag_CheckedChanged);
            // 
            // chkLogToList
            // 
            this.chkLogToList.CheckState = System.Windows.Forms.CheckState.Checked;
            this.chkLogToList.Checked = true;
            this.chkLogToList.Location = new System.Drawing.Point(336, 8);
            this.chkLogToList.Name = "chkLogToList";
            this.chkLogToList.Size = new System.Drawing.Size(85, 17);
            this.chkLogToList.Text = "Log to list";
            // 
            // chkLog2File
            // 
            this.chkLog2File.Location = new System.Drawing.Point(6, 37);
            this.chkLog2File.Name = "chkLog2File";
            this.chkLog2File.Size = new System.Drawing.Size(85, 17);
            this.chkLog2File.Text = "Log to file";
            // 
            // groupBox1
            // 
            this.groupBox1.Controls.Add(this.txtPath);
            this.groupBox1.Controls.Add(this.btnBrowse);
            this.groupBox1.Controls.Add(this.txtFileName);
            this.groupBox1.Controls.Add(this.btnNewDefault);
            this.groupBox1.Controls.Add(this.rbCreateOverwrite);
            this.groupBox1.Controls.Add(this.rbAppend);
            this.groupBox1.Location = new System.Drawing.Point(6, 58);
            this.groupBox1.Name = "groupBox1";
            this.groupBox1.Size = new System.Drawing.Size(450, 102);
            this.groupBox1.Text = "Log file (folder, name)";
            // 
            // txtPath
            // 
            this.txtPath.Location = new System.Drawing.Point(6, 19);
            this.txtPath.Name = "txtPath";
            this.txtPath.Size = new System.Drawing.Size(330, 20);
            // 
            // btnBrowse
            // 
            this.btnBrowse.Location = new System.Drawing.Point(342, 17);
            this.btnBrowse.Name = "btnBrowse";
            this.btnBrowse.Size = new System.Drawing.Size(100, 23);
            this.btnBrowse.Text = "Browse...";
            this.btnBrowse.Click += new System.EventHandler(this.btnBrowse_Click);
            // 
            // txtFileName
            // 
            this.txtFileName.Location = new System.Drawing.Point(6, 48);
            this.txtFileName.Name = "txtFileName";
            this.txtFileName.Size = new System.Drawing.Size(330, 20);
            // 
            // btnNewDefault
            // 
            this.btnNewDefault.Location = new System.Drawing.Point(342, 46);
            this.btnNewDefault.Name = "btnNewDefault";
            this.btnNewDefault.Size = new System.Drawing.Size(100, 23);
            this.btnNewDefault.Text = "New Default";
            this.btnNewDefault.Click += new System.EventHandler(this.btnNewDefault_Click);
            // 
            // rbCreateOverwrite
            // 
            this.rbCreateOverwrite.Checked = true;
            this.rbCreateOverwrite.Location = new System.Drawing.Point(6, 76);
            this.rbCreateOverwrite.Name = "rbCreateOverwrite";
            this.rbCreateOverwrite.Size = new System.Drawing.Size(120, 17);
            this.rbCreateOverwrite.TabStop = true;
            this.rbCreateOverwrite.Text = "Create/Overwrite";
            // 
            // rbAppend
            // 
            this.rbAppend.Location = new System.Drawing.Point(140, 76);
            this.rbAppend.Name = "rbAppend";
            this.rbAppend.Size = new System.Drawing.Size(80, 17);
            this.rbAppend.Text = "Append";
            // 
            // lstDiagRslt
            // 
            this.lstDiagRslt.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lstDiagRslt.HorizontalScrollbar = true;
            this.lstDiagRslt.IntegralHeight = false;
            this.lstDiagRslt.Location = new System.Drawing.Point(6, 166);
            this.lstDiagRslt.Name = "lstDiagRslt";
            this.lstDiagRslt.Size = new System.Drawing.Size(450, 238);
            // 
            // btnClrDiagList
            // 
            this.btnClrDiagList.Location = new System.Drawing.Point(6, 410);
            this.btnClrDiagList.Name = "btnClrDiagList";
            this.btnClrDiagList.Size = new System.Drawing.Size(100, 23);
            this.btnClrDiagList.Text = "Clear List";
            this.btnClrDiagList.Click += new System.EventHandler(this.btnClr_Click);
            // 
            // btnLB_DiagStoreCoeff
            // 
            this.btnLB_DiagStoreCoeff.Location = new System.Drawing.Point(470, 6);
            this.btnLB_DiagStoreCoeff.Name = "btnLB_DiagStoreCoeff";
            this.btnLB_DiagStoreCoeff.Size = new System.Drawing.Size(141, 23);
            this.btnLB_DiagStoreCoeff.Text = "LB_DiagStoreCoeff";
            this.btnLB_DiagStoreCoeff.Click += new System.EventHandler(this.btnLB_DiagStoreCoeff_Click);
            // 
            // cmdDiagSweep
            // 
            this.cmdDiagSweep.Location = new System.Drawing.Point(470, 35);
            this.cmdDiagSweep.Name = "cmdDiagSweep";
            this.cmdDiagSweep.Size = new System.Drawing.Size(141, 23);
            this.cmdDiagSweep.Text = "Take Sweep";
            this.cmdDiagSweep.Click += new System.EventHandler(this.cmdDiagSweep_Click);
            // 
            // lblDiagSweepPass
            // 
            this.lblDiagSweepPass.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblDiagSweepPass.Location = new System.Drawing.Point(617, 36);
            this.lblDiagSweepPass.Name = "lblDiagSweepPass";
            this.lblDiagSweepPass.Size = new System.Drawing.Size(310, 20);
            // 
            // lblDiagSweepFail
            // 
            this.lblDiagSweepFail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblDiagSweepFail.Location = new System.Drawing.Point(617, 60);
            this.lblDiagSweepFail.Name = "lblDiagSweepFail";
            this.lblDiagSweepFail.Size = new System.Drawing.Size(310, 20);
            // 
            // groupBox2
            // 
            this.groupBox2.Controls.Add(this.rbDiagSgl);
            this.groupBox2.Controls.Add(this.rbDiagCont);
            this.groupBox2.Controls.Add(this.udDiagSweepInterval);
            this.groupBox2.Location = new System.Drawing.Point(470, 84);
            this.groupBox2.Name = "groupBox2";
            this.groupBox2.Size = new System.Drawing.Size(300, 50);
            this.groupBox2.Text = "Sweep mode / interval (ms)";
            // 
            // rbDiagSgl
            // 
            this.rbDiagSgl.Checked = true;
            this.rbDiagSgl.Location = new System.Drawing.Point(6, 21);
            this.rbDiagSgl.Name = "rbDiagSgl";
            this.rbDiagSgl.Size = new System.Drawing.Size(60, 17);
            this.rbDiagSgl.TabStop = true;
            this.rbDiagSgl.Text = "Single";
            this.rbDiagSgl.CheckedChanged += new System.EventHandler(this.rbDiagSgl_CheckedChanged);
            // 
            // rbDiagCont
            // 
            this.rbDiagCont.Location = new System.Drawing.Point(80, 21);
            this.rbDiagCont.Name = "rbDiagCont";
            this.rbDiagCont.Size = new System.Drawing.Size(85, 17);
            this.rbDiagCont.Text = "Continuous";
            this.rbDiagCont.Click += new System.EventHandler(this.rbDiagCont_Click);
            // 
            // udDiagSweepInterval
            // 
            this.udDiagSweepInterval.Location = new System.Drawing.Point(180, 20);
            this.udDiagSweepInterval.Maximum = new decimal(new int[] { 60000, 0, 0, 0 });
            this.udDiagSweepInterval.Minimum = new decimal(new int[] { 1, 0, 0, 0 });
            this.udDiagSweepInterval.Name = "udDiagSweepInterval";
            this.udDiagSweepInterval.Size = new System.Drawing.Size(80, 20);
            this.udDiagSweepInterval.Value = new decimal(new int[] { 100, 0, 0, 0 });
            this.udDiagSweepInterval.ValueChanged += new System.EventHandler(this.udDiagSweepInterval_ValueChanged);
            this.tt.SetToolTip(this.udDiagSweepInterval, "Sweep interval (ms)");
            // 
            // btnLB_DiagGetRawBuff
            // 
            this.btnLB_DiagGetRawBuff.Location = new System.Drawing.Point(470, 144);
            this.btnLB_DiagGetRawBuff.Name = "btnLB_DiagGetRawBuff";
            this.btnLB_DiagGetRawBuff.Size = new System.Drawing.Size(141, 23);
            this.btnLB_DiagGetRawBuff.Text = "LB_DiagGetRawBuff";
            this.btnLB_DiagGetRawBuff.Click += new System.EventHandler(this.btnLB_DiagGetRawBuff_Click);
            // 
            // btnClearRawBuff
            // 
            this.btnClearRawBuff.Location = new System.Drawing.Point(617, 144);
            this.btnClearRawBuff.Name = "btnClearRawBuff";
            this.btnClearRawBuff.Size = new System.Drawing.Size(100, 23);
            this.btnClearRawBuff.Text = "Clear";
            this.btnClearRawBuff.Click += new System.EventHandler(this.btnClearRawBuff_Click);
            // 
            // lstRawBuff
            // 
            this.lstRawBuff.IntegralHeight = false;
            this.lstRawBuff.Location = new System.Drawing.Point(470, 173);
            this.lstRawBuff.Name = "lstRawBuff";
            this.lstRawBuff.Size = new System.Drawing.Size(247, 258);
            // 
            // RgrTest_Tabbed
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(969, 703);
            this.Controls.Add(this.grpCurrentDevice);
            this.Controls.Add(this.chkAutoFill);
            this.Controls.Add(this.lstLB_SensorList);
            this.Controls.Add(this.label1);
            this.Controls.Add(this.btnLB_SensorList);
            this.Controls.Add(this.lblLB_SensorCount);
            this.Controls.Add(this.btnLB_SensorCount);
            this.Controls.Add(this.btnCloseAll);
            this.Controls.Add(this.tabMain);
            this.Name = "RgrTest_Tabbed";
            this.Text = "Power Meter Test Harness C#";
            this.grpCurrentDevice.ResumeLayout(false);
            this.grpCurrentDevice.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udAddress)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udIndex)).EndInit();
            this.tabMain.ResumeLayout(false);
            this.tabIndexAddress.ResumeLayout(false);
            this.tabIndexAddress.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_IsSensorConnected_Addr)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_SetAddress_SN_Addr)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_WillAddressConflict)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_ChangeAddress_NewAddress)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_SetAddress_Idx_Address)).EndInit();
            this.tabInitCW.ResumeLayout(false);
            this.tabInitCW.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udBurstTime)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udBurstDelay)).EndInit();
            this.tabMeasSettings_1.ResumeLayout(false);
            this.tabMeasSettings_1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_SetCWReference)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_SetOffset)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udSetDutyCyclePerCent)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_SetPulseCriteria)).EndInit();
            this.tabLimits.ResumeLayout(false);
            this.tabLimits.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udSetSingleSidedLimit)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_SetDoubleSidedLimit_Lower)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udLB_SetDoubleSidedLimit_Upper)).EndInit();
            this.tabTriggering.ResumeLayout(false);
            this.tabTriggering.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udSetTTLTriggerInTimeOut)).EndInit();
            this.tabRecorderOut.ResumeLayout(false);
            this.tabRecorderOut.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udSetRecorderOutSetup_One)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udSetRecorderOutSetup_Zero)).EndInit();
            this.tabPPSetup.ResumeLayout(false);
            this.tabPPSetup.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udPP_SetSweepDelay_Delay)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udPP_SetTraceAvgs_Avgs)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udPP_SetTriggerLevel_Level)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udPP_SetTimeOut)).EndInit();
            this.tabGetTrace.ResumeLayout(false);
            this.tabGetTrace.PerformLayout();
            this.tabPPMarkers.ResumeLayout(false);
            this.tabPPMarkers.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udPP_GetPeaks_Idx_PkCrit_Mkrs)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udPP_GetPeaks_Idx_MeasThresh_Mkrs)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udPulseEdgesPos)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udPulseEdgesTime)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udMkrIdx)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udSetGetMarkerPosition)).EndInit();
            this.tabPPGates.ResumeLayout(false);
            this.tabPPGates.PerformLayout();
            this.tabOptions.ResumeLayout(false);
            this.tabOptions.PerformLayout();
            this.tabDiag.ResumeLayout(false);
            this.tabDiag.PerformLayout();
            this.groupBox1.ResumeLayout(false);
            this.groupBox1.PerformLayout();
            this.groupBox2.ResumeLayout(false);
            this.groupBox2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.udAverages)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.udDiagSweepInterval)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
        #endregion
    }
}
