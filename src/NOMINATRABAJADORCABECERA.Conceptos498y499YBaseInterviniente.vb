' Exposes computed payroll-header figures built from related collections. Sums of amounts come
' from tramos of type code "498" or "499" across all PERIODOSSILTRA. Percentages come from the
' first matching "499" tramo, and a contribution base comes from the payroll lines. Each summing
' property has a nullable backing field: once a setter stores a value, the getter returns it;
' until then, the getter recomputes from the collections on every read. IMPORTEINTERVIENEBASE adds
' line totals, prorations and payment in kind, then subtracts incidence amounts matched to line
' breakdowns.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.Objects
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data.Entity.Core.EntityClient

Partial Public Class NOMINATRABAJADORCABECERA
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

#Region "Propiedades"
    'Suma conceptos 498 importeGlobal
    Public Property SUMACONCEPTO498IMPORTEGLOBAL As Double
        Get
            ' Any assigned value, including 0, makes HasValue true and stops recomputation, and
            ' nothing in these properties clears it again.
            If _SUMACONCEPTO498IMPORTEGLOBAL.HasValue Then
                Return _SUMACONCEPTO498IMPORTEGLOBAL.Value
            Else
                ' Flattens the tramos of every period, keeps those coded "498" and sums them. For
                ' example, tramos of 100.5 and 49.5 give 150. With no matching tramos, the sum is
                ' 0.
                Return Convert.ToDouble(PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "498").Sum(Function(x) x.IMPORTEGLOBAL))
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO498IMPORTEGLOBAL = value
        End Set
    End Property
    'Suma conceptos 498 importeEmpresa
    Public Property SUMACONCEPTO498IMPORTEEMPRESA As Double
        Get
            If _SUMACONCEPTO498IMPORTEEMPRESA.HasValue Then
                Return _SUMACONCEPTO498IMPORTEEMPRESA.Value
            Else
                Return Convert.ToDouble(PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "498").Sum(Function(x) x.IMPORTEEMPRESA))
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO498IMPORTEEMPRESA = value
        End Set
    End Property
    'Suma conceptos 498 importeTrabajador
    Public Property SUMACONCEPTO498IMPORTETRABAJADOR As Double
        Get
            If _SUMACONCEPTO498IMPORTETRABAJADOR.HasValue Then
                Return _SUMACONCEPTO498IMPORTETRABAJADOR.Value
            Else
                Return Convert.ToDouble(PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "498").Sum(Function(x) x.IMPORTETRABAJADOR))
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO498IMPORTETRABAJADOR = value
        End Set
    End Property
    'Concepto 499 porcentajeEmpresa
    Public ReadOnly Property CONCEPTO499PORCENTAJEEMPRESA As Double
        Get
            ' The Count guard keeps First from throwing when no "499" tramo exists. Only the first
            ' match in enumeration order is used; later ones are ignored rather than summed.
            If PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "499").Count > 0 Then
                Return Convert.ToDouble(PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "499").First.PORCENTAJEEMPRESA)
            End If
            Return 0
        End Get
    End Property
    'Concepto 499 porcentajeTrabajador
    Public ReadOnly Property CONCEPTO499PORCENTAJETRABAJADOR As Double
        Get
            ' Unlike the company percentage, tramos with a worker percentage of 0 or less are
            ' skipped. So for "499" tramos with 0 and 4.7, in that order, the result is 4.7, not
            ' 0.
            If PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "499" AndAlso x.PORCENTAJETRABAJADOR > 0).Count > 0 Then
                Return Convert.ToDouble(PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "499" AndAlso x.PORCENTAJETRABAJADOR > 0).First.PORCENTAJETRABAJADOR)
            End If
            Return 0
        End Get
    End Property
    'Suma conceptos 499 importe
    Public Property SUMACONCEPTO499IMPORTE As Double
        Get
            If _SUMACONCEPTO499IMPORTE.HasValue Then
                Return _SUMACONCEPTO499IMPORTE.Value
            Else
                ' Sums the plain IMPORTE field, not the global, company or worker amounts used by
                ' the neighbouring properties.
                Return Convert.ToDouble(PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "499").Sum(Function(x) x.IMPORTE))
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO499IMPORTE = value
        End Set
    End Property
    'Suma conceptos 499 importeGlobal
    Public Property SUMACONCEPTO499IMPORTEGLOBAL As Double
        Get
            If _SUMACONCEPTO499IMPORTEGLOBAL.HasValue Then
                Return _SUMACONCEPTO499IMPORTEGLOBAL.Value
            Else
                Return Convert.ToDouble(PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "499").Sum(Function(x) x.IMPORTEGLOBAL))
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO499IMPORTEGLOBAL = value
        End Set
    End Property
    'Suma conceptos 499 importeEmpresa
    Public Property SUMACONCEPTO499IMPORTEEMPRESA As Double
        Get
            If _SUMACONCEPTO499IMPORTEEMPRESA.HasValue Then
                Return _SUMACONCEPTO499IMPORTEEMPRESA.Value
            Else
                Return Convert.ToDouble(PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "499").Sum(Function(x) x.IMPORTEEMPRESA))
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO499IMPORTEEMPRESA = value
        End Set
    End Property
    'Suma conceptos 499 importeTrabajador
    Public Property SUMACONCEPTO499IMPORTETRABAJADOR As Double
        Get
            If _SUMACONCEPTO499IMPORTETRABAJADOR.HasValue Then
                Return _SUMACONCEPTO499IMPORTETRABAJADOR.Value
            Else
                Return Convert.ToDouble(PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "499").Sum(Function(x) x.IMPORTETRABAJADOR))
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO499IMPORTETRABAJADOR = value
        End Set
    End Property
    'Suponemos que se trata del total de las bases de cotización
    Public ReadOnly Property IMPORTEINTERVIENEBASE As Double
        Get
            Dim retorno As Double = 0.0
            retorno = Convert.ToDouble(Math.Round(Me.NOMINATRABAJADORLINEA.Where(Function(x) Convert.ToBoolean(x.TOTALRETRIBUCIONES) AndAlso x.CONCEPTOSGENERALES.COTIZASEGURIDADSOCIAL).Sum(Function(x) x.TOTALRETRIBUCIONES), 2, MidpointRounding.AwayFromZero) + PRORRATAPAGAEXTRA + PRORRATAPRODUCTIVIDAD) + TOTALSEGURIDADSOCIALPAGOENESPECIE
            ' Uses the same filter as the loop below, plus TIENEDESGLOSE; only those lines'
            ' breakdowns can reduce the base.
            If Me.NOMINATRABAJADORLINEA.Any(Function(x) Convert.ToBoolean(x.TOTALRETRIBUCIONES) AndAlso x.CONCEPTOSGENERALES.COTIZASEGURIDADSOCIAL AndAlso x.TIENEDESGLOSE) Then
                For Each nl In Me.NOMINATRABAJADORLINEA.Where(Function(x) Convert.ToBoolean(x.TOTALRETRIBUCIONES) AndAlso x.CONCEPTOSGENERALES.COTIZASEGURIDADSOCIAL AndAlso x.TIENEDESGLOSE)
                    For Each dsg In nl.NOMINATRABAJADORLINEADESGLOSE
                        ' Each breakdown entry whose concept code matches an incidence subtracts
                        ' the first such incidence's IMPORTE. A code repeated across breakdowns
                        ' subtracts it again. Example: 1370.13 minus an incidence of 70.13 gives
                        ' 1300.
                        If Me.INCIDENCIAS.Any(Function(x) x.CONCEPTOSGENERALES.CODIGO = dsg.CODIGOCONCEPTOGENERAL) Then
                            retorno = retorno - Convert.ToDouble(Me.INCIDENCIAS.Where(Function(x) x.CONCEPTOSGENERALES.CODIGO = dsg.CODIGOCONCEPTOGENERAL).First.IMPORTE)
                        End If
                    Next
                Next
            End If
            Return retorno
        End Get
    End Property
    Public Property TOTALSEGURIDADSOCIALPAGOENESPECIE As Double
        Get
            ' Exposes the stored Decimal amount as Double so it can be added directly in
            ' IMPORTEINTERVIENEBASE.
            Return Convert.ToDouble(TOTALSSPAGOENESPECIE)
        End Get
        Set(value As Double)
            ' CDec throws for Double values outside Decimal range, and the stored value is
            ' whatever the Double-to-Decimal conversion produces.
            TOTALSSPAGOENESPECIE = CDec(value)
        End Set
    End Property
#End Region

End Class
