/*
 * Holds the state of a tabbed Windows Forms test window whose messages speak of sensors,
 * addresses, traces and initialization: fixed message and number-format strings, four working
 * fields, and one field per control on its tab pages. No field here is given an initial value, so
 * each one holds null until it is assigned, and using one earlier throws NullReferenceException.
 * The constants that contain {0:d} or {1:d} placeholders are composite-format strings for
 * String.Format. The d specifier accepts only integral types, so passing a double or decimal
 * argument to them throws FormatException. Most control fields come in groups that share a suffix,
 * such as a Button, a result Label and an input control.
 */
using System.Windows.Forms;
using System.Text;

namespace BelriLia
{
    public partial class RgrTest_Tabbed : Form
    {
        #region Private Constants

            // UI Messages
            private const string MSG_4_SPC = "    ";
            /// <summary>
            /// Ends with a space so that text appended directly after it reads as a phrase. For
            /// example, MSG_ERROR_START + MSG_FAILED gives "Error - Failed". Concatenation adds no
            /// separator of its own, so without the trailing space the words would run together.
            /// </summary>
            private const string MSG_ERROR_START = "Error - ";
            /// <summary>
            /// A bare status word with no braces, so it can be concatenated as it is; passing it
            /// through String.Format would return it unchanged.
            /// </summary>
            private const string MSG_FAILED = "Failed";
            /// <summary>
            /// A plain literal, like MSG_FAILED. Comparing a control's Text against either one with
            /// == is an exact, case-sensitive ordinal match.
            /// </summary>
            private const string MSG_SUCCESS = "Success";
            
            /// <summary>
            /// Has no placeholders. A WinForms label repaints only when the message loop runs, so
            /// text set just before a blocking call on the UI thread does not appear until that
            /// call returns, unless the control is redrawn first, for example with Refresh().
            /// </summary>
            private const string MSG_PLEASE_WAIT = "...please wait...";
            // Count = ?
            private const string MSG_COUNT_UNKNOWN = "Count = ?";
            // Count = 
            private const string MSG_COUNT_KNOWN = "Count = ";

            // No sensor connected
            private const string MSG_NO_SENSOR_CONNECTED = "No sensor connected";
            // Sensor at address {0:d} is not connected
            private const string MSG_SENSOR_IS_NOT_CONNECTED = "Sensor at address {0:d} is not connected";

            // Disconnect and reconnect sensor then click OK
            private const string MSG_DISCONNECT_RECONNECT_SENSOR = "Please disconnect and reconnect sensor...then click OK";

            // The new address was successfully changed
            private const string MSG_ADDRESS_CHANGE_SUCCESSFUL = "The new address was successfully changed";
            // The new address was not successfully changed
            private const string MSG_ADDRESS_CHANGE_UNSUCCESSFUL = "The new address was not successfully changed";
            // The sensor must be initialized...click OK then wait"
            private const string MSG_INITIALIZING_SENSOR = "The sensor must be initialized...click OK then wait";
            // Sensor initialization failed
            private const string MSG_INITIALIZATION_FAILED = "Sensor initialization failed";

            // Address conflict results
            private const string MSG_ADRESSCONFLICTEXISTS_FAILED = "Unknown error";
            /// <summary>
            /// Together with MSG_ADRESSCONFLICTEXISTS_FAILED just above, this gives three distinct
            /// strings for one query: a failed call, a true answer and a false answer.
            /// </summary>
            private const string MSG_ADRESSCONFLICTEXISTS_TRUE = "Yes";
            /// <summary>
            /// Differs from the failure text, so a false answer and a failed call show different
            /// words.
            /// </summary>
            private const string MSG_ADRESSCONFLICTEXISTS_FALSE = "No";

            // Initializing sensor at addr={0:d}...
            private const string MSG_SENSOR_TRYING_TO_INITALIZE = "...initializing sensor at addr={0:d}...";
            // Unable to take a sweep and get the trace from addr {0:d}
            private const string MSG_GET_TRACE_ERROR = "Unable to take a sweep and get the trace from addr {0:d}";
            // Sweep taken at addr {0:d} array sized to {1:d} points and {2:d} points were received
            private const string MSG_GET_TRACE_SUCCEEDED = "Sweep taken at addr {0:d} array sized to {1:d} points and {2:d} points were retrived";

            // Sensor at address {0:d} had an error during initialization
            private const string MSG_SENSOR_FAILED_INITIALIZATION = "Sensor at address {0:d} had an error during initialization";

            // Unable to determine trace len at addr {0:d}
            private const string MSG_TRACE_LENGTH_ERROR = "Unable to determine trace len at addr {0:d}";
            // Trace len at addr {0:d} is: {1:d} points
            private const string MSG_TRACE_LENGTH = "Trace len at addr {0:d} is: {1:d} points";

            /// <summary>
            /// Composite format with alignment. {0,6:0} right-aligns the first argument in six
            /// characters, rounded to a whole number, and {1,10:0.00} right-aligns the second in
            /// ten characters with two decimals. Example: String.Format(FMT_INDEX_POWER, 12,
            /// -3.456) gives four spaces and 12, then five spaces and -3.46, then " dBm". Wider
            /// values are not cut, so columns drift from 1000000 upward, and the decimal separator
            /// follows the current culture.
            /// </summary>
            private const string FMT_INDEX_POWER = "{0,6:0}{1,10:0.00} dBm";
        #endregion

