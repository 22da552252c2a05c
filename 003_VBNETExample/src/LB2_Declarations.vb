''' <summary>
''' Declarations of the sensor driver library LB_API2.dll, shared by both programs (002 calls it
''' as LB_API2_Declarations). Return values: 1 or more is success, 0 or below is failure, unless
''' a count, length, address or index is returned.
''' </summary>
''' <remarks>
''' Serial numbers passed in are marked LPStr so they stay ByVal for C# callers; a plain ByVal
''' String in a Declare is a buffer the driver writes back into (VB callers only).
''' </remarks>
Public Class LB2_Declarations

#Region "Enums"

    ''' <summary>
    ''' Every enum here is Integer-backed and numbered from 0 in declared order, and it crosses to
    ''' the driver as that number: ST_OFF is 0 and ST_ON is 1. Reordering or inserting a member
    ''' changes the number the driver receives or the name a returned number maps to.
    ''' </summary>
    Public Enum FEATURE_STATE
        ST_OFF
        ST_ON
    End Enum

    ''' <summary>
    ''' The driver writes one of these ordinals through the ByRef model parameters. The 18 members
    ''' run from 0 (MNUknwn) to 17 (GT8555A). A number outside that range still converts to the enum
    ''' type, but it matches no named member.
    ''' </summary>
    Public Enum MODEL_NUMBER
        MNUknwn
        LB4xxA
        LB478A
        LB479A
        LB480A
        LB559A
        LB579A
        LB589A
        LB679A
        LB680A
        GOEMOEM
        GUnSet
        GT8888A
        GT8551A
        GT8552A
        GT8553A
        GT8554A
        GT8555A
    End Enum

    ''' <summary>
    ''' NOT_SET is 0, N_TYPE is 1 and SMA_TYPE is 2, as LB_GetConnectorOption returns them through
    ''' its ByRef argument.
    ''' </summary>
    Public Enum CONN_TYPES
        NOT_SET
        N_TYPE
        SMA_TYPE
    End Enum

    ''' <summary>Order follows the units combo box: "DBM = 0" ... "DBREL = 8".</summary>
    Public Enum PWR_UNITS
        ''' <summary>
        ''' The same ordinals serve the measurement units and the units argument that goes with a
        ''' reference, limit or recorder value. For example, W is 6 and V is 7.
        ''' </summary>
        DBM
        DBW
        DBKW
        DBUV
        DBMV
        DBV
        W
        V
        DBREL
    End Enum

    ''' <summary>
    ''' LIMITS_OFF is 0. SINGLE_SIDED (1) matches the single limit and SS_RULE of
    ''' LB_SetSingleSidedLimit. DOUBLE_SIDED (2) matches the lower/upper pair and DS_RULE of
    ''' LB_SetDoubleSidedLimit.
    ''' </summary>
    Public Enum LIMIT_STYLE
        LIMITS_OFF
        SINGLE_SIDED
        DOUBLE_SIDED
    End Enum

    ''' <summary>
    ''' This is the rule for one limit, numbered 0 to 3 in the order shown. It is passed with the
    ''' limit and its units, and the getter reads it back.
    ''' </summary>
    Public Enum SS_RULE
        PASS_LT
        PASS_LTE
        PASS_GT
        PASS_GTE
    End Enum

    ''' <summary>
    ''' This is the rule for a lower/upper pair, numbered 0 to 3. The two BETWEEN rules come first
    ''' (0 and 1), then the two OUTSIDE rules (2 and 3).
    ''' </summary>
    Public Enum DS_RULE
        PASS_BETWEEN_EXC
        PASS_BETWEEN_INC
        PASS_OUTSIDE_EXC
        PASS_OUTSIDE_INC
    End Enum

    ''' <summary>
    ''' The _PF measurements write this value. NO_DETERMINATION is 0, so a variable that was never
    ''' written reads as no result.
    ''' </summary>
    Public Enum PASS_FAIL_RESULT
        NO_DETERMINATION
        PASS
        FAIL
    End Enum

    ''' <summary>
    ''' INT_AUTO_LEVEL is 0, INT_LEVEL is 1 and EXT_TTL is 2, passed to PP_SetTriggerSoure and read
    ''' back by PP_GetTriggerSoure.
    ''' </summary>
    Public Enum TRIGGER_SOURCE
        INT_AUTO_LEVEL
        INT_LEVEL
        EXT_TTL
    End Enum

    ''' <summary>
    ''' TRG_OUT_DISABLED is 0, so a zeroed variable passed to PP_SetTriggerOut turns the output off.
    ''' </summary>
    Public Enum TRIGGER_OUT_MODE
        TRG_OUT_DISABLED
        TRG_OUT_ON_TRIGGER
        TRG_OUT_DURING_SWEEP
    End Enum

    ''' <summary>Callers map combo position + 1 to this, so real cut-offs start at 1.</summary>
    Public Enum FLT_CO_FREQ
        ''' <summary>
        ''' FLT_UNK takes 0, so a combo position p maps to p + 1. Position 0 gives FLT_100KHZ (1)
        ''' and position 2 gives FLT_1MHZ (3). Mapping back subtracts 1, so FLT_UNK would give
        ''' position -1.
        ''' </summary>
        FLT_UNK
        FLT_100KHZ
        FLT_300KHZ
        FLT_1MHZ
        FLT_3MHZ
        FLT_10MHZ
    End Enum

    ''' <summary>
    ''' ONE_POLE is 0 and TWO_POLES is 1, so the numeric value is the pole count minus one.
    ''' </summary>
    Public Enum FLT_POLES
        ONE_POLE
        TWO_POLES
    End Enum

    ''' <summary>
    ''' AVG_OFF is 0, AVG_LINEAR is 1 and AVG_EXPONENTIAL is 2, for PP_SetAvgMode and PP_GetAvgMode.
    ''' </summary>
    Public Enum AVG_MODE
        AVG_OFF
        AVG_LINEAR
        AVG_EXPONENTIAL
    End Enum

    ''' <summary>
    ''' This is the mode of the one marker chosen by the mkr argument. MKR_OFF is 0 and MKR_DELTA is
    ''' 2.
    ''' </summary>
    Public Enum MARKER_MODE
        MKR_OFF
        MKR_NORMAL
        MKR_DELTA
    End Enum

#End Region

#Region "Structures"

    ''' <summary>
    ''' One connected sensor as LB_SensorList reports it. Only primitive fields, so the array
    ''' stays blittable and is filled past its first element.
    ''' </summary>
    Public Structure SDByte
        ''' <summary>
        ''' The fields are laid out in declared order: two Integers and six Bytes make 4 + 4 + 6 =
        ''' 14 bytes, padded to 16 under default sequential layout. The driver's step between array
        ''' elements must be the same 16 bytes, or every element after the first is read shifted.
        ''' </summary>
        Public DeviceIndex As Integer
        Public DeviceAddress As Integer
        ''' <summary>
        ''' These bytes are read only through SN(). They hold whatever six bytes the driver wrote,
        ''' with no terminator between or after them.
        ''' </summary>
        Private sn0, sn1, sn2, sn3, sn4, sn5 As Byte

        ''' <summary>The six-character serial number (a function so C# can call SN()).</summary>
        Public Function SN() As String
            ' ASCII decoding turns every byte above 127 into '?' and keeps zero bytes as NUL
            ' characters. An element the driver never filled therefore gives six NULs, not a
            ' shorter string.
            Return Text.Encoding.ASCII.GetString(New Byte() {sn0, sn1, sn2, sn3, sn4, sn5})
        End Function
    End Structure

    ''' <summary>One point of the frequency response table: frequency in Hz, correction in dB.</summary>
    Public Structure ResponsePoints
        ''' <summary>
        ''' Two Doubles make 16 bytes with no padding. LB_GetResponse and LB_SetResponse walk an
        ''' array of these from the element passed in.
        ''' </summary>
        Public Frequency As Double
        Public Response As Double
    End Structure

    ''' <summary>One peak of the analysis trace: its trace index and its power in dBm.</summary>
    Public Structure Peak
        ''' <summary>
        ''' An Integer sits before a Double, so default layout pads 4 bytes after trIdx. That puts
        ''' value at offset 8 and makes each element 16 bytes.
        ''' </summary>
        Public trIdx As Integer
        Public value As Double
    End Structure

#End Region

#Region "Sensors, index and address"

    ''' <summary>
    ''' With no Alias clause, each declared name is the entry point looked up in LB_API2.dll, so
    ''' renaming any Function here, overloads included, breaks its binding. Ansi makes String
    ''' arguments cross as ANSI text.
    ''' </summary>
    Public Declare Ansi Function StartSocket Lib "LB_API2.dll" () As Integer
    Public Declare Ansi Function StopSocket Lib "LB_API2.dll" () As Integer
    Public Declare Ansi Function LB_DriverVersion Lib "LB_API2.dll" () As Integer
    ''' <summary>
    ''' This count sizes the SDByte array for LB_SensorList. Pass the array's first element and this
    ''' same count, because the driver writes count elements starting at the one passed in.
    ''' </summary>
    Public Declare Ansi Function LB_SensorCnt Lib "LB_API2.dll" () As Integer
    ' Fills count descriptors starting at the first array element.
    Public Declare Ansi Function LB_SensorList Lib "LB_API2.dll" (ByRef sd As SDByte, ByVal count As Integer) As Integer

    ''' <summary>
    ''' The _Idx, _Addr and _SN forms name the same sensor three ways, and these calls convert one
    ''' form into another. Addresses are plain Integers, so nothing at compile time tells an index
    ''' from an address.
    ''' </summary>
    Public Declare Ansi Function LB_GetAddress_Idx Lib "LB_API2.dll" (ByVal idx As Integer) As Integer
    Public Declare Ansi Function LB_GetAddress_SN Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String) As Integer
    ''' <summary>
    ''' After a successful change, every _Addr call for that sensor must use newAddr.
    ''' LB_WillAddressConflict can test newAddr before the change is made.
    ''' </summary>
    Public Declare Ansi Function LB_SetAddress_Idx Lib "LB_API2.dll" (ByVal idx As Integer, ByVal newAddr As Integer) As Integer
    Public Declare Ansi Function LB_SetAddress_SN Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String, ByVal newAddr As Integer) As Integer
    Public Declare Ansi Function LB_ChangeAddress Lib "LB_API2.dll" (ByVal addr As Integer, ByVal newAddr As Integer) As Integer
    Public Declare Ansi Function LB_GetIndex_Addr Lib "LB_API2.dll" (ByVal addr As Integer) As Integer
    Public Declare Ansi Function LB_GetIndex_SN Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String) As Integer
    ' 1 or more: a conflict exists (or would), 0: none, below 0: failed.
    Public Declare Ansi Function LB_AddressConflictExists Lib "LB_API2.dll" () As Integer
    Public Declare Ansi Function LB_WillAddressConflict Lib "LB_API2.dll" (ByVal addr As Integer) As Integer
    ' 1: connected, 0: not connected.
    Public Declare Ansi Function LB_IsSensorConnected_Addr Lib "LB_API2.dll" (ByVal addr As Integer) As Integer
    Public Declare Ansi Function LB_IsSensorConnected_SN Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String) As Integer

    Public Declare Ansi Function LB_BlinkLED_Idx Lib "LB_API2.dll" (ByVal idx As Integer) As Integer
    Public Declare Ansi Function LB_BlinkLED_Addr Lib "LB_API2.dll" (ByVal addr As Integer) As Integer
    Public Declare Ansi Function LB_BlinkLED_SN Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String) As Integer

    Public Declare Ansi Function LB_InitializeSensor_Idx Lib "LB_API2.dll" (ByVal idx As Integer) As Integer
    Public Declare Ansi Function LB_InitializeSensor_Addr Lib "LB_API2.dll" (ByVal addr As Integer) As Integer
    Public Declare Ansi Function LB_InitializeSensor_SN Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String) As Integer

