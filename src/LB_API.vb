'The power sensors' driver, LB_API.dll: the functions the harness calls. Each returns a code, 0 or more
'on success and negative on failure; outputs come back ByRef, text through a StringBuilder.
Module LB_API

    ''' <summary>
    ''' The values are explicit because this enum crosses to the driver as its underlying Integer.
    ''' Renumbering or reordering the members changes what the driver receives and how a returned
    ''' value is named.
    ''' </summary>
    Enum MEAS_UNITS
        DBM = 0
        DBW = 1
        DBKW = 2
        DBUV = 3
        DBMV = 4
        DBV = 5
        ''' <summary>
        ''' W and V are linear, while the others are logarithmic, so one reading changes magnitude
        ''' and sign between them: -10 in DBM is 0.0001 in W.
        ''' </summary>
        W = 6
        V = 7
        DBREL = 8
    End Enum

    ''' <summary>
    ''' With no explicit values, ST_OFF is 0 and ST_ON is 1. Each on/off setter below passes it by
    ''' value, and each getter receives it ByRef as that Integer.
    ''' </summary>
    Enum STATE
        ST_OFF
        ST_ON
    End Enum

    ''' <summary>
    ''' Implicitly 0, 1 and 2. It selects which stored limit, if any, a pass/fail measurement is
    ''' judged against; with LIMITS_OFF the tests expect Pass.
    ''' </summary>
    Enum LIMIT_STATE
        LIMITS_OFF
        SINGLE_SIDED
        DOUBLE_SIDED
    End Enum

    ''' <summary>
    ''' Implicitly 0 to 3. EXC and INC decide whether a reading equal to a bound counts as on that
    ''' side. For example, -10 against -10..0 fails under BETWEEN_EXC and passes under BETWEEN_INC.
    ''' </summary>
    Enum DOUBLE_SIDED_RULE
        BETWEEN_EXC
        BETWEEN_INC
        OUTSIDE_EXC
        OUTSIDE_INC
    End Enum

    ''' <summary>
    ''' Implicitly 0 to 3. The rule passes a reading below, at most, above or at least the limit, so
    ''' -10 against -10 fails PASS_LT and passes PASS_LTE.
    ''' </summary>
    Enum SINGLE_SIDED_RULE
        PASS_LT
        PASS_LTE
        PASS_GT
        PASS_GTE
    End Enum

    'Sensors attached
    Declare Function LB_SensorCnt Lib "LB_API.dll" () As Integer
    ''' <summary>
    ''' The StringBuilder is a buffer that the driver writes into, and size must not exceed its
    ''' capacity. The same rule holds for every StringBuilder and size pair below.
    ''' </summary>
    Declare Function LB_SensorList Lib "LB_API.dll" (ByVal list As StringBuilder, ByVal size As Integer) As Integer
    ''' <summary>
    ''' A Declare with no charset modifier marshals a String as ANSI text, so a serial such as
    ''' 500002 reaches the driver as single-byte characters.
    ''' </summary>
    Declare Function LB_GetOptions_SN Lib "LB_API.dll" (ByVal serNo As String, ByVal options As StringBuilder, ByVal size As Integer) As Integer
    Declare Function LB_GetModelNumber_SN Lib "LB_API.dll" (ByVal serNo As String, ByVal model As StringBuilder, ByVal size As Integer) As Integer

    'Index & Address Functions
    Declare Function LB_DriverVersion Lib "LB_API.dll" (ByVal version As StringBuilder, ByVal size As Integer) As Integer
    Declare Function LB_GetFirmwareVersion Lib "LB_API.dll" (ByVal addr As Integer, ByVal version As StringBuilder, ByVal size As Integer) As Integer
    ''' <summary>
    ''' The _Addr, _Idx and _SN variants find a sensor by address, list position or serial number.
    ''' An address can be changed while the index stays put: in the tests, index 3 keeps serial
    ''' 500003 after moving to address 8.
    ''' </summary>
    Declare Function LB_GetSerNo_Addr Lib "LB_API.dll" (ByVal addr As Integer, ByVal serNo As StringBuilder, ByVal size As Integer) As Integer
    Declare Function LB_GetSerNo_Idx Lib "LB_API.dll" (ByVal idx As Integer, ByVal serNo As StringBuilder, ByVal size As Integer) As Integer
    Declare Function LB_IsSensorConnected_Addr Lib "LB_API.dll" (ByVal addr As Integer) As Integer
    Declare Function LB_IsSensorConnected_SN Lib "LB_API.dll" (ByVal serNo As String) As Integer
    Declare Function LB_GetModelNumber_Idx Lib "LB_API.dll" (ByVal idx As Integer, ByVal model As StringBuilder, ByVal size As Integer) As Integer
    Declare Function LB_GetModelNumber_Addr Lib "LB_API.dll" (ByVal addr As Integer, ByVal model As StringBuilder, ByVal size As Integer) As Integer
    ''' <summary>
    ''' The date travels as three separate integers here, and LB_SetCalDueDate takes it the same
    ''' way. A date must therefore be split into month, day and year before the call.
    ''' </summary>
    Declare Function LB_GetCalDueDate Lib "LB_API.dll" (ByVal addr As Integer, ByRef month As Integer, ByRef day As Integer, ByRef year As Integer) As Integer
    Declare Function LB_SetCalDueDate Lib "LB_API.dll" (ByVal addr As Integer, ByVal month As Integer, ByVal day As Integer, ByVal year As Integer) As Integer
    Declare Function LB_BlinkLED_SN Lib "LB_API.dll" (ByVal serNo As String) As Integer
    Declare Function LB_BlinkLED_Addr Lib "LB_API.dll" (ByVal addr As Integer) As Integer
    Declare Function LB_BlinkLED_Idx Lib "LB_API.dll" (ByVal idx As Integer) As Integer
    ''' <summary>
    ''' The answer comes back ByRef, so it should be read only after checking the returned code. The
    ''' tests expect -1 for an unknown serial or address.
    ''' </summary>
    Declare Function LB_GetIndex_SN Lib "LB_API.dll" (ByVal serNo As String, ByRef idx As Integer) As Integer
    Declare Function LB_GetIndex_Addr Lib "LB_API.dll" (ByVal addr As Integer, ByRef idx As Integer) As Integer
    Declare Function LB_GetAddress_Idx Lib "LB_API.dll" (ByVal idx As Integer, ByRef addr As Integer) As Integer
    Declare Function LB_GetAddress_SN Lib "LB_API.dll" (ByVal serNo As String, ByRef addr As Integer) As Integer
    ''' <summary>
    ''' These setters differ only in how they find the sensor. The tests expect -2 for the new
    ''' address 256. They also show that a sensor can be moved onto an address already in use, which
    ''' LB_AddressConflictExists then reports.
    ''' </summary>
    Declare Function LB_SetAddress_SN Lib "LB_API.dll" (ByVal serNo As String, ByVal newAddr As Integer) As Integer
    Declare Function LB_SetAddress_Idx Lib "LB_API.dll" (ByVal idx As Integer, ByVal newAddr As Integer) As Integer
    Declare Function LB_ChangeAddress Lib "LB_API.dll" (ByVal addr As Integer, ByVal newAddr As Integer) As Integer
    ''' <summary>
    ''' The tests expect a conflict for address 2, which serial 500002 holds, and none for the
    ''' unused address 9.
    ''' </summary>
    Declare Function LB_WillAddressConflict Lib "LB_API.dll" (ByVal addr As Integer) As Integer
    Declare Function LB_AddressConflictExists Lib "LB_API.dll" () As Integer

    'Init, CW & Pulse Mod
    Declare Function LB_InitializeSensor_SN Lib "LB_API.dll" (ByVal serNo As String) As Integer
    ''' <summary>
    ''' A sensor must be initialized before it measures. The tests expect -3 from LB_MeasureCW on a
    ''' sensor until one of these three calls has run for it.
    ''' </summary>
    Declare Function LB_InitializeSensor_Addr Lib "LB_API.dll" (ByVal addr As Integer) As Integer
    Declare Function LB_InitializeSensor_Idx Lib "LB_API.dll" (ByVal idx As Integer) As Integer
    Declare Function LB_MeasureCW Lib "LB_API.dll" (ByVal addr As Integer, ByRef power As Double) As Integer
    ''' <summary>
    ''' The _PF variants add a pass/fail flag, judged by the limit state and rule last set for addr.
    ''' </summary>
    Declare Function LB_MeasureCW_PF Lib "LB_API.dll" (ByVal addr As Integer, ByRef power As Double, ByRef passFail As Integer) As Integer
    Declare Function LB_MeasurePulse Lib "LB_API.dll" (ByVal addr As Integer, ByRef pulse As Double, ByRef peak As Double, ByRef average As Double, ByRef dutyCycle As Double) As Integer
    Declare Function LB_MeasurePulse_PF Lib "LB_API.dll" (ByVal addr As Integer, ByRef pulse As Double, ByRef peak As Double, ByRef average As Double, ByRef dutyCycle As Double, ByRef passFail As Integer) As Integer
    ''' <summary>
    ''' With externalTrigger True, the tests expect the call to fail with -4 unless
    ''' LB_SetTTLTriggerInEnabled has turned the trigger input on.
    ''' </summary>
    Declare Function LB_MeasureBurst_DBM Lib "LB_API.dll" (ByVal addr As Integer, ByVal delay As Integer, ByVal time As Integer, ByVal externalTrigger As Boolean, ByRef peak As Double, ByRef average As Double, ByRef minimum As Double) As Integer
    ''' <summary>
    ''' Frequency is a Double, so 2.5e9 passes exactly and reads back as 2500000000.
    ''' </summary>
    Declare Function LB_SetFrequency Lib "LB_API.dll" (ByVal addr As Integer, ByVal frequency As Double) As Integer
    Declare Function LB_GetFrequency Lib "LB_API.dll" (ByVal addr As Integer, ByRef frequency As Double) As Integer
    Declare Function LB_SetAverages Lib "LB_API.dll" (ByVal addr As Integer, ByVal averages As Integer) As Integer
    Declare Function LB_GetAverages Lib "LB_API.dll" (ByVal addr As Integer, ByRef averages As Integer) As Integer
    ''' <summary>
    ''' The units apply to every later reading from addr, including those of a continuous
    ''' measurement already running.
    ''' </summary>
    Declare Function LB_SetMeasurementPowerUnits Lib "LB_API.dll" (ByVal addr As Integer, ByVal units As MEAS_UNITS) As Integer
    Declare Function LB_GetMeasurementPowerUnits Lib "LB_API.dll" (ByVal addr As Integer, ByRef units As MEAS_UNITS) As Integer

    'Meas Criteria & Offsets
    Declare Function LB_Set75OhmsEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByVal st As STATE) As Integer
    ''' <summary>
    ''' Getters receive the enum ByRef as an Integer, so a value outside the listed members can
    ''' arrive. It then prints as a number rather than a name.
    ''' </summary>
    Declare Function LB_Get75OhmsEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByRef st As STATE) As Integer
    Declare Function LB_SetResponseEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByVal st As STATE) As Integer
    Declare Function LB_GetResponseEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByRef st As STATE) As Integer
    ''' <summary>
    ''' The two parallel arrays are marshalled as pointers to their first elements. Here size gives
    ''' their length and count returns how many pairs were filled, while LB_SetResponse reads count
    ''' pairs from the same layout.
    ''' </summary>
    Declare Function LB_GetResponse Lib "LB_API.dll" (ByVal addr As Integer, ByVal frequencies() As Double, ByVal corrections() As Double, ByVal size As Integer, ByRef count As Integer) As Integer
    Declare Function LB_SetResponse Lib "LB_API.dll" (ByVal addr As Integer, ByVal frequencies() As Double, ByVal corrections() As Double, ByVal count As Integer) As Integer
    Declare Function LB_GetPulseReference Lib "LB_API.dll" (ByVal addr As Integer, ByRef lower As Double, ByRef middle As Double, ByRef upper As Double) As Integer
    Declare Function LB_SetPulseReference Lib "LB_API.dll" (ByVal addr As Integer, ByVal lower As Double, ByVal middle As Double, ByVal upper As Double) As Integer
    Declare Function LB_SetCWReference Lib "LB_API.dll" (ByVal addr As Integer, ByVal reference As Double) As Integer
    Declare Function LB_GetCWReference Lib "LB_API.dll" (ByVal addr As Integer, ByRef reference As Double) As Integer
    Declare Function LB_SetOffset Lib "LB_API.dll" (ByVal addr As Integer, ByVal offset As Double) As Integer
    Declare Function LB_GetOffset Lib "LB_API.dll" (ByVal addr As Integer, ByRef offset As Double) As Integer
    Declare Function LB_SetOffsetEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByVal st As STATE) As Integer
    Declare Function LB_GetOffsetEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByRef st As STATE) As Integer
    Declare Function LB_SetDutyCyclePerCent Lib "LB_API.dll" (ByVal addr As Integer, ByVal dutyCycle As Double) As Integer
    Declare Function LB_GetDutyCyclePerCent Lib "LB_API.dll" (ByVal addr As Integer, ByRef dutyCycle As Double) As Integer
    Declare Function LB_SetDutyCycleEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByVal st As STATE) As Integer
    Declare Function LB_GetDutyCycleEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByRef st As STATE) As Integer
    Declare Function LB_SetPulseCriteria Lib "LB_API.dll" (ByVal addr As Integer, ByVal criteria As Double) As Integer
    Declare Function LB_GetPulseCriteria Lib "LB_API.dll" (ByVal addr As Integer, ByRef criteria As Double) As Integer
    Declare Function LB_SetAutoPulseEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByVal st As STATE) As Integer
    Declare Function LB_GetAutoPulseEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByRef st As STATE) As Integer
    Declare Function LB_SetAntiAliasing Lib "LB_API.dll" (ByVal addr As Integer, ByVal st As STATE) As Integer
    Declare Function LB_GetAntiAliasing Lib "LB_API.dll" (ByVal addr As Integer, ByRef st As STATE) As Integer

    'Limits
    Declare Function LB_SetLimitEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByVal st As LIMIT_STATE) As Integer
    Declare Function LB_GetLimitEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByRef st As LIMIT_STATE) As Integer
    Declare Function LB_SetSingleSidedLimit Lib "LB_API.dll" (ByVal addr As Integer, ByVal limit As Double, ByVal rule As SINGLE_SIDED_RULE) As Integer
    Declare Function LB_GetSingleSidedLimit Lib "LB_API.dll" (ByVal addr As Integer, ByRef limit As Double, ByRef rule As SINGLE_SIDED_RULE) As Integer
    ''' <summary>
    ''' The tests expect -2 when lower is above upper, and the limits stored before the call stay in
    ''' force.
    ''' </summary>
    Declare Function LB_SetDoubleSidedLimit Lib "LB_API.dll" (ByVal addr As Integer, ByVal lower As Double, ByVal upper As Double, ByVal rule As DOUBLE_SIDED_RULE) As Integer
    Declare Function LB_GetDoubleSidedLimit Lib "LB_API.dll" (ByVal addr As Integer, ByRef lower As Double, ByRef upper As Double, ByRef rule As DOUBLE_SIDED_RULE) As Integer

    'Triggering
    Declare Function LB_SetTTLTriggerInTimeOut Lib "LB_API.dll" (ByVal addr As Integer, ByVal timeOut As Integer) As Integer
    ''' <summary>
    ''' The timeout is stored and returned unchanged; the tests set it to 2500 and read 2500 back.
    ''' </summary>
    Declare Function LB_GetTTLTriggerInTimeOut Lib "LB_API.dll" (ByVal addr As Integer, ByRef timeOut As Integer) As Integer
    Declare Function LB_SetTTLTriggerInEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByVal st As STATE) As Integer
    Declare Function LB_GetTTLTriggerInEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByRef st As STATE) As Integer
    Declare Function LB_SetTTLTriggerInInverted Lib "LB_API.dll" (ByVal addr As Integer, ByVal st As STATE) As Integer
    Declare Function LB_GetTTLTriggerInInverted Lib "LB_API.dll" (ByVal addr As Integer, ByRef st As STATE) As Integer
    Declare Function LB_SetTTLTriggerOutEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByVal st As STATE) As Integer
    Declare Function LB_GetTTLTriggerOutEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByRef st As STATE) As Integer
    Declare Function LB_SetTTLTriggerOutInverted Lib "LB_API.dll" (ByVal addr As Integer, ByVal st As STATE) As Integer
    Declare Function LB_GetTTLTriggerOutInverted Lib "LB_API.dll" (ByVal addr As Integer, ByRef st As STATE) As Integer
    'Ext Avg & Max Hold
    Declare Function LB_SetExtendedAveraging Lib "LB_API.dll" (ByVal addr As Integer, ByVal averages As Integer) As Integer
    Declare Function LB_GetExtendedAveraging Lib "LB_API.dll" (ByVal addr As Integer, ByRef averages As Integer) As Integer
    Declare Function LB_SetExtendedAveragingEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByVal st As STATE) As Integer
    Declare Function LB_GetExtendedAveragingEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByRef st As STATE) As Integer
    Declare Function LB_ResetExtendedAveraging Lib "LB_API.dll" (ByVal addr As Integer) As Integer
    Declare Function LB_SetMaxHoldEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByVal st As STATE) As Integer
    Declare Function LB_GetMaxHoldEnabled Lib "LB_API.dll" (ByVal addr As Integer, ByRef st As STATE) As Integer
    Declare Function LB_ResetMaxHold Lib "LB_API.dll" (ByVal addr As Integer) As Integer

    'Store, Recall & Misc
    Declare Function LB_IsDeviceInUse_SN Lib "LB_API.dll" (ByVal serNo As String) As Integer
    Declare Function LB_IsDeviceInUse_Addr Lib "LB_API.dll" (ByVal addr As Integer) As Integer
    Declare Function LB_Store Lib "LB_API.dll" (ByVal addr As Integer, ByVal reg As Integer) As Integer
    Declare Function LB_Recall Lib "LB_API.dll" (ByVal addr As Integer, ByVal reg As Integer) As Integer
    Declare Function LB_ResetRegStates Lib "LB_API.dll" (ByVal addr As Integer) As Integer
    Declare Function LB_ResetCurrentState Lib "LB_API.dll" (ByVal addr As Integer) As Integer
    Declare Function LB_WriteStateToINI Lib "LB_API.dll" (ByVal addr As Integer) As Integer
    Declare Function LB_ReadStateFromINI Lib "LB_API.dll" (ByVal addr As Integer) As Integer

    'Path & Socket: Nothing for either takes the driver's default
    Declare Function LB_StartSocket Lib "LB_API.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal path As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal socket As String) As Integer

End Module