        #region Private Fields
            /// <summary>
            /// An array of LB_API2_Declarations.SDByte with no initializer, so it is null until
            /// assigned. Once assigned, its valid indexes run from 0 to Length - 1, and its Length
            /// is fixed for that array instance.
            /// </summary>
            private LB_API2_Declarations.SDByte[] sensDesc;
            /// <summary>
            /// Starts as null, not as an empty string, so string.IsNullOrEmpty is the check that
            /// covers both the unset state and a blank value.
            /// </summary>
            private string currSN;
            /// <summary>
            /// A single builder kept as a field rather than a local. Text appended in one use stays
            /// for the next unless it is emptied with Clear() or Length = 0, and the field is null
            /// until an instance is created.
            /// </summary>
            private System.Text.StringBuilder sb;
            /// <summary>
            /// Null until assigned. A .NET array's Length is fixed when the array is created, so a
            /// count of values actually received has to be kept separately. MSG_GET_TRACE_SUCCEEDED
            /// reports a sized length and a received count as two distinct numbers.
            /// </summary>
            private double[] trAry;
        #endregion

        #region Controls
            /// <summary>
            /// A TabPage appears only after it is added to a TabControl's TabPages collection.
            /// SelectedIndex reports the page in view and is -1 while the control has no pages.
            /// </summary>
            private TabControl tabMain;
            private TabPage tabIndexAddress;
            private TabPage tabInitCW;
            private Button btnCloseAll;
            /// <summary>
            /// Items holds objects and displays each through ToString(). SelectedIndex is -1 while
            /// nothing is selected, so an index read from this list has that case to handle before
            /// it is used to index anything.
            /// </summary>
            private ListBox lstLB_SensorList;
            private Button btnLB_SensorList;
            /// <summary>
            /// Declared beside btnLB_SensorCount. MSG_COUNT_UNKNOWN and MSG_COUNT_KNOWN share the
            /// prefix "Count = ", so MSG_COUNT_KNOWN + 3 gives "Count = 3", while the unknown form
            /// ends in a question mark.
            /// </summary>
            private Label lblLB_SensorCount;
            private Button btnLB_SensorCount;
            /// <summary>
            /// Named only by its type and a number, like the numbered labels and buttons further
            /// down. The name says nothing about what the control shows, so its Text and event
            /// wiring are the only guide to it.
            /// </summary>
            private Label label1;
            private Label lblLB_WillAddressConflict;
            /// <summary>
            /// A NumericUpDown Value is a decimal kept between Minimum and Maximum, which are 0 and
            /// 100 unless set otherwise. An address read from it needs an explicit cast, and
            /// casting a decimal above 255 to byte throws OverflowException in checked and
            /// unchecked code alike.
            /// </summary>
            private NumericUpDown udLB_WillAddressConflict;
            private Button btnLB_WillAddressConflict;
            private Label lblLB_AddressConflictExists;
            private Button btnLB_AddressConflictExists;
            /// <summary>
            /// Each address command has its own up-down field, so a value typed for one command
            /// cannot be read through another command's Value.
            /// </summary>
            private NumericUpDown udLB_ChangeAddress_NewAddress;
            private Button btnLB_ChangeAddress;
            private NumericUpDown udLB_SetAddress_Idx_Address;
            private Button btnLB_SetAddress_Idx;
            private Label lblLB_GetAddress_Idx;
            private Button btnLB_GetAddress_Idx;
            private Label lblLB_GetAddress_SN;
            private Button btnLB_GetAddress_SN;
            private Label lblVersion;
            private Button btnLB_GetFirmwareVersion;
            private Label lblLB_GetIndex_SN;
            private Button btnLB_GetIndex_SN;
            private Label lblLB_GetIndex_Addr;
            private Button btnLB_GetIndex_Addr;
            private Button btnLB_BlinkLED_SN;
            private Button btnLB_BlinkLED_Addr;
            private Button btnLB_BlinkLED_Idx;
            private CheckBox chkAutoFill;
            /// <summary>
            /// Declared together with txtSerNo, udIndex, udAddress, lblCurrMN and lstOptions. A
            /// GroupBox only frames the controls in its Controls collection and stores no values of
            /// its own.
            /// </summary>
            private GroupBox grpCurrentDevice;
            private ListBox lstOptions;
            private Label lblCurrMN;
            private Label label20;
            private NumericUpDown udAddress;
            private Label label19;
            private NumericUpDown udIndex;
            private Label label18;
            /// <summary>
            /// Text returns exactly what was typed, including leading or trailing spaces, so a
            /// serial number read from it matches another string only if the spaces agree.
            /// </summary>
            private TextBox txtSerNo;
            private Label label21;
            private Button btnClear;
            private Label lblLB_SetAddress_Idx;
            private Label lblLB_SetAddress_SN;
            private NumericUpDown udLB_SetAddress_SN_Addr;
            private Button btnLB_SetAddress_SN;
            private Label lblLB_ChangeAddress;
            private Label lblLB_BlinkLED_SN;
            private Label lblLB_BlinkLED_Addr;
            private Label lblLB_BlinkLED_Idx;
            private Label lblLB_GetCalDueDate;
            private Button btnLB_GetCalDueDate;
            /// <summary>
            /// Value is a DateTime that keeps a time of day even when only the date is displayed,
            /// and Value.Date drops that time. Setting Value outside MinDate..MaxDate throws
            /// ArgumentOutOfRangeException.
            /// </summary>
            private DateTimePicker dtLB_SetCalDueDate;
            private Button btnLB_SetCalDueDate;
            private Label lblLB_SetCalDueDate;
            private Label lblLB_GetSerNo_Addr;
            private Button btnLB_GetSerNo_Addr;
            private Label lblLB_GetSerNo_Idx;
            private Button btnLB_GetSerNo_Idx;
            private Label label14;
            private Label label10;
            private Label lblLB_IsSensorConnected_Addr;
            /// <summary>
            /// Example: String.Format(MSG_SENSOR_IS_NOT_CONNECTED, 3) gives "Sensor at address 3 is
            /// not connected". Passing this up-down's decimal Value straight in throws
            /// FormatException, because d formats only integral types, so the value has to be cast
            /// to an integer type first.
            /// </summary>
            private NumericUpDown udLB_IsSensorConnected_Addr;
            private Button btnLB_IsSensorConnected_Addr;
            private Label label11;
            private Label label12;
            /// <summary>
            /// The connected check has both an address input above and this serial-number text
            /// input, each with its own button and result label.
            /// </summary>
            private TextBox txtLB_IsSensorConnected_SN;
            private Label lblLB_IsSensorConnected_SN;
            private Button btnLB_IsSensorConnected_SN;
            private Label lblLB_GetModelNumber_Addr;
            private Button btnLB_GetModelNumber_Addr;
            private Label lblLB_GetModelNumber_Idx;
            private Button btnLB_GetModelNumber_Idx;
            private Label lblLB_GetModelNumber_SN;
            private Button btnLB_GetModelNumber_SN;
            /// <summary>
            /// Initialization comes in three variants keyed by serial number, address and index,
            /// each with its own button and result label. MSG_SENSOR_FAILED_INITIALIZATION
            /// formatted with address 4 reads "Sensor at address 4 had an error during
            /// initialization".
            /// </summary>
            private Label lblLB_InitializeSensor_SN;
            private Label lblLB_InitializeSensor_Addr;
            private Label lblLB_InitializeSensor_Idx;
            private Button btnLB_InitializeSensor_SN;
            private Button btnLB_InitializeSensor_Addr;
            private Button btnLB_InitializeSensor_Idx;
            private CheckBox ckPulsePF;
            private CheckBox ckCWPF;
            /// <summary>
            /// SelectedIndex is -1 and SelectedItem is null until a choice is made, so using the
            /// selection as an array position or enum value needs that case excluded first.
            /// </summary>
            private ComboBox cboLB_SetMeasurementPowerUnits;
            private Label label2;
            private Label lblLB_GetMeasurementPowerUnits;
            private Button btnLB_GetMeasurementPowerUnits;
            private Label lblLB_SetMeasurementPowerUnits;
            private Button btnLB_SetMeasurementPowerUnits;
            private Label label3;
            private Label label4;
            /// <summary>
            /// Averages are held as text here, so a number has to be parsed from Text. int.Parse
            /// throws FormatException on non-numeric text and OverflowException on values beyond
            /// Int32, while int.TryParse returns false in both cases.
            /// </summary>
            private TextBox txtLB_GetAverages;
            private TextBox txtLB_SetAverages;
            private Button btnLB_GetAverages;
            private Label lblLB_SetAverages;
            private Button btnLB_SetAverages;
            private Label label6;
            private Label label5;
            private TextBox txtLB_GetFrequency;
            /// <summary>
            /// double.Parse reads this text with the current culture, so "1.5" and "1,5" can mean
            /// different numbers on machines with different decimal separators. Passing
            /// CultureInfo.InvariantCulture fixes the separator to a period.
            /// </summary>
            private TextBox txtLB_SetFrequency;
            private Label lblLB_GetFrequency;
            private Button btnLB_GetFrequency;
            private Button btnLB_SetFrequency;
            private CheckBox cbLB_MeasurePulse;
            private Label lblLB_MeasurePulse;
            private Button btnLB_MeasurePulse;
            private CheckBox cbLB_MeasureCW;
            private Label lblLB_MeasureCW;
            private Button btnLB_MeasureCW;
            private Label lblLB_SetFrequency;
            private Label lblLB_GetAverages;
            /// <summary>
            /// Timer resolves to System.Windows.Forms.Timer, because neither imported namespace has
            /// another Timer type. Its Tick runs on the UI thread, so a slow handler freezes the
            /// form. It starts disabled, with Interval at 100 ms until changed.
            /// </summary>
            private Timer tmrLB_MeasureCW;
            /// <summary>
            /// A second WinForms timer on the same thread. Its Tick handler and the one above run
            /// one after another, never in parallel, so fields used by both are not accessed
            /// concurrently by them.
            /// </summary>
            private Timer tmrLB_MeasurePulse;
            private TabPage tabLimits;
            /// <summary>
            /// The lower and upper limits are separate up-downs, each with its own Minimum and
            /// Maximum, so nothing in these declarations keeps the lower value below the upper.
            /// </summary>
            private NumericUpDown udLB_SetDoubleSidedLimit_Lower;
            private NumericUpDown udLB_SetDoubleSidedLimit_Upper;
            private Button btnLB_GetSingleSidedLimit;
            private Label lblGetSingleSidedLimit;
            private Button btnSetSingleSidedLimit;
            private Label lblSetSingleSidedLimit;
            private NumericUpDown udSetSingleSidedLimit;
            private Label lblLB_SetDoubleSidedLimit;
            private Label lblGetDoubleSidedLimit;
            private Button btnSetDoubleSidedLimit;
            private Button btnGetDoubleSidedLimit;
            private Label lblLB_GetLimitEnabled_Rslt;
            private Label lblLB_SetLimitEnabled_Rslt;
            private Button btnLB_GetLimitEnabled;
            private Button btnLB_SetLimitEnabled;
            private Label lblLB_GetLimitEnabled_State;
            private ComboBox cboLB_SetLimitEnabled_State;
            private ComboBox cboSetSingleSidedLimit_Rule;
            private ComboBox cboLB_SetDoubleSidedLimit_Rule;
            private Label lblGetDoubleSidedLimit_Rslt;
            private TabPage tabMeasSettings_1;
            private Label lblLB_GetAntiAliasing;
            private Button btnLB_GetAntiAliasing;
            private Button btnLB_SetAntiAliasing;
            private ComboBox cboLB_SetAntiAliasing;
            private Label lblLB_SetAntiAliasing;
            private ComboBox cboSetAutoPulseEnabled;
            private Label lblSetAutoPulseEnabled;
            private Label lblGetAutoPulseEnabled;
            private Button btnGetAutoPulseEnabled;
            private Button btnSetAutoPulseEnabled;
            private Button btnLB_SetPulseCriteria;
            private Label lblLB_SetPulseCriteria;
            private NumericUpDown udLB_SetPulseCriteria;
            private Button btnLB_GetPulseCriteria;
            private Label lblLB_GetPulseCriteria;
            private Button btnSetDutyCyclePerCent;
            private Label lblSetDutyCyclePerCent;
            /// <summary>
            /// Setting Value outside Minimum..Maximum in code throws ArgumentOutOfRangeException,
            /// while a value typed by the user is clamped into that range when it is validated. A
            /// percentage fits the default 0..100 range.
            /// </summary>
            private NumericUpDown udSetDutyCyclePerCent;
            private ComboBox cboSetDutyCycleEnabled;
            private Label lblSetDutyCycleEnabled;
            private Label lblGetDutyCycleEnabled;
            private Button btnGetDutyCycleEnabled;
            private Button btnSetDutyCycleEnabled;
            private Button btnGetDutyCyclePerCent;
            private Label lblGetDutyCyclePerCent;
            private Button btnLB_GetOffset;
            private Label lblLB_GetOffset;
            private Button btnLB_SetOffset;
            private Label lblLB_SetOffset;
            /// <summary>
            /// Minimum defaults to 0, so a negative offset cannot be entered unless Minimum is
            /// lowered.
            /// </summary>
            private NumericUpDown udLB_SetOffset;
            private ComboBox cboLB_SetOffsetEnabled;
            private Label lblLB_SetOffsetEnabled;
            private Label lblLB_GetOffsetEnabled;
            private Button btnLB_GetOffsetEnabled;
            private Button btnLB_SetOffsetEnabled;
            private Button btnLB_GetCWReference;
            private Label lblLB_GetCWReference;
            private Button btnLB_SetCWReference;
            private Label lblLB_SetCWReference;
            private NumericUpDown udLB_SetCWReference;
            private Button btnLB_SetPulseReference;
            private Button btnLB_SetResponse;
            private ComboBox cboLB_SetResponseEnabled;
            private Label lblLB_SetResponseEnabled;
            private Label lblLB_GetResponseEnabled;
            private Button btnLB_GetResponseEnabled;
            private Button btnLB_SetResponseEnabled;
            private Label lblLB_SetResponse;
            private Label lblLB_SetPulseReference;
            private TabPage tabTriggering;
            /// <summary>
            /// Each TTL setting below follows the same group pattern: a Set combo, a Set button, a
            /// Get button and two result labels, one for setting and one for reading.
            /// </summary>
            private ComboBox cboSetTTLTriggerOutInverted;
            private Label lblSetTTLTriggerOutInverted;
            private Label lblGetTTLTriggerOutInverted;
            private Button btnGetTTLTriggerOutInverted;
            private Button btnSetTTLTriggerOutInverted;
            private ComboBox cboSetTTLTriggerOutEnabled;
            private Label lblSetTTLTriggerOutEnabled;
            private Label lblGetTTLTriggerOutEnabled;
            private Button btnGetTTLTriggerOutEnabled;
            private Button btnSetTTLTriggerOutEnabled;
            private ComboBox cboSetTTLTriggerInInverted;
            private Label lblSetTTLTriggerInInverted;
            private Label lblGetTTLTriggerInInverted;
            private Button btnGetTTLTriggerInInverted;
            private Button btnSetTTLTriggerInInverted;
            private ComboBox cboSetTTLTriggerInEnabled;
            private Label lblSetTTLTriggerInEnabled;
            private Label lblGetTTLTriggerInEnabled;
            private Button btnGetTTLTriggerInEnabled;
            private Button btnSetTTLTriggerInEnabled;
            private Button btnGetTTLTriggerInTimeOut;
            private Label lblGetTTLTriggerInTimeOut;
            private Button btnSetTTLTriggerInTimeOut;
            private Label lblSetTTLTriggerInTimeOut;
            private NumericUpDown udSetTTLTriggerInTimeOut;
            private TabPage tabRecorderOut;
            private Button btnGetRecorderOutSetup;
            private Label lblGetRecorderOutSetup;
            private Button btnSetRecorderOutSetup;
            private Label lblSetRecorderOutSetup;
            private NumericUpDown udSetRecorderOutSetup_Zero;
            private NumericUpDown udSetRecorderOutSetup_One;
            private ComboBox cboSetRecorderOutEnabled;
            private Label lblSetRecorderOutEnabled;
            private Label lblGetRecorderOutEnabled;
            private Button btnGetRecorderOutEnabled;
            private Button btnSetRecorderOutEnabled;
            private Label label8;
            private Label label7;
            private TabPage tabPPSetup;
            private TabPage tabPPMarkers;
            private TabPage tabPPGates;
            /// <summary>
            /// Example: String.Format(MSG_SENSOR_TRYING_TO_INITALIZE, 4) gives "...initializing
            /// sensor at addr=4...". The address has to be an integral type to satisfy the d
            /// specifier.
            /// </summary>
            private Label lblPPInitializeSensor_Addr;
            private Button btnPPInitializeSensor_Addr;
            private Button btnPP_SetSweepTime;
            private ComboBox cboSetSweepTime;
            private Label lblSetSweepTime;
            private Button btnGetSweepTime;
            private Label lblGetSweepTime;
            /// <summary>
            /// Example: String.Format(MSG_TRACE_LENGTH, 2, 500) gives "Trace len at addr 2 is: 500
            /// points". MSG_TRACE_LENGTH_ERROR takes only the address placeholder.
            /// </summary>
            private Button btnPP_GetTraceLength;
            private Label lblPP_GetTraceLength;
            private Button btnPP_GetTriggerSoure;
            private Label lblPP_GetTriggerSoure;
            private Button btnPP_SetTriggerSoure;
            private ComboBox cboPP_SetTriggerSoure;
            private Label lblPP_SetTriggerSoure;
            private Label lblPP_GetTriggerLevel;
            private Button btnPP_GetTriggerLevel;
            private NumericUpDown udPP_SetTriggerLevel_Level;
            private Button btnPP_SetTriggerLevel;
            private Label lblPP_SetTriggerLevel;
            private Label lblPP_GetAvgMode;
            private Label lblPP_SetAvgMode;
            private Button btnPP_GetAvgMode;
            private Button btnPP_SetAvgMode;
            private ComboBox cboPP_SetAvgMode;
            private NumericUpDown udPP_SetSweepDelay_Delay;
            private Button btnPP_SetSweepDelay;
            private Label lblPP_SetSweepDelay;
            private Button btnPP_SetPoles;
            private ComboBox cboPP_SetPoles;
            private Label lblPP_SetPoles;
            private Button btnPP_SetFilter;
            private ComboBox cboPP_SetFilter;
            private Label lblPP_SetFilter;
            private Button btnPP_GetSweepDelay;
            private Button btnPP_GetPoles;
            private Button btnPP_GetFilter;
            private Button btnPP_GetTraceAvgs;
            private NumericUpDown udPP_SetTraceAvgs_Avgs;
            private Button btnPP_SetTraceAvgs;
            private Label lblPP_SetTraceAvgs;
            private Label lblPP_GetTraceAvgs;
            private Label lblPP_GetSweepDelay;
            private Label lblPP_GetPoles;
            private Label lblPP_GetFilter;
            private TabPage tabGetTrace;
            /// <summary>
            /// MSG_GET_TRACE_SUCCEEDED takes three integers in the order address, sized length and
            /// received count. For example, arguments 1, 500 and 498 put those numbers in that
            /// order, so swapping the last two arguments would misreport which count is which.
            /// </summary>
            private Button btnPP_GetTrace;
            private Label lblPP_GetTrace;
            /// <summary>
            /// Rows padded with spaces, such as those built from FMT_INDEX_POWER, line up in
            /// columns only when the ListBox uses a fixed-width font. Adding thousands of rows one
            /// at a time repaints each time unless the adds are wrapped in BeginUpdate and
            /// EndUpdate.
            /// </summary>
            private ListBox lstPP_GetTrace;
            private Button btnGetSweepDelayMode;
            private Label lblGetSweepDelayMode;
            private Button btnSetSweepDelayMode;
            private Label lblSetSweepDelayMode;
            private Label label30;
            private Label label31;
            /// <summary>
            /// The _Mkrs threshold and criterion up-downs are distinct fields from the _Gates pair
            /// further down, so a value entered in one reaches the other only if code copies it.
            /// </summary>
            private NumericUpDown udPP_GetPeaks_Idx_MeasThresh_Mkrs;
            private NumericUpDown udPP_GetPeaks_Idx_PkCrit_Mkrs;
            private Label lblPP_CurrTrace2AnalysisTrace_Mrks;
            private Button btnPP_CurrTrace2AnalysisTrace_Mrks;
            private Label lblPP_GetPeaks_Val_Count;
            private Label lblPP_GetPeaks_Idx_Count;
            private ListBox lstPP_GetPeaks_Idx;
            private Button btnPP_GetPeaks_Idx;
            private ListBox lstPP_GetPeaks_Val;
            private Button btnPP_GetPeaksFromTr_Val;
            private Label lblPP_MarkerNextPk;
            private Button btnPP_MarkerNextPk;
            private Label lblPP_MarkerToLowestPk;
            private Button btnPP_MarkerToLowestPk;
            private Label lblPP_MarkerPrevPk;
            private Button btnPP_MarkerPrevPk;
            private Label lblPP_MarkerToLastPk;
            private Button btnPP_MarkerToLastPk;
            private Label lblPP_MarkerToFirstPk;
            private Button btnPP_MarkerToFirstPk;
            private Label lblPP_MarkerPkHigher;
            private Button btnPP_MarkerPkHigher;
            private Label lblPP_MarkerPkLower;
            private Button btnPP_MarkerPkLower;
            private Label lblPP_SetMarkerMode;
            private Label lblPP_MarkerToPk;
            private Button btnPP_MarkerToPk;
            private Label label36;
            private Label lblPP_GetMarkerMode;
            private Button btnPP_GetMarkerMode;
            private ComboBox cboPP_SetMarkerMode;
            /// <summary>
            /// The marker index is a decimal Value that needs a cast to int. It is separate from
            /// udGateIdx, so marker and gate commands pick their indexes independently.
            /// </summary>
            private NumericUpDown udMkrIdx;
            private Button btnPP_SetMarkerMode;
            private NumericUpDown udSetGetMarkerPosition;
            private Label lblSetGetMarkerPosition;
            private Button btnSetGetMarkerPosition;
            private NumericUpDown udSetGetMarkerTime;
            private Label lblSetGetMarkerTime;
            private Button btnSetGetMarkerTime;
            private Label lblGetMarkerAmp;
            private Button btnGetMarkerAmp;
            private Label lblGetMarkerDeltaAmp;
            private Button btnGetMarkerDeltaAmp;
            private NumericUpDown udSetGetDeltaMarkerTime;
            private Label lblSetGetDeltaMarkerTime;
            private Button btnSetGetDeltaMarkerTime;
            private ComboBox cboSetSweepDelayMode;
            private Button btnPP_GetTraceLength_Tr;
            private Label lblPP_GetTraceLength_Tr;
            private Button btnPP_GetAnalysisTraceLength;
            private Label lblPP_GetAnalysisTraceLength;
            private Label lblPP_CurrTrace2AnalysisTrace;
            private Button btnPP_CurrTrace2AnalysisTrace;
            private Button btnCopy;
            /// <summary>
            /// One ToolTip component serves many controls: each control's text is attached with
            /// SetToolTip, and setting null or an empty string removes it.
            /// </summary>
            private ToolTip tt;
            private NumericUpDown udGateEndTime;
            private Label lblGateEndTime;
            private Button btnGateEndTime;
            private NumericUpDown udGateStartTime;
            private Label lblGateStartTime;
            private Button btnGateStartTime;
            private Label lblGatePositionIsValid;
            private Button btnGatePositionIsValid;
            private NumericUpDown udGateEndPosition_Pos;
            private Label lblGateEndPosition;
            private Button btnGateEndPosition;
            private Label label13;
            private Label label15;
            private NumericUpDown udGateStartPosition_Pos;
            private Label lblGateStartPosition;
            private Button btnGateStartPosition;
            private Label lblPP_SetGateMode;
            private ComboBox cboPP_SetGateMode_Mode;
            private Button btnPP_SetGateMode;
            private NumericUpDown udStartEndTime_End;
            private NumericUpDown udStartEndTime_Start;
            private Label lblStartEndTime;
            private Button btnStartEndTime;
            private NumericUpDown udStartEndPos_End;
            private NumericUpDown udStartEndPos_Start;
            private Label lblStartEndPos;
            private Button btnStartEndPos;
            private Label lblStartTime;
            private Button btnStartTime;
            private Label lblStartPos;
            private Button btnStartPos;
            private Label lblEndTime;
            private Button btnEndTime;
            private Label lblEndPos;
            private Button btnEndPos;
            private Label label17;
            private NumericUpDown udGateIdx;
            private Label lblPP_CurrTrace2AnalysisTrace_Gates;
            private Button btnPP_CurrTrace2AnalysisTrace_Gates;
            private Label lblPP_MarkerPosIsValid;
            private Button btnPP_MarkerPosIsValid;
            private Label lblPP_GetGateDroop;
            private Button btnPP_GetGateDroop;
            private Label lblPP_GetGateDutyCycle;
            private Button btnPP_GetGateDutyCycle;
            private Label lblPP_GetGatePRF;
            private Button btnPP_GetGatePRF;
            private Label lblPP_GetGatePRT;
            private Button btnPP_GetGatePRT;
            private Label lblPP_GetGatePulseWidth;
            private Button btnPP_GetGatePulseWidth;
            private Label lblPP_GetGateFallTime;
            private Button btnPP_GetGateFallTime;
            private Label lblPP_GetGateRiseTime;
            private Button btnPP_GetGateRiseTime;
            private Label lblPP_GetGateCrestFactor;
            private Button btnPP_GetGateCrestFactor;
            private Label lblPP_GetGateAveragePower;
            private Button btnPP_GetGateAveragePower;
            private Label lblPP_GetGatePeakPower;
            private Button btnPP_GetGatePeakPower;
            private Label label23;
            /// <summary>
            /// From here the numbered Button, Label and NumericUpDown fields form runs of similar
            /// shape, with four up-downs among them, numericUpDown3 through numericUpDown6. Their
            /// names give no role, so each control's purpose is known only from its Text and its
            /// handlers.
            /// </summary>
            private Button button3;
            private Label label24;
            private Button button4;
            private Label label25;
            private Button button5;
            private Label label26;
            private Button button6;
            private Label label27;
            private Button button7;
            private Label label28;
            private Button button8;
            private Label label29;
            private Button button9;
            private Label label32;
            private Label label33;
            private Button button10;
            private Label label34;
            private NumericUpDown numericUpDown3;
            private Label label35;
            private Button button11;
            private Button button12;
            private Label label37;
            private Button button13;
            private Label label38;
            private Button button14;
            private Label label39;
            private Button button15;
            private Label label40;
            private Button button16;
            private Label label41;
            private Button button17;
            private Label label42;
            private Button button18;
            private Label label43;
            private Button button19;
            private Label label44;
            private Button button20;
            private Label label45;
            private Label label46;
            private Button button21;
            private Label label47;
            private NumericUpDown numericUpDown4;
            private Label label48;
            private Button button22;
            private Button button23;
            private Label label49;
            private Button button24;
            private Label label50;
            private Button button25;
            private Label label51;
            private Button button26;
            private Label label52;
            private Button button27;
            private Label label53;
            private Button button28;
            private Label label54;
            private Button button29;
            private Label label55;
            private Button button30;
            private Label label56;
            private Button button31;
            private Label label57;
            private Label label58;
            private Button button32;
            private Label label59;
            private NumericUpDown numericUpDown5;
            private Label label60;
            private Button button33;
            private Button button34;
            private Label label61;
            private Button button35;
            private Label label62;
            private Button button36;
            private Label label63;
            private Button button37;
            private Label label64;
            private Button button38;
            private Label label65;
            private Button button39;
            private Label label66;
            private Button button40;
            private Label label67;
            private Button button41;
            private Label label68;
            private Button button42;
            private Label label69;
            private Button button43;
            private Label label70;
            private Label label71;
            private NumericUpDown numericUpDown6;
            private Label label72;
            private Button button44;
            private Button button45;
            private Label label73;
            private Button button46;
            /// <summary>
            /// Assigning a new Image replaces the reference but does not dispose the previous
            /// bitmap. Drawing made directly with CreateGraphics is erased at the next repaint,
            /// whereas an assigned Image or a Paint handler survives repaints.
            /// </summary>
            private PictureBox pbTrace;
            private Button btnDraw;
            private Button btnPP_GetTraceDC;
            private Button btnPP_GetTracePkPwr;
            private Button btnPP_GetTraceCrestFactor;
            private Button btnPP_GetTracePulsePower;
            private Button btnPP_GetTraceAvgPower;
            private Label lblPP_GetTraceDC;
            private Label lblPP_GetTracePkPwr;
            private Label lblPP_GetTraceCrestFactor;
            private Label lblPP_GetTracePulsePower;
            private Label lblPP_GetTraceAvgPower;
            private ComboBox cboPP_SetTriggerOut;
            private Button btnPP_GetTriggerOut;
            private Label lblPP_GetTriggerOut;
            private Button btnPP_SetTriggerOut;
            private Label lblPP_SetTriggerOut;
            private ComboBox cboPP_SetTriggerEdge;
            private Button btnPP_GetTriggerEdge;
            private Label lblPP_GetTriggerEdge;
            private Button btnPP_SetTriggerEdge;
            private Label lblPP_SetTriggerEdge;
            private Label label22;
            private Label label75;
            private NumericUpDown udPP_GetPeaks_Idx_MeasThresh_Gates;
            private NumericUpDown udPP_GetPeaks_Idx_PkCrit_Gates;
            /// <summary>
            /// Holds the option setters for model number, connectors, trigger, filter, best match,
            /// recorder output, calibration and warranty, together with the text box and masked box
            /// declared with them.
            /// </summary>
            private TabPage tabOptions;
            private Label lblLB_SetCalOptExpDate;
            private ComboBox cboLB_SetCalAndWtyOption;
            private Button btnLB_SetCalOptExpDate;
            private Label lblLB_SetCalAndWtyOption;
            /// <summary>
            /// This picker and dtLB_SetWtyOptExpDate are separate DateTimePicker fields from
            /// dtLB_SetCalDueDate, each with its own Value, MinDate and MaxDate.
            /// </summary>
            private DateTimePicker dtLB_SetCalOptExpDate;
            private Button btnLB_SetCalAndWtyOption;
            private Label lblLB_SetConnectorOption;
            private ComboBox cboLB_SetConnectorOption;
            private Button btnLB_SetConnectorOption;
            private Label lblLB_SetRecorderOutOption;
            private ComboBox cboLB_SetRecorderOutOption;
            private Button btnLB_SetRecorderOutOption;
            private Label lblLB_SetModelNumber;
            private ComboBox cboLB_SetModelNumber;
            private Button btnLB_SetModelNumber;
            private Label lblLB_SetTriggerOpt;
            private ComboBox cboLB_SetTriggerOpt;
            private Button btnLB_SetTriggerOpt;
            private Label lblLB_SetFilterOpt;
            private Button btnLB_SetFilterOpt;
            private Label lblLB_SetBestMatchOpt;
            private ComboBox cboLB_SetBestMatchOpt;
            private Button btnLB_SetBestMatchOpt;
            private ComboBox cboLB_SetFilterOpt;
            private Label lblLB_SetSerialNumber;
            private Button btnLB_SetSerialNumber;
            private DateTimePicker dtLB_SetWtyOptExpDate;
            private Label lblLB_SetWtyOptExpDate;
            private Button btnLB_SetWtyOptExpDate;
            private Label label86;
            /// <summary>
            /// Text follows the Mask and TextMaskFormat settings. PasswordChar or
            /// UseSystemPasswordChar only hides what is displayed, not what Text returns.
            /// </summary>
            private MaskedTextBox txtPassWord;
            private TextBox txtLB_SetSerialNumber;
            private Label lblPP_GetGateOverShoot;
            private Button btnPP_GetGateOverShoot;
            private Label lblLB_DriverVersion;
            private Button btnLB_DriverVersion;
            private Label lblPP_GetGatePulsePower;
            private Button btnPP_GetGatePulsePower;
            private Timer tmrDiagCW;
            /// <summary>
            /// ShowDialog returns DialogResult.OK when a folder is chosen, and SelectedPath is
            /// meaningful only then. On Cancel, SelectedPath keeps its earlier value.
            /// </summary>
            private FolderBrowserDialog brwsPath;
            private TabPage tabDiag;
            private CheckBox chkLog2File;
            private GroupBox groupBox1;
            private TextBox txtFileName;
            private Button btnNewDefault;
            private Label label74;
            private Label label16;
            private Button btnBrowse;
            /// <summary>
            /// Path and file name are separate boxes. Path.Combine joins them and inserts a
            /// separator only when the first part lacks one. If the file name is itself rooted,
            /// Combine returns the file name alone.
            /// </summary>
            private TextBox txtPath;
            /// <summary>
            /// Radio buttons with AutoCheck, which is on by default, uncheck one another within the
            /// same parent container, so at most one of rbCreateOverwrite and rbAppend is Checked
            /// at a time. Both may be unchecked until one is chosen.
            /// </summary>
            private RadioButton rbCreateOverwrite;
            private RadioButton rbAppend;
            private Label label9;
            /// <summary>
            /// Unlike the averages text boxes, this input is a NumericUpDown, so its value arrives
            /// as a decimal already limited to its range rather than as text to parse.
            /// </summary>
            private NumericUpDown udAverages;
            private CheckBox chkLogToList;
            private CheckBox chkContinuousDiag;
            private Button btnClrDiagList;
            /// <summary>
            /// A ListBox sets no limit on Items, so rows added during a long continuous run
            /// accumulate until Items.Clear() is called. Setting TopIndex keeps the newest row in
            /// view.
            /// </summary>
            private ListBox lstDiagRslt;
            private Button btnLB_DiagCW;
            private Label label76;
            private NumericUpDown udPulseEdgesTime;
            private Label lblPulseEdgesTime;
            private Button btnPP_GetPulseEdgesTime;
            private NumericUpDown udPulseEdgesPos;
            private Label lblPulseEdgesPos;
            private Button btnPP_GetPulseEdgesPosition;
            private Label lblGetMarkerTime;
            private Button btnPP_GetMarkerPositionTime;
            private Label lblGetMarkerPosition;
            private Button btnGetMarkerPosition;
            private Button btnLB_DiagStoreCoeff;
            private Button btnLB_DiagGetRawBuff;
            private Button btnClearRawBuff;
            private ListBox lstRawBuff;
            private Label lblGetDeltaMarkerTime;
            private Button btnGetDeltaMarkerTime;
            private Button cmdDiagSweep;
            private Label lblDiagSweepPass;
            private GroupBox groupBox2;
            /// <summary>
            /// Another radio pair, declared beside groupBox2. Exclusivity works per parent
            /// container, so this pair and rbCreateOverwrite/rbAppend act independently only if
            /// they sit in different containers.
            /// </summary>
            private RadioButton rbDiagCont;
            private RadioButton rbDiagSgl;
            private NumericUpDown udDiagSweepInterval;
            /// <summary>
            /// Timer.Interval is an int in milliseconds, and setting it below 1 throws
            /// ArgumentOutOfRangeException. A value from a decimal up-down therefore needs
            /// converting, and it must be at least 1 before it is assigned.
            /// </summary>
            private Timer tmrContSweep;
            private Label lblDiagSweepFail;
            /// <summary>
            /// These five labels are internal rather than private, so any code in the same assembly
            /// can reach them through a form instance. Every other field in this class is private.
            /// </summary>
            internal Label label77;
            internal Label label78;
            internal Label label79;
            internal Label label80;
            internal Label label81;
            private Label lblBurstMin;
            private CheckBox chkBurstTrigExt;
            private Label lblBurstAvg;
            /// <summary>
            /// Burst time and burst delay are independent up-downs with their own ranges and
            /// DecimalPlaces, and neither field limits the other.
            /// </summary>
            private NumericUpDown udBurstTime;
            private NumericUpDown udBurstDelay;
            private Label lblBurstPeak;
            private Button btnLB_MeasureBurst_DBM;
            private Label lblPP_GetTimeOut;
            private Button btnPP_GetTimeOut;
            /// <summary>
            /// The timeout is a decimal Value. A cast to int truncates toward zero, so 2.9 becomes
            /// 2, while Convert.ToInt32 rounds to the nearest integer, with ties going to even, so
            /// 2.9 becomes 3.
            /// </summary>
            private NumericUpDown udPP_SetTimeOut;
            private Button btnPP_SetTimeOut;
            private Label lblPP_SetTimeOut;
        #endregion
    }
}
