' Stand-in for the maker's in-house library tsl5 (tsl5.Utilidades, tsl5.Datos), which cannot be
' had: only what meldeVel calls.
Namespace tsl5

    Public NotInheritable Class Utilidades

        ''' <summary>
        ''' The Spanish name of a month (1 to 12), capitalised: 3 gives "Marzo".
        ''' </summary>
        Public Shared Function MesCastellano(mes As Integer) As String
            Return Meses(mes - 1)
        End Function

        Private Shared ReadOnly Meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio",
            "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}

    End Class

End Namespace

Namespace tsl5.Datos

    ''' <summary>
    ''' The client session data that Utilidades.dsc holds; meldeVel reads none of its members.
    ''' </summary>
    Public Class DatosSesionCliente
    End Class

End Namespace