#End Region

#Region "Identity, options and dates"

    ' The serial number is written as six characters into the buffer (first byte, or a String).
    Public Declare Ansi Function LB_GetSerNo_Idx Lib "LB_API2.dll" (ByVal idx As Integer, ByRef sn As Byte) As Integer
    ''' <summary>
    ''' This overload takes a String that the driver fills. The String must already hold at least
    ''' six characters, such as New String(" "c, 6), and the changed text is copied back into the
    ''' caller's variable after the call. The Byte overload instead needs the first element of a
    ''' Byte array with six or more elements.
    ''' </summary>
    Public Declare Ansi Function LB_GetSerNo_Idx Lib "LB_API2.dll" (ByVal idx As Integer, ByVal sn As String) As Integer
    ''' <summary>
    ''' These are the same two buffer forms as the _Idx pair, with the sensor chosen by address.
    ''' Overload resolution picks the form from whether a Byte or a String is passed.
    ''' </summary>
    Public Declare Ansi Function LB_GetSerNo_Addr Lib "LB_API2.dll" (ByVal addr As Integer, ByRef sn As Byte) As Integer
    Public Declare Ansi Function LB_GetSerNo_Addr Lib "LB_API2.dll" (ByVal addr As Integer, ByVal sn As String) As Integer
    ' Writes the version text into len bytes from the first one.
    Public Declare Ansi Function LB_GetFirmwareVersion Lib "LB_API2.dll" (ByVal addr As Integer, ByRef version As Byte, ByVal len As Integer) As Integer

    ''' <summary>
    ''' mn receives the model's ordinal in MODEL_NUMBER order, so 0 comes back as MNUknwn.
    ''' </summary>
    Public Declare Ansi Function LB_GetModelNumber_Idx Lib "LB_API2.dll" (ByVal idx As Integer, ByRef mn As MODEL_NUMBER) As Integer
    Public Declare Ansi Function LB_GetModelNumber_Addr Lib "LB_API2.dll" (ByVal addr As Integer, ByRef mn As MODEL_NUMBER) As Integer
    Public Declare Ansi Function LB_GetModelNumber_SN Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String, ByRef mn As MODEL_NUMBER) As Integer

    ''' <summary>
    ''' The option getters take only a serial number, with no index or address form. state comes
    ''' back as ST_ON (1) or ST_OFF (0).
    ''' </summary>
    Public Declare Ansi Function LB_GetFilterOpt Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String, ByRef state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_GetTriggerOpt Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String, ByRef state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_GetRecorderOutOption Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String, ByRef state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_GetCalAndWtyOption Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String, ByRef state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_GetBestMatchOpt Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String, ByRef state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_GetConnectorOption Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String, ByRef ct As CONN_TYPES) As Integer

    ' Dates are two-digit year, month, day.
    Public Declare Ansi Function LB_GetWtyOptExpDate Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String, ByRef year As Integer, ByRef month As Integer, ByRef day As Integer) As Integer
    Public Declare Ansi Function LB_GetCalOptExpDate Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String, ByRef year As Integer, ByRef month As Integer, ByRef day As Integer) As Integer
    Public Declare Ansi Function LB_GetCalDueDate Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String, ByRef year As Integer, ByRef month As Integer, ByRef day As Integer) As Integer
    ''' <summary>
    ''' This call takes year, month and day by value, in the same two-digit-year form the date
    ''' getters return.
    ''' </summary>
    Public Declare Ansi Function LB_SetCalDueDate Lib "LB_API2.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal sn As String, ByVal year As Integer, ByVal month As Integer, ByVal day As Integer) As Integer

#End Region

#Region "Measurement settings"

    ' Frequency in Hz.
    Public Declare Ansi Function LB_SetFrequency Lib "LB_API2.dll" (ByVal addr As Integer, ByVal freq As Double) As Integer
    Public Declare Ansi Function LB_GetFrequency Lib "LB_API2.dll" (ByVal addr As Integer, ByRef freq As Double) As Integer
    ''' <summary>
    ''' units is passed as its PWR_UNITS ordinal. For example, DBW crosses as 1 and DBREL as 8.
    ''' </summary>
    Public Declare Ansi Function LB_SetMeasurementPowerUnits Lib "LB_API2.dll" (ByVal addr As Integer, ByVal units As PWR_UNITS) As Integer
    Public Declare Ansi Function LB_GetMeasurementPowerUnits Lib "LB_API2.dll" (ByVal addr As Integer, ByRef units As PWR_UNITS) As Integer
    Public Declare Ansi Function LB_SetAverages Lib "LB_API2.dll" (ByVal addr As Integer, ByVal avgs As Integer) As Integer
    Public Declare Ansi Function LB_GetAverages Lib "LB_API2.dll" (ByVal addr As Integer, ByRef avgs As Integer) As Integer

    ''' <summary>
    ''' Each Set/Get pair passes the same enum by value to set it and ByRef to read it back into the
    ''' caller's variable.
    ''' </summary>
    Public Declare Ansi Function LB_SetAntiAliasingEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByVal state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_GetAntiAliasingEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByRef state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_SetAutoPulseEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByVal state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_GetAutoPulseEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByRef state As FEATURE_STATE) As Integer
    ' Pulse criteria in dB below the pulse top.
    Public Declare Ansi Function LB_SetPulseCriteria Lib "LB_API2.dll" (ByVal addr As Integer, ByVal criteria As Double) As Integer
    Public Declare Ansi Function LB_GetPulseCriteria Lib "LB_API2.dll" (ByVal addr As Integer, ByRef criteria As Double) As Integer
    Public Declare Ansi Function LB_SetDutyCycleEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByVal state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_GetDutyCycleEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByRef state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_SetDutyCyclePerCent Lib "LB_API2.dll" (ByVal addr As Integer, ByVal dutyCycle As Double) As Integer
    Public Declare Ansi Function LB_GetDutyCyclePerCent Lib "LB_API2.dll" (ByVal addr As Integer, ByRef dutyCycle As Double) As Integer
    Public Declare Ansi Function LB_SetOffsetEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByVal state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_GetOffsetEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByRef state As FEATURE_STATE) As Integer
    ' Offset in dB.
    Public Declare Ansi Function LB_SetOffset Lib "LB_API2.dll" (ByVal addr As Integer, ByVal offset As Double) As Integer
    Public Declare Ansi Function LB_GetOffset Lib "LB_API2.dll" (ByVal addr As Integer, ByRef offset As Double) As Integer
    ''' <summary>
    ''' The reference power is given together with its own PWR_UNITS argument, and the getter
    ''' returns both.
    ''' </summary>
    Public Declare Ansi Function LB_SetCWReference Lib "LB_API2.dll" (ByVal addr As Integer, ByVal power As Double, ByVal units As PWR_UNITS) As Integer
    Public Declare Ansi Function LB_GetCWReference Lib "LB_API2.dll" (ByVal addr As Integer, ByRef power As Double, ByRef units As PWR_UNITS) As Integer
    ''' <summary>
    ''' Four Doubles share one units argument, in the order pulse, peak, avg, dutyCycle, the same
    ''' order as LB_MeasurePulse. Because all four are Double, passing two of them swapped still
    ''' compiles.
    ''' </summary>
    Public Declare Ansi Function LB_SetPulseReference Lib "LB_API2.dll" (ByVal addr As Integer, ByVal pulse As Double, ByVal peak As Double, ByVal avg As Double, ByVal dutyCycle As Double, ByVal units As PWR_UNITS) As Integer
    Public Declare Ansi Function LB_GetPulseReference Lib "LB_API2.dll" (ByVal addr As Integer, ByRef pulse As Double, ByRef peak As Double, ByRef avg As Double, ByRef dutyCycle As Double, ByRef units As PWR_UNITS) As Integer
    ' numPts: in, room from the first element; out, points written.
    Public Declare Ansi Function LB_GetResponse Lib "LB_API2.dll" (ByVal addr As Integer, ByRef resp As ResponsePoints, ByRef numPts As Integer) As Integer
    ''' <summary>
    ''' Here numPts is by value: it is the number of points read from resp onward, so the array must
    ''' hold at least that many. For example, an array of 20 points passes arr(0) and 20.
    ''' </summary>
    Public Declare Ansi Function LB_SetResponse Lib "LB_API2.dll" (ByVal addr As Integer, ByRef resp As ResponsePoints, ByVal numPts As Integer) As Integer
    Public Declare Ansi Function LB_SetResponseEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByVal state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_GetResponseEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByRef state As FEATURE_STATE) As Integer

#End Region

#Region "Limits, triggering and recorder out"

    Public Declare Ansi Function LB_SetLimitEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByVal style As LIMIT_STYLE) As Integer
    Public Declare Ansi Function LB_GetLimitEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByRef style As LIMIT_STYLE) As Integer
    Public Declare Ansi Function LB_SetSingleSidedLimit Lib "LB_API2.dll" (ByVal addr As Integer, ByVal limit As Double, ByVal units As PWR_UNITS, ByVal rule As SS_RULE) As Integer
    Public Declare Ansi Function LB_GetSingleSidedLimit Lib "LB_API2.dll" (ByVal addr As Integer, ByRef limit As Double, ByRef units As PWR_UNITS, ByRef rule As SS_RULE) As Integer
    ''' <summary>
    ''' lower and upper are both Double, so passing them in the wrong order still compiles. The
    ''' DS_RULE decides whether a reading passes between them or outside them.
    ''' </summary>
    Public Declare Ansi Function LB_SetDoubleSidedLimit Lib "LB_API2.dll" (ByVal addr As Integer, ByVal lower As Double, ByVal upper As Double, ByVal units As PWR_UNITS, ByVal rule As DS_RULE) As Integer
    Public Declare Ansi Function LB_GetDoubleSidedLimit Lib "LB_API2.dll" (ByVal addr As Integer, ByRef lower As Double, ByRef upper As Double, ByRef units As PWR_UNITS, ByRef rule As DS_RULE) As Integer

    Public Declare Ansi Function LB_SetTTLTriggerInEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByVal state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_GetTTLTriggerInEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByRef state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_SetTTLTriggerInInverted Lib "LB_API2.dll" (ByVal addr As Integer, ByVal state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_GetTTLTriggerInInverted Lib "LB_API2.dll" (ByVal addr As Integer, ByRef state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_SetTTLTriggerOutEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByVal state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_GetTTLTriggerOutEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByRef state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_SetTTLTriggerOutInverted Lib "LB_API2.dll" (ByVal addr As Integer, ByVal state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_GetTTLTriggerOutInverted Lib "LB_API2.dll" (ByVal addr As Integer, ByRef state As FEATURE_STATE) As Integer
    ' Time-out in msec.
    Public Declare Ansi Function LB_SetTTLTriggerInTimeOut Lib "LB_API2.dll" (ByVal addr As Integer, ByVal timeOut As Integer) As Integer
    Public Declare Ansi Function LB_GetTTLTriggerInTimeOut Lib "LB_API2.dll" (ByVal addr As Integer, ByRef timeOut As Integer) As Integer

    ''' <summary>
    ''' lowPower and highPower share one units argument, as the limit calls do.
    ''' </summary>
    Public Declare Ansi Function LB_SetRecorderOutSetup Lib "LB_API2.dll" (ByVal addr As Integer, ByVal lowPower As Double, ByVal highPower As Double, ByVal units As PWR_UNITS) As Integer
    Public Declare Ansi Function LB_GetRecorderOutSetup Lib "LB_API2.dll" (ByVal addr As Integer, ByRef lowPower As Double, ByRef highPower As Double, ByRef units As PWR_UNITS) As Integer
    Public Declare Ansi Function LB_SetRecorderOutEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByVal state As FEATURE_STATE) As Integer
    Public Declare Ansi Function LB_GetRecorderOutEnabled Lib "LB_API2.dll" (ByVal addr As Integer, ByRef state As FEATURE_STATE) As Integer

