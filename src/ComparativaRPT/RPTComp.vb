' Groups two matching sets of values, one with the Ori suffix and one with Des: identifiers,
' names, descriptions and Double totals, plus a list of RPTDescCom items.
Namespace ComparativaRPT
Public Class RPTComp
    Public Property IdRPTOri As String
    Public Property IdRPTDes As String
    Public Property RPTOri As String
    Public Property RPTDes As String
    Public Property DescripcionOri As String
    Public Property DescripcionDes As String
    ''' <summary>
    ''' The list is Nothing until a caller assigns one, so it must be created before items are
    ''' added.
    ''' </summary>
    Public Property LisRPTDesc As List(Of RPTDescCom)
    Public Property TotalAds1Ori As Double
    Public Property TotalAds2Ori As Double
    Public Property TotalAds1Des As Double
    Public Property TotalAds2Des As Double
    Public Property TotalAds1OriOcu As Double
    Public Property TotalAds2OriOcu As Double
    Public Property TotalAds1DesOcu As Double
    Public Property TotalAds2DesOcu As Double

End Class

End Namespace
