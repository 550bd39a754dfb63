Option Strict Off
Option Explicit On
''' <summary>
''' Result codes of the MC8043P interpolation calls and of their _BG messages, as Module1's
''' CheckStatus_BP (BG_*) and CheckStatus_CIP (CIP_*) test them.
''' </summary>
Public Enum E_MC8043P
    BG_ON = &H101
    BG_SUCCESS = &H102
    BG_BP_DATACOUNTERROR = &H111
    BG_ALREADY_EXECUTING = &H112
    BG_THREADERROR = &H113
    BG_MEMALLOCATEERROR = &H114
    BG_FORCE = &H121
    BG_USER_ABORT = &H122
    BG_MC8043P_ERROR = &H123
    CIP_ON = &H201
    CIP_SUCCESS = &H202
    CIP_BP_DATACOUNTERROR = &H211
    CIP_ALREADY_EXECUTING = &H212
    CIP_THREADERROR = &H213
    CIP_MEMALLOCATEERROR = &H214
    CIP_CMDERROR = &H215
    CIP_FORCE = &H221
    CIP_USER_ABORT = &H222
    CIP_MC8043P_ERROR = &H223
End Enum