#End Region

#Region "Measurements and diagnostics"

    ' Readings are in the units set; dutyCycle is a fraction (0.25 = 25 %).
    Public Declare Ansi Function LB_MeasureCW Lib "LB_API2.dll" (ByVal addr As Integer, ByRef power As Double) As Integer
    ''' <summary>
    ''' The _PF forms return the same reading plus a PASS_FAIL_RESULT through an extra ByRef
    ''' argument.
    ''' </summary>
    Public Declare Ansi Function LB_MeasureCW_PF Lib "LB_API2.dll" (ByVal addr As Integer, ByRef power As Double, ByRef result As PASS_FAIL_RESULT) As Integer
    Public Declare Ansi Function LB_MeasurePulse Lib "LB_API2.dll" (ByVal addr As Integer, ByRef pulse As Double, ByRef peak As Double, ByRef avg As Double, ByRef dutyCycle As Double) As Integer
    Public Declare Ansi Function LB_MeasurePulse_PF Lib "LB_API2.dll" (ByVal addr As Integer, ByRef pulse As Double, ByRef peak As Double, ByRef avg As Double, ByRef dutyCycle As Double, ByRef result As PASS_FAIL_RESULT) As Integer
    ' Delay and time in usec after the trigger; results in dBm.
    Public Declare Ansi Function LB_MeasureBurst_DBM Lib "LB_API2.dll" (ByVal addr As Integer, ByVal delayUs As Integer, ByVal timeUs As Integer, ByVal trigExt As Integer, ByRef peak As Double, ByRef avg As Double, ByRef min As Double) As Integer

    ''' <summary>
    ''' avgs is passed by value. The twelve ByRef Doubles that follow can be told apart only by
    ''' their position, so a caller must pass them in exactly the declared order.
    ''' </summary>
    Public Declare Ansi Function LB_DiagCW Lib "LB_API2.dll" (ByVal addr As Integer, ByVal avgs As Integer, ByRef led1Temp As Double, ByRef led2Temp As Double, ByRef pd1Temp As Double, ByRef pd2Temp As Double, ByRef led1Amp As Double, ByRef led1PW As Double, ByRef pd1Amp As Double, ByRef pd2Amp As Double, ByRef led1TimeW As Double, ByRef led2TimeW As Double, ByRef led2Amp As Double, ByRef led2PW As Double) As Integer
    Public Declare Ansi Function LB_DiagStoreCoeff Lib "LB_API2.dll" (ByVal addr As Integer) As Integer
    ' Info buffers hold 2 values, data buffers 126.
    Public Declare Ansi Function LB_DiagGetRawBuff Lib "LB_API2.dll" (ByVal addr As Integer, ByVal rf1Info() As Double, ByVal rf1Data() As Double, ByVal rf2Info() As Double, ByVal rf2Data() As Double) As Integer

