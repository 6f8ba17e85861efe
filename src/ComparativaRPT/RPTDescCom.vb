Namespace ComparativaRPT
''' <summary>
''' One item of RPTComp.LisRPTDesc. Nothing in this library reads or sets a member of it; the REST
''' layer fills it.
''' </summary>
Public Class RPTDescCom

End Class

End Namespace
