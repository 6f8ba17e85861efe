Option Strict Off
Option Explicit On

Imports System

Partial Public Class NOMINATRABAJADORCABECERA
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    ''' <summary>
    ''' Matches by case-sensitive substring, so every line whose concept description contains
    ''' "PASIVOS" adds to the total. With no matching lines, the sum is 0.
    ''' </summary>
    Public ReadOnly Property IMPORTEDERECHOSPASIVOS As Double
        Get
            ' Each line's concept is read through CONCEPTOSGENERALES, so a line whose
            ' CONCEPTOSGENERALES is Nothing throws a NullReferenceException instead of being
            ' skipped. Example: lines described "DERECHOS PASIVOS" for 120, "PASIVOS ATRASOS" for
            ' 30 and "SALARIO BASE" for 900 give 150.
            Return CDbl(Me.NOMINATRABAJADORLINEA.Where(Function(x) x.CONCEPTOSGENERALES.DESCRIPCION.Contains("PASIVOS")).Sum(Function(x) x.IMPORTE))
        End Get
    End Property

    ''' <summary>
    ''' Same rule as IMPORTEDERECHOSPASIVOS with the text "COTIZACION MUTUA", matched as a
    ''' case-sensitive substring of each line's concept description. Example: "COTIZACION MUTUA" for
    ''' 40 and "Cotizacion mutua" for 10 give 40, and no match gives 0.
    ''' </summary>
    Public ReadOnly Property IMPORTEMUFACEMUGEJU As Double
        Get
            Return CDbl(Me.NOMINATRABAJADORLINEA.Where(Function(x) x.CONCEPTOSGENERALES.DESCRIPCION.Contains("COTIZACION MUTUA")).Sum(Function(x) x.IMPORTE))
        End Get
    End Property

    ''' <summary>
    ''' Taken from the person record, not from the payroll lines.
    ''' </summary>
    Public ReadOnly Property IMPORTESEGURO As Double
        Get
            ' PERSONAS must be loaded. When the navigation is Nothing, this getter throws a
            ' NullReferenceException rather than returning 0.
            Return CDbl(Me.PERSONAS.SEGUROACCIDENTE)
        End Get
    End Property
    ''' <summary>
    ''' The first read with no stored value asks Utilidades.CompruebaFicheroNomina about this header
    ''' and keeps the answer in _ExisteFichero, so later reads reuse it. Assigning a value replaces
    ''' the stored answer, and the check does not run again for this instance.
    ''' </summary>
    Public Property ExisteFichero As Boolean
        Get
            If Not Me._ExisteFichero.HasValue Then
                Me._ExisteFichero = Utilidades.CompruebaFicheroNomina(Me)
            End If
            Return Me._ExisteFichero.Value
        End Get
        Set(value As Boolean)
            Me._ExisteFichero = value
        End Set
    End Property

    Public ReadOnly Property CONCEPTO497PORCENTAJEEMPRESA() As Double
        Get
            ' Takes the employer rate of the first "497" range in enumeration order, even if it is
            ' zero. Rates on any later range or period are ignored. With no "497" range, the
            ' result is 0.
            If Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "497").Count > 0 Then
                ' The query is built twice, once for Count and again for First, so both passes
                ' walk the same periods and segments. First cannot fail here because Count was
                ' above zero.
                Return CDbl(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "497").First.PORCENTAJEEMPRESA)
            Else
                Return 0
            End If
        End Get
    End Property
    Public ReadOnly Property CONCEPTO497PORCENTAJETRABAJADOR() As Double
        Get
            ' Only ranges with a worker rate above zero count, so a zero-rate "497" range is
            ' passed over for a later one. With none, the result is 0.
            If Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "497" AndAlso x.PORCENTAJETRABAJADOR > 0).Count > 0 Then
                ' This filter repeats the one in the If, including the rate test. A change to one
                ' must go into the other, or First can be called on an empty sequence.
                Return CDbl(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "497" AndAlso x.PORCENTAJETRABAJADOR > 0).First.PORCENTAJETRABAJADOR)
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' An assigned value is kept in _SUMACONCEPTO497IMPORTE and returned as it is. Until then, each
    ''' read sums IMPORTE over every "497" segment of every period without storing the result.
    ''' Example: two "497" segments of 200 and 50 give 250, and with none the result is 0.
    ''' </summary>
    Public Property SUMACONCEPTO497IMPORTE As Double
        Get
            If Not Me._SUMACONCEPTO497IMPORTE.HasValue Then
                Return CDbl(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "497").Sum(Function(x) x.IMPORTE))
            Else
                Return Me._SUMACONCEPTO497IMPORTE.Value
            End If
        End Get
        Set(value As Double)
            Me._SUMACONCEPTO497IMPORTE = value
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as SUMACONCEPTO497IMPORTE, summing IMPORTEGLOBAL. An assigned value overrides
    ''' the sum from then on.
    ''' </summary>
    Public Property SUMACONCEPTO497IMPORTEGLOBAL As Double
        Get
            If Not Me._SUMACONCEPTO497IMPORTEGLOBAL.HasValue Then
                Return CDbl(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "497").Sum(Function(x) x.IMPORTEGLOBAL))
            Else
                Return Me._SUMACONCEPTO497IMPORTEGLOBAL.Value
            End If
        End Get
        Set(value As Double)
            Me._SUMACONCEPTO497IMPORTEGLOBAL = value
        End Set
    End Property
    ''' <summary>
    ''' Same pattern, summing IMPORTEEMPRESA of the "497" segments.
    ''' </summary>
    Public Property SUMACONCEPTO497IMPORTEEMPRESA As Double
        Get
            If Not Me._SUMACONCEPTO497IMPORTEEMPRESA.HasValue Then
                Return CDbl(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "497").Sum(Function(x) x.IMPORTEEMPRESA))
            Else
                Return Me._SUMACONCEPTO497IMPORTEEMPRESA.Value
            End If
        End Get
        Set(value As Double)
            Me._SUMACONCEPTO497IMPORTEEMPRESA = value
        End Set
    End Property
    ''' <summary>
    ''' Same pattern, summing IMPORTETRABAJADOR of the "497" segments.
    ''' </summary>
    Public Property SUMACONCEPTO497IMPORTETRABAJADOR As Double
        Get
            If Not Me._SUMACONCEPTO497IMPORTETRABAJADOR.HasValue Then
                Return CDbl(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "497").Sum(Function(x) x.IMPORTETRABAJADOR))
            Else
                Return Me._SUMACONCEPTO497IMPORTETRABAJADOR.Value
            End If
        End Get
        Set(value As Double)
            Me._SUMACONCEPTO497IMPORTETRABAJADOR = value
        End Set
    End Property

    ''' <summary>
    ''' Same rules as the "497" rates, applied to code "498".
    ''' </summary>
    Public ReadOnly Property CONCEPTO498PORCENTAJEEMPRESA() As Double
        Get
            If Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "498").Count > 0 Then
                Return CDbl(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "498").First.PORCENTAJEEMPRESA)
            Else
                Return 0
            End If
        End Get
    End Property
    Public ReadOnly Property CONCEPTO498PORCENTAJETRABAJADOR() As Double
        Get
            If Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "498" AndAlso x.PORCENTAJETRABAJADOR > 0).Count > 0 Then
                Return CDbl(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "498" AndAlso x.PORCENTAJETRABAJADOR > 0).First.PORCENTAJETRABAJADOR)
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Same override-or-sum pattern as SUMACONCEPTO497IMPORTE, over segments with code "498". Codes
    ''' are compared as exact strings.
    ''' </summary>
    Public Property SUMACONCEPTO498IMPORTE As Double
        Get
            If Not Me._SUMACONCEPTO498IMPORTE.HasValue Then
                Return CDbl(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "498").Sum(Function(x) x.IMPORTE))
            Else
                Return Me._SUMACONCEPTO498IMPORTE.Value
            End If
        End Get
        Set(value As Double)
            Me._SUMACONCEPTO498IMPORTE = value
        End Set
    End Property

End Class
