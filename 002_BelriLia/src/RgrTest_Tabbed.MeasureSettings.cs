using System;
using System.Windows.Forms;


namespace BelriLia
{
	public partial class RgrTest_Tabbed : System.Windows.Forms.Form
	{
		private void btnLB_SetAverages_Click(object sender, System.EventArgs e)
		{
			try
			{
				int addr;
				int numAvgs;

				// get the address of the selected sensor
				addr = currAddr;
				// Convert.ToInt32 throws FormatException on empty or non-numeric text and
				// OverflowException outside the int range. Both land in the catch below, so the
				// sensor is never called with an unparsed count. Surrounding spaces and leading
				// zeros are accepted, so " 008" is sent as 8 and written back as "8" on success.
				numAvgs = Convert.ToInt32(txtLB_SetAverages.Text);

				// set the number of averages
				if(LB_API2_Declarations.LB_SetAverages(addr, numAvgs) > 0)
				{
					// reformat the text of the averages textbox
					txtLB_SetAverages.Text = string.Format("{0:D}", numAvgs);

					// set label properties
					lblLB_SetAverages.Text = MSG_SUCCESS;
				}
				else
				{
					lblLB_SetAverages.Text = MSG_FAILED;
				}
			}
			catch (Exception)
			{
				// call error result
				lblLB_SetAverages.Text = MSG_FAILED;
			}
		}

		private void btnLB_GetAverages_Click(object sender, System.EventArgs e)
		{
			int addr;
			// This seed is needed only because a ref argument must be definitely assigned. The
			// value is shown only when the call reports success.
			int numAvgs = 1;

			// get the address of the selected sensor
			addr = currAddr;

			// get the number of averages
			if(LB_API2_Declarations.LB_GetAverages(addr, ref numAvgs) > 0)
			{
				// reformat the text of the averages textbox
				txtLB_GetAverages.Text = string.Format("{0:D}", numAvgs);

				// set label properties
				lblLB_GetAverages.Text = MSG_SUCCESS;
			}
			else
			{
				lblLB_GetAverages.Text = MSG_FAILED;
			}
		}




		/// <summary>
		/// Measure the mean (CW) power of a sensor.
		/// 
		/// A sensor must be added, selected (from the combo box) and initialized.
		/// 
		/// Results are updated each time the timer ticks.
		/// </summary>
		private void btnLB_MeasureCW_Click(object sender, System.EventArgs e)
		{
			int addr;
			// Every click re-initializes the sensor before taking the first reading. The timer
			// ticks measure without initializing again.
			int retVal;

			// get the address of the selected sensor
			addr = currAddr;

			//
			// validate the sensor is connected and operational
			//
			// 1. empty until tested
			lblLB_MeasureCW.Text		= MSG_PLEASE_WAIT;
			// Refresh repaints the label now, because the initialization call below runs
			// synchronously in this handler. Without it the wait message would not appear until
			// the handler returns.
			lblLB_MeasureCW.Refresh();

			// 2. initialize before use
			retVal = LB_API2_Declarations.LB_InitializeSensor_Addr(addr);
			// validation successful
			if(retVal >= 1)
			{
				// measure and update display
				MeasCW();
			}
			// validation failed
			else
				lblLB_MeasureCW.Text = MSG_FAILED;
		}


		/// <summary>
		/// Measure the peak, avg, and base power of a sensor.
		/// 
		/// <pre>
		/// A sensor must be added, selected (from the combo box) and initialized.
		/// 
		/// Results are updated each time the timer ticks.
		/// </pre>
		/// </summary>
		private void btnLB_MeasurePulse_Click(object sender, System.EventArgs e)
		{
			int addr;
			int retVal;

			// get the address of the selected sensor
			addr = currAddr;

			//
			// validate the sensor is connected and operational
			//
			// 1. empty until tested
			lblLB_MeasurePulse.Text = MSG_PLEASE_WAIT;
			// Forced repaint, as in the CW handler, so the wait message shows before the blocking
			// initialization.
			lblLB_MeasurePulse.Refresh();

			// 2. initialize before use
			retVal = LB_API2_Declarations.LB_InitializeSensor_Addr(addr);
			// validation successful
			if(retVal >= 1)
			{
				// measure and update display
				MeasPulse();
			}
			// validation failed
			else
				lblLB_MeasurePulse.Text = MSG_FAILED;
		}


		/// <summary>
		/// Set and Get the limit enabled.
		/// </summary>
		private void btnLB_SetLimitEnabled_Click(object sender, System.EventArgs e)
		{
			int retVal;
			LB_API2_Declarations.LIMIT_STYLE limit = LB_API2_Declarations.LIMIT_STYLE.LIMITS_OFF;
		
			// get enum from UI
			try
			{
				// Casting an int to an enum never throws, so the cast itself cannot reach the
				// catch. The combo item order must match the LIMIT_STYLE declaration order. A
				// SelectedIndex of -1 (no selection) passes through as an undefined value.
				limit = (LB_API2_Declarations.LIMIT_STYLE)cboLB_SetLimitEnabled_State.SelectedIndex;
				retVal = LB_API2_Declarations.LB_SetLimitEnabled(currAddr, limit);
				if(retVal > 0)
					lblLB_SetLimitEnabled_Rslt.Text = MSG_SUCCESS;
				else
					lblLB_SetLimitEnabled_Rslt.Text = MSG_FAILED;
			}
			catch (Exception)
			{
				// Any exception from the call ends up here and shows the failed text.
				lblLB_SetLimitEnabled_Rslt.Text = MSG_FAILED;
			}

		}
		private void btnLB_GetLimitEnabled_Click(object sender, System.EventArgs e)
		{
			int retVal;
			LB_API2_Declarations.LIMIT_STYLE limit = LB_API2_Declarations.LIMIT_STYLE.LIMITS_OFF;

			try
			{
				// limit is seeded with LIMITS_OFF to satisfy ref. The label shows the enum name
				// only on success.
				retVal = LB_API2_Declarations.LB_GetLimitEnabled(currAddr, ref limit);
				if(retVal > 0)
				{
					lblLB_GetLimitEnabled_State.Text = limit.ToString();
					lblLB_GetLimitEnabled_Rslt.Text = MSG_SUCCESS;
				}
				else
					lblLB_GetLimitEnabled_Rslt.Text = MSG_FAILED;
			}
			catch (Exception)
			{
				lblLB_GetLimitEnabled_Rslt.Text = MSG_FAILED;
			}

		}

