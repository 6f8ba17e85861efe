' Stand-in for DevExpress XtraReports (a commercial report designer that cannot be had): only the
' report parameter's Name, which Utilidades.bj.amj reads.
Namespace DevExpress.XtraReports.Parameters

    Public Class Parameter
        Public Property Name As String
    End Class

End Namespace
