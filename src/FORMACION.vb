' Keeps a file's raw bytes and a removal flag alongside the record, and reports whether a file
' exists through a stored path or those bytes.
Imports tsl5.Extensiones

Partial Public Class FORMACION

    Public Property Ficherotmp() As Byte()
        Get
            Return _FicheroTmp
        End Get
        Set(Value As Byte())
            _FicheroTmp = Value
            ' Notifies ContieneFichero because its result depends on these bytes.
            OnPropertyChanged("ContieneFichero")
        End Set
    End Property
    Private _FicheroTmp As Byte()


    Public Property FicheroEliminadoTmp() As Boolean
        Get
            Return _FicheroEliminadoTmp
        End Get
        Set(Value As Boolean)
            _FicheroEliminadoTmp = Value
        End Set
    End Property
    Private _FicheroEliminadoTmp As Boolean

    Public ReadOnly Property ContieneFichero() As Boolean
        Get
            ' True when RUTA, after NothingAVacio, is non-empty or any array is set; a zero-length
            ' array still counts.
            Return StringExtensions.NothingAVacio(Me.RUTA) <> "" OrElse Me.Ficherotmp IsNot Nothing
        End Get
    End Property

End Class