		/// <summary>
		/// Called when interval of cw power measurement timer elapses, measures the cw power of the attached power sensor.
		/// 
		/// \param sender - (unused)
		/// \param e - (unused)
		/// </summary>
		private void tmrLB_MeasureCW_Tick(object sender, System.EventArgs e)
		{
			// No initialization happens on a tick. Only the button handler initializes before
			// measuring.
			MeasCW();
		}


		/// <summary>
		/// Called when interval of pulse power measurement timer elapses, measures the average, peak, and
		/// base power of the attached power sensor.
		/// 
		/// \param sender - (unused)
		/// \param e - (unused)
		/// </summary>
		private void tmrLB_MeasurePulse_Tick(object sender, System.EventArgs e)
		{
			// No initialization happens on a tick. Only the button handler initializes before
			// measuring.
			MeasPulse();
		}


		/// <summary>
		/// Manages the CW power meter timer.
		/// 
		/// The state of checkbox dictates if the timer is on (true) or off (false).
		/// 
		/// \param sender - the checkbox with modified state requesting event processing.
		/// \param e - (unused)
		/// </summary>
		private void cbLB_MeasureCW_CheckedChanged(object sender, System.EventArgs e)
		{
			// if true => tmrLB_MeasureCW.enabled should be true
			// if false => tmrLB_MeasureCW.enabled should be false
			tmrLB_MeasureCW.Enabled = cbLB_MeasureCW.Checked;
		}


		/// <summary>
		/// Manages the pulse power meter timer.
		/// 
		/// The state of checkbox dictates if the timer is on (true) or off (false).
		/// 
		/// \param sender - the checkbox with modified state requesting event processing.
		/// \param e - (unused)
		/// </summary>
		private void cbLB_MeasurePulse_CheckedChanged(object sender, System.EventArgs e)
		{
			// if true => tmrLB_MeasurePulse.enabled should be true
			// if false => tmrLB_MeasurePulse.enabled should be false
			tmrLB_MeasurePulse.Enabled = cbLB_MeasurePulse.Checked;
		}


		/// <summary>
		/// Set the power measurement meter single sided limits.
		/// 
		/// \param sender - the object requesting the call.
		/// \param e - (unused)
		/// </summary>
		private void btnSetSingleSidedLimit_Click(object sender, System.EventArgs e)
		{
			int addr;
			double lowerLimit;
			LB_API2_Declarations.PWR_UNITS lowerUnits;
			LB_API2_Declarations.SS_RULE pass_type;
			int rslt;

			// get user feedback
			// bring the address out of the address combo box
			addr = currAddr;
			// bring the values out of the num-ups and from the combo box
			lowerLimit = Decimal.ToDouble(udSetSingleSidedLimit.Value);
			// The limit is always sent in dBm. The up-down value is taken as dBm, with no unit
			// choice offered.
			lowerUnits = LB_API2_Declarations.PWR_UNITS.DBM;
			// The combo item order must match the SS_RULE declaration order, since the index is
			// cast directly. A SelectedIndex of -1 passes through as an undefined value.
			pass_type = (LB_API2_Declarations.SS_RULE)cboSetSingleSidedLimit_Rule.SelectedIndex;

			// set limits
			rslt = LB_API2_Declarations.LB_SetSingleSidedLimit(addr,
															   lowerLimit,
															   lowerUnits,
															   pass_type);
			// trap error
			if(rslt > 0)
			{
				lblSetSingleSidedLimit.Text = MSG_SUCCESS;
			}
			else
			{
				lblSetSingleSidedLimit.Text = MSG_FAILED;
			}
		}
		private void btnLB_GetSingleSidedLimit_Click(object sender, System.EventArgs e)
		{
			int addr;
			double lowerLimit;
			LB_API2_Declarations.PWR_UNITS lowerUnits;
			LB_API2_Declarations.SS_RULE pass_type;
			int rslt;

			// bring the address out of the address combo box
			addr = currAddr;
			// These seeds exist only because ref arguments must be definitely assigned. They are
			// displayed only when the call reports success.
			lowerLimit = 0;
			lowerUnits = LB_API2_Declarations.PWR_UNITS.DBM;
			pass_type = LB_API2_Declarations.SS_RULE.PASS_GT;

			// get limits
			rslt = LB_API2_Declarations.LB_GetSingleSidedLimit(addr,
															   ref lowerLimit,
															   ref lowerUnits,
															   ref pass_type);
			// trap error
			if(rslt > 0)
			{
				// For example, -10 with DBM and PASS_GT shows "-10.00 DBM:  PASS_GT". F2 rounds to
				// two places using the current culture's decimal separator.
				lblGetSingleSidedLimit.Text		= string.Format("{0:F2} ",lowerLimit) + lowerUnits.ToString() + ":  " + pass_type.ToString();
			}
			else
			{
				lblGetSingleSidedLimit.Text = MSG_FAILED;
			}
		}


