' Adds to the header entity totals for several tramo concept codes from 603 to 703. Each total
' flattens every tramo of every PERIODOSSILTRA and sums one amount or percentage column over the
' tramos whose TIPOSTRAMOS.CODIGO matches. The settable totals act as overrides: while their
' backing nullable holds a value, that value is returned unchanged, and otherwise the sum is
' rebuilt from the tramos on each read. The two read-only ATYEP percentages have no override and
' always come from the tramos. No property reads another, so they can be read in any order.
Partial Public Class NOMINATRABAJADORCABECERA
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
#Region "SUMATORIOS NOMINAS"

    Public Property SUMACONCEPTO611IMPORTEEMPRESA As Double
        Get
            ' The setter takes a plain Double, so any assignment makes HasValue true. After that,
            ' this getter ignores later changes to the tramos, and the setter cannot put the value
            ' back to empty.
            If _SUMACONCEPTO611IMPORTEEMPRESA.HasValue Then
                Return _SUMACONCEPTO611IMPORTEEMPRESA.Value
            Else
                ' Tramos coded 611 and 613 are both counted. For example, a 611 tramo with 40.0
                ' and a 613 tramo with 10.0 give 50.0, and a 601 tramo is skipped. With no periods
                ' or no matching tramos, the sum is 0.
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "611" Or x.TIPOSTRAMOS.CODIGO = "613").Sum(Function(x) x.IMPORTEEMPRESA))
            End If
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO611IMPORTEEMPRESA = value
        End Set
    End Property

    Public Property SUMACONCEPTO611IMPORTETRABAJADOR As Double
        Get
            If _SUMACONCEPTO611IMPORTETRABAJADOR.HasValue Then
                Return _SUMACONCEPTO611IMPORTETRABAJADOR.Value
            Else
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "611" Or x.TIPOSTRAMOS.CODIGO = "613").Sum(Function(x) x.IMPORTETRABAJADOR))
            End If
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO611IMPORTETRABAJADOR = value
        End Set
    End Property


    Public ReadOnly Property ATYEPPORCENTAJEEMPRESA As Double
        Get
            ' Codes 603 and 613 take priority. If even one such tramo exists, the 601 and 611
            ' tramos are not added in.
            If Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "603" Or x.TIPOSTRAMOS.CODIGO = "613").Count > 0 Then
                ' Percentages of all matching tramos are added, not averaged, so two 613 tramos at
                ' 1.5 each give 3.0.
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "603" Or x.TIPOSTRAMOS.CODIGO = "613").Sum(Function(x) x.PORCENTAJEEMPRESA))
            Else
                ' This branch is reached only when no 603 or 613 tramo exists. For example, a
                ' single 611 tramo at 2.0 gives 2.0.
                If Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "601" Or x.TIPOSTRAMOS.CODIGO = "611").Count > 0 Then
                    Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "601" Or x.TIPOSTRAMOS.CODIGO = "611").Sum(Function(x) x.PORCENTAJEEMPRESA))
                Else
                    Return 0
                End If
            End If
        End Get
    End Property
    Public ReadOnly Property ATYEPPORCENTAJETRABAJADOR As Double
        Get
            ' There is no 601/611 fallback here, unlike the company percentage. A worker
            ' percentage comes back nonzero only when 603 or 613 tramos exist.
            If Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "603" Or x.TIPOSTRAMOS.CODIGO = "613").Count > 0 Then
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "603" Or x.TIPOSTRAMOS.CODIGO = "613").Sum(Function(x) x.PORCENTAJETRABAJADOR))
            Else
                Return 0
            End If
        End Get
    End Property

    Public Property SUMACONCEPTO663IMPORTE As Double
        Get
            If _SUMACONCEPTO663IMPORTE.HasValue Then
                Return _SUMACONCEPTO663IMPORTE.Value
            Else
                ' For code 663, only the company amount column is summed.
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "663").Sum(Function(x) x.IMPORTEEMPRESA))
            End If
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO663IMPORTE = value
        End Set
    End Property

    Public Property SUMACONCEPTO698IMPORTEGLOBAL As Double
        Get
            If _SUMACONCEPTO698IMPORTEGLOBAL.HasValue Then
                Return _SUMACONCEPTO698IMPORTEGLOBAL.Value
            Else
                ' The three 698 totals sum different columns of the same tramos, and each has its
                ' own override, so setting one leaves the others computed.
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "698").Sum(Function(x) x.IMPORTEGLOBAL))
            End If
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO698IMPORTEGLOBAL = value
        End Set
    End Property

    Public Property SUMACONCEPTO698IMPORTEEMPRESA As Double
        Get
            If _SUMACONCEPTO698IMPORTEEMPRESA.HasValue Then
                Return _SUMACONCEPTO698IMPORTEEMPRESA.Value
            Else
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "698").Sum(Function(x) x.IMPORTEEMPRESA))
            End If
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO698IMPORTEEMPRESA = value
        End Set
    End Property

    Public Property SUMACONCEPTO698IMPORTETRABAJADOR As Double
        Get
            If _SUMACONCEPTO698IMPORTETRABAJADOR.HasValue Then
                Return _SUMACONCEPTO698IMPORTETRABAJADOR.Value
            Else
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "698").Sum(Function(x) x.IMPORTETRABAJADOR))
            End If
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO698IMPORTETRABAJADOR = value
        End Set
    End Property

    Public Property SUMACONCEPTO700IMPORTE As Double
        Get
            If _SUMACONCEPTO700IMPORTE.HasValue Then
                Return _SUMACONCEPTO700IMPORTE.Value
            Else
                ' This sums the IMPORTE column of tramos whose code is "703". Tramos coded "700"
                ' are not included.
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "703").Sum(Function(x) x.IMPORTE))
            End If
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO700IMPORTE = value
        End Set
    End Property
#End Region
End Class
