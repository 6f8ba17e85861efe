' Defines the kinds of log entry as an enumeration.
Imports System

''' <summary>
''' Values are implicit, ALTA 0 through OTROS 3, so reordering renumbers them.
''' </summary>
Public Enum TipoLog
    ALTA
    MODIFICACION
    ELIMINACION
    OTROS
End Enum