		/// <summary>
		/// Set the power measurement meter double sided limits.
		/// 
		/// \param sender - the object requesting the call.
		/// \param e - (unused)
		/// </summary>
		private void btnSetDoubleSidedLimit_Click(object sender, System.EventArgs e)
		{
			int addr;
			double lowerLimit;
			double upperLimit;
			LB_API2_Declarations.PWR_UNITS units;
			LB_API2_Declarations.DS_RULE pass_type;
			int rslt;

			addr		= currAddr;
			lowerLimit	= Decimal.ToDouble(udLB_SetDoubleSidedLimit_Lower.Value);
			upperLimit	= Decimal.ToDouble(udLB_SetDoubleSidedLimit_Upper.Value);
			// Both limits are always sent in dBm.
			units		= LB_API2_Declarations.PWR_UNITS.DBM;
			// The combo item order must match the DS_RULE declaration order, since the index is
			// cast directly.
			pass_type	= (LB_API2_Declarations.DS_RULE)cboLB_SetDoubleSidedLimit_Rule.SelectedIndex;

			// set limits
			rslt = LB_API2_Declarations.LB_SetDoubleSidedLimit(addr,
															   lowerLimit,
															   upperLimit,
															   units,
															   pass_type);
			// trap error
			if(rslt > 0)
			{
				lblLB_SetDoubleSidedLimit.Text = MSG_SUCCESS;
			}
			else
			{
				lblLB_SetDoubleSidedLimit.Text = MSG_FAILED;
			}
		}

		private void btnGetDoubleSidedLimit_Click(object sender, System.EventArgs e)
		{
			int addr;
			double lowerLimit;
			double upperLimit;
			LB_API2_Declarations.PWR_UNITS units;
			LB_API2_Declarations.DS_RULE pass_type;
			int rslt;

			addr		= currAddr;
			lowerLimit	= 0;
			upperLimit	= 0;
			units		= LB_API2_Declarations.PWR_UNITS.DBM;
			pass_type	= LB_API2_Declarations.DS_RULE.PASS_BETWEEN_EXC;

			// get limits
			rslt = LB_API2_Declarations.LB_GetDoubleSidedLimit(addr,
															   ref lowerLimit,
															   ref upperLimit,
															   ref units,
															   ref pass_type);
			// trap error
			if(rslt > 0)
			{
				// For example, -20 and -5 with DBM and PASS_BETWEEN_EXC show "LL: -20.00  UL:
				// -5.00  DBM  : PASS_BETWEEN_EXC".
				lblGetDoubleSidedLimit.Text = "LL: " + string.Format("{0:F2}",lowerLimit) + "  UL: " + string.Format("{0:F2}",upperLimit)
											+ "  " + units.ToString() + "  : " + pass_type.ToString();
				lblGetDoubleSidedLimit_Rslt.Text = MSG_SUCCESS;
			}
			else
			{
				// The dash replaces any earlier reading, so an old value is not left beside a
				// failure.
				lblGetDoubleSidedLimit.Text = "-";
				lblGetDoubleSidedLimit_Rslt.Text = MSG_FAILED;
			}

		}


		/// <summary>
		/// Set and retrieve the anti-aliasing feature.
		/// </summary>
		private void btnLB_SetAntiAliasing_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			// get the value from the the GUI combo box
			addr	= currAddr;
			// get the index of the combobox which corresponds to the value of the enumerated type
			enabled = (LB_API2_Declarations.FEATURE_STATE)cboLB_SetAntiAliasing.SelectedIndex;

