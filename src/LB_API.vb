'The power sensors' driver, LB_API.dll: the functions the harness calls. Each returns a code, 0 or more
'on success and negative on failure; outputs come back ByRef, text through a StringBuilder.
Module LB_API

    Enum MEAS_UNITS
        DBM = 0
        DBW = 1
        DBKW = 2
        DBUV = 3
        DBMV = 4
        DBV = 5
        W = 6
        V = 7
        DBREL = 8
    End Enum

    Enum STATE
        ST_OFF
        ST_ON
    End Enum

    Enum LIMIT_STATE
        LIMITS_OFF
        SINGLE_SIDED
        DOUBLE_SIDED
    End Enum

    Enum DOUBLE_SIDED_RULE
        BETWEEN_EXC
        BETWEEN_INC
        OUTSIDE_EXC
        OUTSIDE_INC
    End Enum

    Enum SINGLE_SIDED_RULE
        PASS_LT
        PASS_LTE
        PASS_GT
        PASS_GTE
    End Enum

    'Sensors attached
    Declare Function LB_SensorCnt Lib "LB_API.dll" () As Integer
    Declare Function LB_SensorList Lib "LB_API.dll" (ByVal list As StringBuilder, ByVal size As Integer) As Integer
    Declare Function LB_GetOptions_SN Lib "LB_API.dll" (ByVal serNo As String, ByVal options As StringBuilder, ByVal size As Integer) As Integer
    Declare Function LB_GetModelNumber_SN Lib "LB_API.dll" (ByVal serNo As String, ByVal model As StringBuilder, ByVal size As Integer) As Integer

End Module
