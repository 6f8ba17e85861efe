' Exposes per-payslip totals of SILTRA segment amounts, one property per concept code and amount
' column. Each getter first checks its nullable backing field and returns the stored value if one
' was assigned. Otherwise it flattens the segments of every period in PERIODOSSILTRA, keeps those
' whose type code matches, and sums one amount column. Assigning a property stores a fixed value,
' and later reads return that value instead of recomputing it. No member shown here clears a
' stored value.
Imports System
Imports System.Data
Imports System.Linq

Partial Public Class NOMINATRABAJADORCABECERA
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    ''' <summary>
    ''' Total worker amount for code 551 segments across all periods.
    ''' </summary>
    Public Property SUMACONCEPTO551IMPORTETRABAJADOR As Double
        Get
            ' A value set through the setter takes priority. Without one, the total is recomputed
            ' from the segments on every read.
            If _SUMACONCEPTO551IMPORTETRABAJADOR.HasValue Then
                Return _SUMACONCEPTO551IMPORTETRABAJADOR.Value
            Else
                ' SelectMany merges the segments of all periods into one sequence, so the total
                ' spans the whole payslip. With no matching segments, Sum yields 0.
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "551").Sum(Function(x) x.IMPORTETRABAJADOR))
            End If
        End Get
        Set(ByVal value As Double)
            ' Wrapping the value in Double? makes HasValue true, so a stored 0 still overrides the
            ' computed total.
            _SUMACONCEPTO551IMPORTETRABAJADOR = New Double?(value)
        End Set
    End Property
    ''' <summary>
    ''' Code 563 total, taken from the IMPORTEEMPRESA column rather than IMPORTE.
    ''' </summary>
    Public Property SUMACONCEPTO563IMPORTE As Double
        Get
            If _SUMACONCEPTO563IMPORTE.HasValue Then
                Return _SUMACONCEPTO563IMPORTE.Value
            Else
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "563").Sum(Function(x) x.IMPORTEEMPRESA))
            End If
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO563IMPORTE = New Double?(value)
        End Set
    End Property
    ''' <summary>
    ''' The three code 598 properties filter the same segments and differ only in the column they
    ''' sum: global, company or worker.
    ''' </summary>
    Public Property SUMACONCEPTO598IMPORTEGLOBAL As Double
        Get
            If _SUMACONCEPTO598IMPORTEGLOBAL.HasValue Then
                Return _SUMACONCEPTO598IMPORTEGLOBAL.Value
            Else
                ' For example, two 598 segments with global amounts 40 and 60 give 100, while
                ' segments with other codes add nothing.
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "598").Sum(Function(x) x.IMPORTEGLOBAL))
            End If
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO598IMPORTEGLOBAL = New Double?(value)
        End Set
    End Property
    ''' <summary>
    ''' This uses the same filter as the global total, but sums IMPORTEEMPRESA.
    ''' </summary>
    Public Property SUMACONCEPTO598IMPORTEEMPRESA As Double
        Get
            If _SUMACONCEPTO598IMPORTEEMPRESA.HasValue Then
                Return _SUMACONCEPTO598IMPORTEEMPRESA.Value
            Else
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "598").Sum(Function(x) x.IMPORTEEMPRESA))
            End If
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO598IMPORTEEMPRESA = New Double?(value)
        End Set
    End Property
    ''' <summary>
    ''' This uses the same filter again, but sums IMPORTETRABAJADOR.
    ''' </summary>
    Public Property SUMACONCEPTO598IMPORTETRABAJADOR As Double
        Get
            If _SUMACONCEPTO598IMPORTETRABAJADOR.HasValue Then
                Return _SUMACONCEPTO598IMPORTETRABAJADOR.Value
            Else
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "598").Sum(Function(x) x.IMPORTETRABAJADOR))
            End If
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO598IMPORTETRABAJADOR = New Double?(value)
        End Set
    End Property
    ''' <summary>
    ''' Codes 601 and 603 are counted together under the 601 name.
    ''' </summary>
    Public Property SUMACONCEPTO601IMPORTE As Double
        Get
            If _SUMACONCEPTO601IMPORTE.HasValue Then
                Return _SUMACONCEPTO601IMPORTE.Value
            Else
                ' For example, segments coded 601 (10), 603 (5) and 602 (7) give 15, because 602
                ' fails both comparisons. VB's Or evaluates both comparisons, which makes no
                ' difference for these string checks.
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "601" Or x.TIPOSTRAMOS.CODIGO = "603").Sum(Function(x) x.IMPORTE))
            End If
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO601IMPORTE = New Double?(value)
        End Set
    End Property
    ''' <summary>
    ''' This applies the same 601/603 filter to IMPORTEGLOBAL.
    ''' </summary>
    Public Property SUMACONCEPTO601IMPORTEGLOBAL As Double
        Get
            If _SUMACONCEPTO601IMPORTEGLOBAL.HasValue Then
                Return _SUMACONCEPTO601IMPORTEGLOBAL.Value
            Else
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "601" Or x.TIPOSTRAMOS.CODIGO = "603").Sum(Function(x) x.IMPORTEGLOBAL))
            End If
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO601IMPORTEGLOBAL = New Double?(value)
        End Set
    End Property
    ''' <summary>
    ''' This applies the same 601/603 filter to IMPORTEEMPRESA.
    ''' </summary>
    Public Property SUMACONCEPTO601IMPORTEEMPRESA As Double
        Get
            If _SUMACONCEPTO601IMPORTEEMPRESA.HasValue Then
                Return _SUMACONCEPTO601IMPORTEEMPRESA.Value
            Else
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "601" Or x.TIPOSTRAMOS.CODIGO = "603").Sum(Function(x) x.IMPORTEEMPRESA))
            End If
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO601IMPORTEEMPRESA = New Double?(value)
        End Set
    End Property
    ''' <summary>
    ''' This applies the same 601/603 filter to IMPORTETRABAJADOR.
    ''' </summary>
    Public Property SUMACONCEPTO601IMPORTETRABAJADOR As Double
        Get
            If _SUMACONCEPTO601IMPORTETRABAJADOR.HasValue Then
                Return _SUMACONCEPTO601IMPORTETRABAJADOR.Value
            Else
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "601" Or x.TIPOSTRAMOS.CODIGO = "603").Sum(Function(x) x.IMPORTETRABAJADOR))
            End If
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO601IMPORTETRABAJADOR = New Double?(value)
        End Set
    End Property
    ''' <summary>
    ''' Codes 611 and 613 are counted together under the 611 name.
    ''' </summary>
    Public Property SUMACONCEPTO611IMPORTE As Double
        Get
            If _SUMACONCEPTO611IMPORTE.HasValue Then
                Return _SUMACONCEPTO611IMPORTE.Value
            Else
                ' A segment coded 611 with IMPORTE 8 and one coded 613 with IMPORTE 2 give 10.
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "611" Or x.TIPOSTRAMOS.CODIGO = "613").Sum(Function(x) x.IMPORTE))
            End If
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO611IMPORTE = New Double?(value)
        End Set
    End Property
    ''' <summary>
    ''' This applies the same 611/613 filter, but sums IMPORTEGLOBAL.
    ''' </summary>
    Public Property SUMACONCEPTO611IMPORTEGLOBAL As Double
        Get
            If _SUMACONCEPTO611IMPORTEGLOBAL.HasValue Then
                Return _SUMACONCEPTO611IMPORTEGLOBAL.Value
            Else
                Return Convert.ToDouble(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "611" Or x.TIPOSTRAMOS.CODIGO = "613").Sum(Function(x) x.IMPORTEGLOBAL))
            End If
        End Get
        Set(ByVal value As Double)
            ' After this assignment, later segment changes no longer affect what the getter
            ' returns.
            _SUMACONCEPTO611IMPORTEGLOBAL = New Double?(value)
        End Set
    End Property

End Class