			// try to execte the code
			rslt = LB_API2_Declarations.LB_SetAntiAliasingEnabled(addr, enabled);
			// trap errors
			if(rslt > 0)
			{
				lblLB_SetAntiAliasing.Text = MSG_SUCCESS;
			}
			else
			{
				lblLB_SetAntiAliasing.Text = MSG_FAILED;
			}		
		}
		private void btnLB_GetAntiAliasing_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			addr	= currAddr;
			// This seed only satisfies ref. The shown text is the enum name followed by ":
			// Success", for example "ST_OFF: Success".
			enabled = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
			rslt = LB_API2_Declarations.LB_GetAntiAliasingEnabled(addr, ref enabled);
			if(rslt > 0)
			{
				lblLB_GetAntiAliasing.Text = enabled.ToString() + ": Success";
			}
			else
			{
				lblLB_GetAntiAliasing.Text = MSG_FAILED;
			}
		}


		/// <summary>
		/// Set and retrieve the automatic pulse setup feature
		/// </summary>
		private void btnSetAutoPulseEnabled_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			// get the value from the the GUI combo box
			addr	= currAddr;
			// get the index of the combobox which corresponds to the value of the enumerated type
			enabled = (LB_API2_Declarations.FEATURE_STATE)cboSetAutoPulseEnabled.SelectedIndex;

			// try to execte the code
			rslt = LB_API2_Declarations.LB_SetAutoPulseEnabled(addr, enabled);
			// trap errors
			if(rslt > 0)
			{
				lblSetAutoPulseEnabled.Text = MSG_SUCCESS;
			}
			else
			{
				lblSetAutoPulseEnabled.Text = MSG_FAILED;
			}		
		}

		private void btnGetAutoPulseEnabled_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			addr	= currAddr;
			enabled = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
			rslt = LB_API2_Declarations.LB_GetAutoPulseEnabled(addr, ref enabled);
			if(rslt > 0)
			{
				lblGetAutoPulseEnabled.Text = enabled.ToString() + ": Success";
			}
			else
			{
				lblGetAutoPulseEnabled.Text = MSG_FAILED;
			}
		}


		private void btnLB_SetPulseCriteria_Click(object sender, System.EventArgs e)
		{
			int addr;
			double widthCriteria;
			int rslt;
			
			addr			= currAddr;
			widthCriteria	= Decimal.ToDouble(udLB_SetPulseCriteria.Value);

			rslt = LB_API2_Declarations.LB_SetPulseCriteria(addr, widthCriteria);
			if(rslt > 0)
				lblLB_SetPulseCriteria.Text = MSG_SUCCESS;
			else
				lblLB_SetPulseCriteria.Text = MSG_FAILED;
		}

		private void btnLB_GetPulseCriteria_Click(object sender, System.EventArgs e)
		{
			int addr;
			double widthCriteria;
			int rslt;
			
			addr			= currAddr;
			widthCriteria	= 0;

			rslt = LB_API2_Declarations.LB_GetPulseCriteria(addr, ref widthCriteria);
			// Three decimals are shown. For example, 1.5 becomes "1.500 : " followed by the
			// success text.
			if(rslt > 0)
				lblLB_GetPulseCriteria.Text = string.Format("{0:F3} : ",widthCriteria) + MSG_SUCCESS;
			else
				lblLB_GetPulseCriteria.Text = MSG_FAILED;			
		}


		/// <summary>
		/// Pulse sensors only.
		/// 
		/// Set and Retrieve enabled/disabled state of the duty cycle compensation.
		/// </summary>
		private void btnSetDutyCycleEnabled_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			// get the value from the the GUI combo box
			addr	= currAddr;
			// get the index of the combobox which corresponds to the value of the enumerated type
			enabled = (LB_API2_Declarations.FEATURE_STATE)cboSetDutyCycleEnabled.SelectedIndex;

			// try to execte the code
			rslt = LB_API2_Declarations.LB_SetDutyCycleEnabled(addr, enabled);
			// trap errors
			if(rslt > 0)
			{
				lblSetDutyCycleEnabled.Text = MSG_SUCCESS;
			}
			else
			{
				lblSetDutyCycleEnabled.Text = MSG_FAILED;
			}		
		}
		private void btnGetDutyCycleEnabled_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			addr	= currAddr;
			enabled = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
			rslt = LB_API2_Declarations.LB_GetDutyCycleEnabled(addr, ref enabled);
			if(rslt > 0)
			{
				lblGetDutyCycleEnabled.Text = enabled.ToString() + ": Success";
			}
			else
			{
				lblGetDutyCycleEnabled.Text = MSG_FAILED;
			}
		}


		/// <summary>
		/// Pulse sensors only.
		/// 
		/// Set and retrieve the duty cycle in per cent.
		/// </summary>
		private void btnSetDutyCyclePerCent_Click(object sender, System.EventArgs e)
		{
			int addr;
			double duty_cycle;
			int rslt;

			addr = currAddr;
			duty_cycle = Decimal.ToDouble(udSetDutyCyclePerCent.Value);

			rslt = LB_API2_Declarations.LB_SetDutyCyclePerCent(addr, duty_cycle);
			if(rslt > 0)
				lblSetDutyCyclePerCent.Text = MSG_SUCCESS;
			else
				lblSetDutyCyclePerCent.Text = MSG_FAILED;
		}
		private void btnGetDutyCyclePerCent_Click(object sender, System.EventArgs e)
		{
			int addr;
			double duty_cycle;
			int rslt;

			addr = currAddr;
			duty_cycle = 0;

			rslt = LB_API2_Declarations.LB_GetDutyCyclePerCent(addr, ref duty_cycle);
			// For example, 25 shows "25.000% :" followed by the success text. F3 uses the current
			// culture's decimal separator.
			if(rslt > 0)
				lblGetDutyCyclePerCent.Text = string.Format("{0:F3}% :",duty_cycle) + MSG_SUCCESS;
			else
				lblGetDutyCyclePerCent.Text = MSG_FAILED;			
		}


		private void btnLB_SetOffsetEnabled_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			// get the value from the the GUI combo box
			addr	= currAddr;
			// get the index of the combobox which corresponds to the value of the enumerated type
			enabled = (LB_API2_Declarations.FEATURE_STATE)cboLB_SetOffsetEnabled.SelectedIndex;

			// try to execte the code
			rslt = LB_API2_Declarations.LB_SetOffsetEnabled(addr, enabled);
			// trap errors
			if(rslt > 0)
			{
				lblLB_SetOffsetEnabled.Text = MSG_SUCCESS;
			}
			else
			{
				lblLB_SetOffsetEnabled.Text = MSG_FAILED;
			}		
		}

		private void btnLB_GetOffsetEnabled_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			addr	= currAddr;
			enabled = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
			rslt = LB_API2_Declarations.LB_GetOffsetEnabled(addr, ref enabled);
			if(rslt > 0)
			{
				lblLB_GetOffsetEnabled.Text = enabled.ToString() + ": Success";
			}
			else
			{
				lblLB_GetOffsetEnabled.Text = MSG_FAILED;
			}
		}


		private void btnLB_SetOffset_Click(object sender, System.EventArgs e)
		{
			int addr;
			double offset;
			int rslt;

			addr	= currAddr;
			offset = Decimal.ToDouble(udLB_SetOffset.Value);

			rslt = LB_API2_Declarations.LB_SetOffset(addr, offset);
			if(rslt > 0)
				lblLB_SetOffset.Text = MSG_SUCCESS;
			else
				lblLB_SetOffset.Text = MSG_FAILED;
		}

		private void btnLB_GetOffset_Click(object sender, System.EventArgs e)
		{
			int addr;
			double offset;
			int rslt;
			
			addr = currAddr;
			offset = 0;

			rslt = LB_API2_Declarations.LB_GetOffset(addr, ref offset);
			// The offset is shown in dB. For example, -0.5 shows "-0.500 dB :" followed by the
			// success text.
			if(rslt > 0)
				lblLB_GetOffset.Text = string.Format("{0:F3} dB :",offset) + MSG_SUCCESS;
			else
				lblLB_GetOffset.Text = MSG_FAILED;
		}


		private void btnLB_SetCWReference_Click(object sender, System.EventArgs e)
		{
			int addr;
			double power;
			LB_API2_Declarations.PWR_UNITS units;
			int rslt;
	
			addr = currAddr;
			power = Convert.ToDouble(udLB_SetCWReference.Value);
			// The CW reference is always sent in dBm.
			units = LB_API2_Declarations.PWR_UNITS.DBM;

			rslt = LB_API2_Declarations.LB_SetCWReference(addr, power, units);
			if(rslt > 0)
				lblLB_SetCWReference.Text = MSG_SUCCESS;
			else
				lblLB_SetCWReference.Text = MSG_FAILED;
		}

		private void btnLB_GetCWReference_Click(object sender, System.EventArgs e)
		{
			int addr;
			double power;
			LB_API2_Declarations.PWR_UNITS units;
			int rslt;
	
			addr = currAddr;
			power = 0;
			// This seed only satisfies ref. The units shown are whatever the sensor returns.
			units = LB_API2_Declarations.PWR_UNITS.DBM;

			rslt = LB_API2_Declarations.LB_GetCWReference(addr, ref power, ref units);
			if(rslt > 0)
				lblLB_GetCWReference.Text = string.Format("{0:F3} ",power) + units.ToString() + ": Success";
			else
				lblLB_GetCWReference.Text = MSG_FAILED;
		}


		private void btnLB_SetPulseReference_Click(object sender, System.EventArgs e)
		{
			int addr;
			double pulse;
			double peak;
			double avg;
			double dcRef;
			LB_API2_Declarations.PWR_UNITS units;
			int rslt;

			// get the values
			addr	= currAddr;
			pulse	= 0;
			peak	= 0;
			avg		= 0;
			dcRef	= 0;
			units	= LB_API2_Declarations.PWR_UNITS.DBM;
	
			// get the reference
			rslt = LB_API2_Declarations.LB_GetPulseReference(addr, ref pulse, ref peak, ref avg, ref dcRef, ref units);
			// A result below 1 (failure) ends the handler here; only a success goes on to the
			// dialog.
			if(rslt < 1)
			{
				lblLB_SetPulseReference.Text = "Error on get...";
				return;
			}

			// allow the reference to be edited
			RgrTst_SetPulseRef dlg;
			// The dialog is pre-filled with the values just read. The units from that read are
			// reused for the set, because the dialog edits only the four numbers and never the
			// units.
			dlg = new RgrTst_SetPulseRef();
			dlg.Addr	= addr;
			dlg.Pulse	= pulse;
			dlg.Peak	= peak;
			dlg.Avg		= avg;
			dlg.DCRef	= dcRef;
			// ShowDialog blocks until the dialog closes. Only Cancel stops the handler; any other
			// result goes on to write the edited values.
			dlg.ShowDialog();

			// manage cancellations
			if(dlg.DialogResult == DialogResult.Cancel)
			{
				lblLB_SetPulseReference.Text = "Cancelled";
				return;
			}

			// distribute updates
			pulse	= dlg.Pulse;
			peak	= dlg.Peak;
			avg		= dlg.Avg;
			dcRef	= dlg.DCRef;

			// set the reference
			rslt = LB_API2_Declarations.LB_SetPulseReference(addr, pulse, peak, avg, dcRef, units);
			if(rslt < 1)
			{
				lblLB_SetPulseReference.Text = "Error on set...";
				return;
			}

			// validation
			// get the reference
			double chk_pulse;
			// The read-back goes into separate variables so the values that were sent stay intact
			// for the comparison below.
			double chk_peak;
			double chk_avg;
			double chk_dcRef;
			LB_API2_Declarations.PWR_UNITS chk_units;

			// get the values
			chk_pulse	= 0;
			chk_peak	= 0;
			chk_avg		= 0;
			chk_dcRef	= 0;
			chk_units	= LB_API2_Declarations.PWR_UNITS.DBM;
	
			// get the reference
			rslt = LB_API2_Declarations.LB_GetPulseReference(addr, ref chk_pulse, ref chk_peak, ref chk_avg, ref chk_dcRef, ref chk_units);
			// After this check the read-back is compared with exact double equality, so success
			// needs the sensor to return exactly what was sent. Any rounding on its side shows as
			// failed.
			if(rslt < 1)
			{
				lblLB_SetPulseReference.Text = "Error on get check...";
				return;
			}

			// compare
			if((chk_units == units) && (chk_pulse == pulse) && (chk_peak == peak) && (chk_avg == avg) && (chk_dcRef == dcRef))
			{
				if(chk_units == units)
					lblLB_SetPulseReference.Text = MSG_SUCCESS;
				else
					lblLB_SetPulseReference.Text = MSG_FAILED;
			}
			else
			{
				lblLB_SetPulseReference.Text = MSG_FAILED;
			}
	
		}

		private void btnLB_SetResponse_Click(object sender, System.EventArgs e)
		{
			int addr;
			int rslt;
			LB_API2_Declarations.ResponsePoints[] freq_response;
			int numPts;

			// get original
			addr		= currAddr;
			numPts		= 201;
			// The array is sized to the capacity held in numPts, 201 points. The get takes the
			// first element by reference, with numPts as the count available from there.
			freq_response = new LB_API2_Declarations.ResponsePoints[numPts];	
			rslt = LB_API2_Declarations.LB_GetResponse(addr, ref freq_response[0], ref numPts);

			// allow to be set

			RgrTst_SetGetResponse dlg;
			dlg = new RgrTst_SetGetResponse();
			dlg.Response = freq_response;

			dlg.ShowDialog();

			// Only OK applies the edits. Closing the dialog any other way is reported as cancelled
			// and nothing is written.
			if(dlg.DialogResult == DialogResult.OK)
			{
				freq_response	= dlg.Response;
				// numPts now comes from the dialog and is the count sent, so it must not exceed
				// the length of dlg.Response. An empty array makes freq_response[0] throw
				// IndexOutOfRangeException.
				numPts			= dlg.numPts;
			}
			else
			{
				lblLB_SetResponse.Text = "Cancelled";
				return;
			}

			// set
			rslt = LB_API2_Declarations.LB_SetResponse(addr, ref freq_response[0], numPts);
			if(rslt > 0)
				lblLB_SetResponse.Text = MSG_SUCCESS;
			else
				lblLB_SetResponse.Text = MSG_FAILED;		
		}


		/// <summary>
		/// Set and retrieve the sensors frequency response curve compensation feature.
		/// </summary>
		private void btnLB_SetResponseEnabled_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			// get the value from the the GUI combo box
			addr	= currAddr;
			// get the index of the combobox which corresponds to the value of the enumerated type
			enabled = (LB_API2_Declarations.FEATURE_STATE)cboLB_SetResponseEnabled.SelectedIndex;

			// try to execte the code
			rslt = LB_API2_Declarations.LB_SetResponseEnabled(addr, enabled);
			// trap errors
			if(rslt > 0)
			{
				lblLB_SetResponseEnabled.Text = MSG_SUCCESS;
			}
			else
			{
				lblLB_SetResponseEnabled.Text = MSG_FAILED;
			}		
		}

	
		private void btnLB_GetResponseEnabled_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			addr	= currAddr;
			enabled = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
			rslt = LB_API2_Declarations.LB_GetResponseEnabled(addr, ref enabled);
			if(rslt > 0)
			{
				lblLB_GetResponseEnabled.Text = enabled.ToString() + ": Success";
			}
			else
			{
				lblLB_GetResponseEnabled.Text = MSG_FAILED;
			}
		}




		private void btnSetTTLTriggerInEnabled_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			// get the value from the the GUI combo box
			addr	= currAddr;
			// get the index of the combobox which corresponds to the value of the enumerated type
			enabled = (LB_API2_Declarations.FEATURE_STATE)cboSetTTLTriggerInEnabled.SelectedIndex;

			// try to execte the code
			rslt = LB_API2_Declarations.LB_SetTTLTriggerInEnabled(addr, enabled);
			// trap errors
			if(rslt > 0)
			{
				lblSetTTLTriggerInEnabled.Text = MSG_SUCCESS;
			}
			else
			{
				lblSetTTLTriggerInEnabled.Text = MSG_FAILED;
			}		
		}
		private void btnGetTTLTriggerInEnabled_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			addr	= currAddr;
			enabled = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
			rslt = LB_API2_Declarations.LB_GetTTLTriggerInEnabled(addr, ref enabled);
			if(rslt > 0)
			{
				lblGetTTLTriggerInEnabled.Text = enabled.ToString() + ": Success";
			}
			else
			{
				lblGetTTLTriggerInEnabled.Text = MSG_FAILED;
			}
		}


		private void btnSetTTLTriggerInInverted_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			// get the value from the the GUI combo box
			addr	= currAddr;
			// get the index of the combobox which corresponds to the value of the enumerated type
			enabled = (LB_API2_Declarations.FEATURE_STATE)cboSetTTLTriggerInInverted.SelectedIndex;

			// try to execte the code
			rslt = LB_API2_Declarations.LB_SetTTLTriggerInInverted(addr, enabled);
			// trap errors
			if(rslt > 0)
			{
				lblSetTTLTriggerInInverted.Text = MSG_SUCCESS;
			}
			else
			{
				lblSetTTLTriggerInInverted.Text = MSG_FAILED;
			}		
		}
		private void btnGetTTLTriggerInInverted_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			addr	= currAddr;
			enabled = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
			rslt = LB_API2_Declarations.LB_GetTTLTriggerInInverted(addr, ref enabled);
			if(rslt > 0)
			{
				lblGetTTLTriggerInInverted.Text = enabled.ToString() + ": Success";
			}
			else
			{
				lblGetTTLTriggerInInverted.Text = MSG_FAILED;
			}
		}


		private void btnSetTTLTriggerOutEnabled_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			// get the value from the the GUI combo box
			addr	= currAddr;
			// get the index of the combobox which corresponds to the value of the enumerated type
			enabled = (LB_API2_Declarations.FEATURE_STATE)cboSetTTLTriggerOutEnabled.SelectedIndex;

			// try to execte the code
			rslt = LB_API2_Declarations.LB_SetTTLTriggerOutEnabled(addr, enabled);
			// trap errors
			if(rslt > 0)
			{
				lblSetTTLTriggerOutEnabled.Text = MSG_SUCCESS;
			}
			else
			{
				lblSetTTLTriggerOutEnabled.Text = MSG_FAILED;
			}		
		}
		private void btnGetTTLTriggerOutEnabled_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			addr	= currAddr;
			enabled = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
			rslt = LB_API2_Declarations.LB_GetTTLTriggerOutEnabled(addr, ref enabled);
			if(rslt > 0)
			{
				lblGetTTLTriggerOutEnabled.Text = enabled.ToString() + ": Success";
			}
			else
			{
				lblGetTTLTriggerOutEnabled.Text = MSG_FAILED;
			}
		}


		private void btnSetTTLTriggerOutInverted_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			// get the value from the the GUI combo box
			addr	= currAddr;
			// get the index of the combobox which corresponds to the value of the enumerated type
			enabled = (LB_API2_Declarations.FEATURE_STATE)cboSetTTLTriggerOutInverted.SelectedIndex;

			// try to execte the code
			rslt = LB_API2_Declarations.LB_SetTTLTriggerOutInverted(addr, enabled);
			// trap errors
			if(rslt > 0)
			{
				lblSetTTLTriggerOutInverted.Text = MSG_SUCCESS;
			}
			else
			{
				lblSetTTLTriggerOutInverted.Text = MSG_FAILED;
			}		
		}
		private void btnGetTTLTriggerOutInverted_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			addr	= currAddr;
			enabled = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
			rslt = LB_API2_Declarations.LB_GetTTLTriggerOutInverted(addr, ref enabled);
			if(rslt > 0)
			{
				lblGetTTLTriggerOutInverted.Text = enabled.ToString() + ": Success";
			}
			else
			{
				lblGetTTLTriggerOutInverted.Text = MSG_FAILED;
			}
		}

		private void btnSetTTLTriggerInTimeOut_Click(object sender, System.EventArgs e)
		{
			int addr;
			int timeOut;
			int rslt;

			addr	= currAddr;
			// The explicit decimal-to-int conversion drops the fraction toward zero, so 12.9
			// becomes 12. The read-back labels the value in msec.
			timeOut = (int)udSetTTLTriggerInTimeOut.Value;

			rslt = LB_API2_Declarations.LB_SetTTLTriggerInTimeOut(addr, timeOut);
			if(rslt > 0)
				lblSetTTLTriggerInTimeOut.Text = MSG_SUCCESS;
			else
				lblSetTTLTriggerInTimeOut.Text = MSG_FAILED;
		}

		private void btnGetTTLTriggerInTimeOut_Click(object sender, System.EventArgs e)
		{
			int addr;
			int timeOut;
			int rslt;

			addr	= currAddr;
			timeOut = 0;

			rslt = LB_API2_Declarations.LB_GetTTLTriggerInTimeOut(addr, ref timeOut);
			if(rslt > 0)
				lblGetTTLTriggerInTimeOut.Text = string.Format("{0:D} msec :",timeOut) + MSG_SUCCESS;
			else
				lblGetTTLTriggerInTimeOut.Text = MSG_FAILED;		
		}


		private void btnSetRecorderOutSetup_Click(object sender, System.EventArgs e)
		{
			int addr;
			double lowTTL;
			double highTTL;
			int rslt;

			addr	= currAddr;
			lowTTL	= Decimal.ToDouble(udSetRecorderOutSetup_Zero.Value);
			highTTL = Decimal.ToDouble(udSetRecorderOutSetup_One.Value);

			// Both recorder levels are always sent in dBm.
			rslt = LB_API2_Declarations.LB_SetRecorderOutSetup(addr, lowTTL, highTTL, LB_API2_Declarations.PWR_UNITS.DBM);
			if(rslt > 0)
				lblSetRecorderOutSetup.Text = MSG_SUCCESS;
			else
				lblSetRecorderOutSetup.Text = MSG_FAILED;
		}

		private void btnGetRecorderOutSetup_Click(object sender, System.EventArgs e)
		{
			int addr;
			double lowTTL;
			double highTTL;
			LB_API2_Declarations.PWR_UNITS units;
			int rslt;

			addr	= currAddr;
			lowTTL	= 0;
			highTTL	= 0;
			units	= LB_API2_Declarations.PWR_UNITS.DBM;

			rslt = LB_API2_Declarations.LB_GetRecorderOutSetup(addr, ref lowTTL, ref highTTL, ref units);
			// The get reports whatever units the sensor returns. For example, -30 and 10 in DBM
			// show "-30.000 :10.000 :DBM: Success".
			if(rslt > 0)
				lblGetRecorderOutSetup.Text = string.Format("{0:F3} :",lowTTL) + string.Format("{0:F3} :",highTTL) + units.ToString() + ": Success";
			else
				lblGetRecorderOutSetup.Text = MSG_FAILED;
		}


		private void btnSetRecorderOutEnabled_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			// get the value from the the GUI combo box
			addr	= currAddr;
			// get the index of the combobox which corresponds to the value of the enumerated type
			enabled = (LB_API2_Declarations.FEATURE_STATE)cboSetRecorderOutEnabled.SelectedIndex;

			// try to execte the code
			rslt = LB_API2_Declarations.LB_SetRecorderOutEnabled(addr, enabled);
			// trap errors
			if(rslt > 0)
			{
				lblSetRecorderOutEnabled.Text = MSG_SUCCESS;
			}
			else
			{
				lblSetRecorderOutEnabled.Text = MSG_FAILED;
			}		
		}

		private void btnGetRecorderOutEnabled_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FEATURE_STATE enabled;
			int rslt;

			addr	= currAddr;
			enabled = LB_API2_Declarations.FEATURE_STATE.ST_OFF;
			rslt = LB_API2_Declarations.LB_GetRecorderOutEnabled(addr, ref enabled);
			if(rslt > 0)
			{
				lblGetRecorderOutEnabled.Text = enabled.ToString() + " : Success";
			}
			else
			{
				lblGetRecorderOutEnabled.Text = MSG_FAILED;
			}
		}



		private void btnPPInitializeSensor_Addr_Click(object sender, System.EventArgs e)
		{
			int addr;
			int rslt;
			
			// get the address of the selected sensor
			addr = currAddr;

			// validate connection and operation
			lblPPInitializeSensor_Addr.Text		= MSG_PLEASE_WAIT;
			lblPPInitializeSensor_Addr.Refresh();
			// Forced repaint so the wait message is visible during the blocking call. Any result
			// below 1 counts as failure.
			rslt = LB_API2_Declarations.LB_InitializeSensor_Addr(addr);
			if(rslt < 1)
				lblPPInitializeSensor_Addr.Text = MSG_FAILED;
			else
				lblPPInitializeSensor_Addr.Text = MSG_SUCCESS;
		}
	
		private void btnPP_GetTraceLength_Click(object sender, System.EventArgs e)
		{
			int addr;
			int traceLen;

			// get the address of the selected sensor
			addr = currAddr;

			// query 
			traceLen = LB_API2_Declarations.PP_GetTraceLength(addr);
			// The length is the return value itself rather than a ref argument, so anything below
			// 1 is read as failure. Both labels always get the same text.
			if(traceLen < 1)
			{
				lblPP_GetTraceLength.Text		= MSG_FAILED;
				lblPP_GetTraceLength_Tr.Text	= MSG_FAILED;
			}
			else
			{
				lblPP_GetTraceLength.Text		= traceLen.ToString() + " : Success";
				lblPP_GetTraceLength_Tr.Text	= traceLen.ToString() + " : Success";
			}
		}
	
		private void btnPP_GetTraceAvgs_Click(object sender, System.EventArgs e)
		{
			int addr;
			int numAvgs;
			int rslt;

			// get the address of the selected sensor
			addr = currAddr;

			// query 
			numAvgs = 0;
			rslt = LB_API2_Declarations.PP_GetTraceAvgs(addr, ref numAvgs);
			// The PP queries treat any result below 1 as failure, the same split as the
			// greater-than-zero success test in the other handlers.
			if(rslt < 1)
				lblPP_GetTraceAvgs.Text		= MSG_FAILED;
			else
				lblPP_GetTraceAvgs.Text		= numAvgs.ToString() + " : Success";
		}

		private void btnPP_GetAvgMode_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.AVG_MODE avgMode;
			int rslt;

			// get the address of the selected sensor
			addr = currAddr;

			// query 
			avgMode = LB_API2_Declarations.AVG_MODE.AVG_OFF;
			// AVG_OFF is only a seed for the ref argument. The mode is shown only on success.
			rslt = LB_API2_Declarations.PP_GetAvgMode(addr, ref avgMode);
			if(rslt < 1)
				lblPP_GetAvgMode.Text		= MSG_FAILED;
			else
				lblPP_GetAvgMode.Text		= avgMode.ToString() + " : Success";
		}

		private void btnPP_GetTriggerLevel_Click(object sender, System.EventArgs e)
		{
			int addr;
			double trigLevel;
			int rslt;

			// get the address of the selected sensor
			addr = currAddr;

			// query 
			trigLevel = 0;
			rslt = LB_API2_Declarations.PP_GetTriggerLevel(addr, ref trigLevel);
			if(rslt < 1)
				lblPP_GetTriggerLevel.Text		= MSG_FAILED;
			else
				lblPP_GetTriggerLevel.Text		= string.Format("{0:F3} dBm : ", trigLevel) + MSG_SUCCESS;
		}

		private void btnPP_GetTriggerSoure_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.TRIGGER_SOURCE trigSrc;
			int rslt;

			// get the address of the selected sensor
			addr = currAddr;

			// query 
			trigSrc = LB_API2_Declarations.TRIGGER_SOURCE.INT_AUTO_LEVEL;
			// INT_AUTO_LEVEL is only a seed for the ref argument. The source is shown only on
			// success.
			rslt = LB_API2_Declarations.PP_GetTriggerSoure(addr, ref trigSrc);
			if(rslt < 1)
				lblPP_GetTriggerSoure.Text		= MSG_FAILED;
			else
				lblPP_GetTriggerSoure.Text		= trigSrc.ToString() + " : Success";
		}

		private void btnPP_GetFilter_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FLT_CO_FREQ f_cutOff_Freq;
			int rslt;

			// get the address of the selected sensor
			addr = currAddr;

			// query 
			f_cutOff_Freq = LB_API2_Declarations.FLT_CO_FREQ.FLT_UNK;
			// FLT_UNK is only a seed for the ref argument. The cut-off is shown only on success.
			rslt = LB_API2_Declarations.PP_GetFilter(addr, ref f_cutOff_Freq);
			if(rslt < 1)
				lblPP_GetFilter.Text		= MSG_FAILED;
			else
				lblPP_GetFilter.Text		= f_cutOff_Freq.ToString() +" : Success";
		}

		private void btnPP_GetPoles_Click(object sender, System.EventArgs e)
		{
			int addr;
			LB_API2_Declarations.FLT_POLES poles;
			int rslt;

			// get the address of the selected sensor
			addr = currAddr;

			// query 
			poles = LB_API2_Declarations.FLT_POLES.ONE_POLE;
			// ONE_POLE is only a seed for the ref argument. The pole count is shown only on
			// success.
			rslt = LB_API2_Declarations.PP_GetPoles(addr, ref poles);
			if(rslt < 1)
				lblPP_GetPoles.Text			= MSG_FAILED;
			else
				lblPP_GetPoles.Text			= poles.ToString() + " : Success";
		}

		private void btnPP_GetSweepDelay_Click(object sender, System.EventArgs e)
		{
			int addr;
			int sweepDelay;
			int rslt;

			// get the address of the selected sensor
			addr = currAddr;

			// query 
			sweepDelay = 0;
			// The sweep delay is shown as a bare integer, with no unit attached.
			rslt = LB_API2_Declarations.PP_GetSweepDelay(addr, ref sweepDelay);
			if(rslt < 1)
				lblPP_GetSweepDelay.Text	= MSG_FAILED;
			else
				lblPP_GetSweepDelay.Text	= sweepDelay.ToString() + " : Success";
		}
	}
}
