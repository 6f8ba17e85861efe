''' <summary>
''' Enumerates logging levels with explicit values 0 to 2, so an unset variable defaults to
''' SIN_LOGS.
''' </summary>
Public Enum NivelLogs
    SIN_LOGS = 0
    TODOS_LOGS = 1
    MODIFICACIONES_Y_ELIMINACIONES = 2
End Enum
