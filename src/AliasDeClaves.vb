' Adds longer-named Integer aliases for the key properties of two entity classes; each alias
' getter and setter forwards to the key property, so writes still go through its change reporting.
Partial Public Class DEDUCCIONESRETENCIONESJUDICI
    Public Property IDDEDUCCIONESRETENCIONESJUDICIALES As Integer
        Get
            Return IDDEDUCCRETENJUDI
        End Get
        Set(value As Integer)
            IDDEDUCCRETENJUDI = value
        End Set
    End Property
End Class


Partial Public Class DESGLOSETRIYCOMPLANTIGUEDAD
    Public Property IDDESGLOSETRIENIOSYCOMPLEMENTOANTIGUEDAD As Integer
        Get
            Return IDDESGLOSETRIYCOMPLANTI
        End Get
        Set(value As Integer)
            IDDESGLOSETRIYCOMPLANTI = value
        End Set
    End Property
End Class