#End Region

#Region "Pulse profiling"

    ''' <summary>
    ''' This length sizes the buffer for PP_GetTrace. For a length of 500, allocate Double(499) and
    ''' pass trace(0) with len 500; count then says how many points are valid.
    ''' </summary>
    Public Declare Ansi Function PP_GetTraceLength Lib "LB_API2.dll" (ByVal addr As Integer) As Integer
    ' Fills up to len points from the first element; count returns the points written.
    Public Declare Ansi Function PP_GetTrace Lib "LB_API2.dll" (ByVal addr As Integer, ByRef trace As Double, ByVal len As Integer, ByRef count As Integer) As Integer
    Public Declare Ansi Function PP_SetTraceAvgs Lib "LB_API2.dll" (ByVal addr As Integer, ByVal avgs As Integer) As Integer
    Public Declare Ansi Function PP_GetTraceAvgs Lib "LB_API2.dll" (ByVal addr As Integer, ByRef avgs As Integer) As Integer
    Public Declare Ansi Function PP_SetAvgMode Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mode As AVG_MODE) As Integer
    Public Declare Ansi Function PP_GetAvgMode Lib "LB_API2.dll" (ByVal addr As Integer, ByRef mode As AVG_MODE) As Integer
    ' Trigger level in dBm.
    Public Declare Ansi Function PP_SetTriggerLevel Lib "LB_API2.dll" (ByVal addr As Integer, ByVal level As Double) As Integer
    Public Declare Ansi Function PP_GetTriggerLevel Lib "LB_API2.dll" (ByVal addr As Integer, ByRef level As Double) As Integer
    Public Declare Ansi Function PP_SetTriggerSoure Lib "LB_API2.dll" (ByVal addr As Integer, ByVal source As TRIGGER_SOURCE) As Integer
    Public Declare Ansi Function PP_GetTriggerSoure Lib "LB_API2.dll" (ByVal addr As Integer, ByRef source As TRIGGER_SOURCE) As Integer
    Public Declare Ansi Function PP_SetTriggerOut Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mode As TRIGGER_OUT_MODE) As Integer
    Public Declare Ansi Function PP_GetTriggerOut Lib "LB_API2.dll" (ByVal addr As Integer, ByRef mode As TRIGGER_OUT_MODE) As Integer
    Public Declare Ansi Function PP_SetFilter Lib "LB_API2.dll" (ByVal addr As Integer, ByVal cutOff As FLT_CO_FREQ) As Integer
    Public Declare Ansi Function PP_GetFilter Lib "LB_API2.dll" (ByVal addr As Integer, ByRef cutOff As FLT_CO_FREQ) As Integer
    Public Declare Ansi Function PP_SetPoles Lib "LB_API2.dll" (ByVal addr As Integer, ByVal poles As FLT_POLES) As Integer
    Public Declare Ansi Function PP_GetPoles Lib "LB_API2.dll" (ByVal addr As Integer, ByRef poles As FLT_POLES) As Integer
    ' Sweep time in usec, sweep delay in psec; delay mode 0 = off, 1 = on.
    Public Declare Ansi Function PP_SetSweepTime Lib "LB_API2.dll" (ByVal addr As Integer, ByVal timeUs As Integer) As Integer
    Public Declare Ansi Function PP_GetSweepTime Lib "LB_API2.dll" (ByVal addr As Integer, ByRef timeUs As Integer) As Integer
    ''' <summary>
    ''' delay is an Integer counted in psec, so the largest delay that fits is Integer.MaxValue
    ''' psec, 2,147,483,647 ps or about 2.15 msec.
    ''' </summary>
    Public Declare Ansi Function PP_SetSweepDelay Lib "LB_API2.dll" (ByVal addr As Integer, ByVal delay As Integer) As Integer
    Public Declare Ansi Function PP_GetSweepDelay Lib "LB_API2.dll" (ByVal addr As Integer, ByRef delay As Integer) As Integer
    Public Declare Ansi Function PP_SetSweepDelayMode Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mode As Integer) As Integer
    Public Declare Ansi Function PP_GetSweepDelayMode Lib "LB_API2.dll" (ByVal addr As Integer, ByRef mode As Integer) As Integer
    ' Trace time-out in msec.
    Public Declare Ansi Function PP_SetTimeOut Lib "LB_API2.dll" (ByVal addr As Integer, ByVal timeOut As Integer) As Integer
    Public Declare Ansi Function PP_GetTimeOut Lib "LB_API2.dll" (ByVal addr As Integer, ByRef timeOut As Integer) As Integer

    ' Copies the current trace to the analysis trace and up to len points of it to the buffer;
    ' returns the analysis trace length.
    Public Declare Ansi Function PP_CurrTrace2AnalysisTrace Lib "LB_API2.dll" (ByVal addr As Integer, ByRef trace As Double, ByVal len As Integer) As Integer
    ''' <summary>
    ''' PP_CurrTrace2AnalysisTrace returns this same length. The peak and gate calls below read the
    ''' analysis trace, so they see a new sweep only after another copy.
    ''' </summary>
    Public Declare Ansi Function PP_GetAnalysisTraceLength Lib "LB_API2.dll" (ByVal addr As Integer) As Integer
    ' Measurement threshold in dB below the highest peak.
    Public Declare Ansi Function PP_SetMeasurementThreshold Lib "LB_API2.dll" (ByVal addr As Integer, ByVal threshold As Double) As Integer
    Public Declare Ansi Function PP_GetMeasurementThreshold Lib "LB_API2.dll" (ByVal addr As Integer, ByRef threshold As Double) As Integer
    ' Peaks of the analysis trace in index order (_Idx) or highest first (_Val).
    Public Declare Ansi Function PP_GetPeaks_Idx Lib "LB_API2.dll" (ByVal addr As Integer, ByRef peaks As Peak, ByVal len As Integer, ByRef count As Integer) As Integer
    Public Declare Ansi Function PP_GetPeaks_Val Lib "LB_API2.dll" (ByVal addr As Integer, ByRef peaks As Peak, ByVal len As Integer, ByRef count As Integer) As Integer
    ' Edge positions in trace points, edge times in usec.
    Public Declare Ansi Function PP_GetPulseEdgesPosition Lib "LB_API2.dll" (ByVal addr As Integer, ByVal threshold As Integer, ByRef leftPos As Integer, ByRef rightPos As Integer) As Integer
    Public Declare Ansi Function PP_GetPulseEdgesTime Lib "LB_API2.dll" (ByVal addr As Integer, ByVal threshold As Double, ByRef leftTime As Double, ByRef rightTime As Double) As Integer

    ' Marker moves return the marker's new trace index.
    Public Declare Ansi Function PP_SetMarkerMode Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mkr As Integer, ByVal mode As MARKER_MODE) As Integer
    Public Declare Ansi Function PP_GetMarkerMode Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mkr As Integer, ByRef mode As MARKER_MODE) As Integer
    Public Declare Ansi Function PP_MarkerToPk Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mkr As Integer) As Integer
    Public Declare Ansi Function PP_MarkerToLowestPk Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mkr As Integer) As Integer
    Public Declare Ansi Function PP_MarkerToFirstPk Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mkr As Integer) As Integer
    Public Declare Ansi Function PP_MarkerToLastPk Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mkr As Integer) As Integer
    Public Declare Ansi Function PP_MarkerPrevPk Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mkr As Integer) As Integer
    Public Declare Ansi Function PP_MarkerNextPk Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mkr As Integer) As Integer
    Public Declare Ansi Function PP_MarkerPkHigher Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mkr As Integer) As Integer
    Public Declare Ansi Function PP_MarkerPkLower Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mkr As Integer) As Integer
    Public Declare Ansi Function PP_SetMarkerPosition Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mkr As Integer, ByVal pos As Integer) As Integer
    Public Declare Ansi Function PP_GetMarkerPosition Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mkr As Integer, ByRef pos As Integer) As Integer
    ' Marker time in usec, amplitude in dBm; deltas are against marker 0.
    Public Declare Ansi Function PP_GetMarkerPositionTime Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mkr As Integer, ByRef timeUs As Double) As Integer
    Public Declare Ansi Function PP_GetMarkerAmp Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mkr As Integer, ByRef amp As Double) As Integer
    Public Declare Ansi Function PP_GetMarkerDeltaTime Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mkr As Integer, ByRef timeUs As Double) As Integer
    Public Declare Ansi Function PP_GetMarkerDeltaAmp Lib "LB_API2.dll" (ByVal addr As Integer, ByVal mkr As Integer, ByRef amp As Double) As Integer

    ' Gate results in dB(m) over the gate's span of the analysis trace.
    Public Declare Ansi Function PP_GetGateOverShoot Lib "LB_API2.dll" (ByVal addr As Integer, ByVal gate As Integer, ByRef overshoot As Double) As Integer
    Public Declare Ansi Function PP_GetGatePulsePower Lib "LB_API2.dll" (ByVal addr As Integer, ByVal gate As Integer, ByRef power As Double) As Integer

#End Region

End Class
