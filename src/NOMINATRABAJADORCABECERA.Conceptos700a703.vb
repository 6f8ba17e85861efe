Partial Public Class NOMINATRABAJADORCABECERA
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject

    ''' <summary>
    ''' The setter takes a plain Double, so this property offers no way to drop a hand-set value and
    ''' go back to the computed sum.
    ''' </summary>
    Public Property SUMACONCEPTO700IMPORTEGLOBAL As Double
        Get
            ' The computed sum is not stored, so every read without a hand-set value walks all
            ' periods and segments again.
            If _SUMACONCEPTO700IMPORTEGLOBAL.HasValue Then
                ' CDbl reads the nullable field's value. The branch runs only when HasValue is
                ' true, so a hand-set 0 is returned as 0 rather than recomputed.
                Return CDbl(_SUMACONCEPTO700IMPORTEGLOBAL)
            Else
                ' This adds the three concept codes across every segment of every period. With
                ' 701=100, 702=50, 703=25 and a 704 segment of 40, the result is 175. When no
                ' segments match, the result is 0.
                Dim Suma = PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).
                            Where(Function(x) x.TIPOSTRAMOS.CODIGO = "701" Or x.TIPOSTRAMOS.CODIGO = "702" Or x.TIPOSTRAMOS.CODIGO = "703").
                            Sum(Function(x) x.IMPORTEGLOBAL)
                ' CDbl gives the Double the property declares, whatever numeric type the
                ' IMPORTEGLOBAL column has.
                Return CDbl(Suma)
            End If
        End Get
        Set(value As Double)
            ' Setting 700 leaves 701 to 703 untouched, so a hand-set 700 need not equal their sum.
            ' A hand-set 701 also does not feed a computed 700, which still reads the segments
            ' directly.
            _SUMACONCEPTO700IMPORTEGLOBAL = value
        End Set
    End Property
    ''' <summary>
    ''' This is the employer share of concept 700 over the same three codes. Each 700 total reads
    ''' its own column, so the computed global need not equal employer plus worker. With global 175,
    ''' employer 120 and worker 40, the three are returned as they stand.
    ''' </summary>
    Public Property SUMACONCEPTO700IMPORTEEMPRESA As Double
        Get
            If _SUMACONCEPTO700IMPORTEEMPRESA.HasValue Then
                Return CDbl(_SUMACONCEPTO700IMPORTEEMPRESA)
            Else
                ' Or evaluates all three comparisons for every segment. CODIGO is read three times
                ' per segment, and a segment without TIPOSTRAMOS throws instead of being skipped.
                Dim Suma = PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).
                            Where(Function(x) x.TIPOSTRAMOS.CODIGO = "701" Or x.TIPOSTRAMOS.CODIGO = "702" Or x.TIPOSTRAMOS.CODIGO = "703").
                            Sum(Function(x) x.IMPORTEEMPRESA)
                Return CDbl(Suma)
            End If
        End Get
        Set(value As Double)
            ' The override covers only the employer column. The global and worker 700 totals still
            ' compute from the segments unless they are set themselves.
            _SUMACONCEPTO700IMPORTEEMPRESA = value
        End Set
    End Property
    ''' <summary>
    ''' With no override on any of 700, 701, 702 and 703, this equals the sum of the 701, 702 and
    ''' 703 worker totals, for example 4 + 2 + 1 = 7. Overriding one of those breaks the match,
    ''' because this getter never reads them.
    ''' </summary>
    Public Property SUMACONCEPTO700IMPORTETRABAJADOR As Double
        Get
            If _SUMACONCEPTO700IMPORTETRABAJADOR.HasValue Then
                Return CDbl(_SUMACONCEPTO700IMPORTETRABAJADOR)
            Else
                ' The same three-code filter appears in all three 700 totals. A code added to one
                ' filter and not the others makes the parts of concept 700 disagree.
                Dim Suma = PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).
                            Where(Function(x) x.TIPOSTRAMOS.CODIGO = "701" Or x.TIPOSTRAMOS.CODIGO = "702" Or x.TIPOSTRAMOS.CODIGO = "703").
                            Sum(Function(x) x.IMPORTETRABAJADOR)
                Return CDbl(Suma)
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO700IMPORTETRABAJADOR = value
        End Set
    End Property

    'Concepto 701
    Public Property SUMACONCEPTO701IMPORTEGLOBAL As Double
        Get
            ' Concepts 701 to 703 each follow the same override-or-sum pattern with one code.
            ' These single-code totals are the parts added into the 700 totals above.
            If _SUMACONCEPTO701IMPORTEGLOBAL.HasValue Then
                Return CDbl(_SUMACONCEPTO701IMPORTEGLOBAL)
            Else
                ' The match is exact string equality on the code, so a code stored with padding or
                ' leading zeros is not counted.
                Dim Suma = PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).
                            Where(Function(x) x.TIPOSTRAMOS.CODIGO = "701").
                            Sum(Function(x) x.IMPORTEGLOBAL)
                ' For example, two 701 segments with global amounts of 60 and 40 give 100. With no
                ' 701 segment the result is 0.
                Return CDbl(Suma)
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO701IMPORTEGLOBAL = value
        End Set
    End Property
    Public Property SUMACONCEPTO701IMPORTEEMPRESA As Double
        Get
            If _SUMACONCEPTO701IMPORTEEMPRESA.HasValue Then
                Return CDbl(_SUMACONCEPTO701IMPORTEEMPRESA)
            Else
                Dim Suma = PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).
                            Where(Function(x) x.TIPOSTRAMOS.CODIGO = "701").
                            Sum(Function(x) x.IMPORTEEMPRESA)
                Return CDbl(Suma)
            End If
        End Get
        Set(value As Double)
            ' Setting this value does not alter the employer rate taken from the first 701 segment
            ' elsewhere in the class, which still comes from the segments.
            _SUMACONCEPTO701IMPORTEEMPRESA = value
        End Set
    End Property
    Public Property SUMACONCEPTO701IMPORTETRABAJADOR As Double
        Get
            If _SUMACONCEPTO701IMPORTETRABAJADOR.HasValue Then
                Return CDbl(_SUMACONCEPTO701IMPORTETRABAJADOR)
            Else
                Dim Suma = PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).
                            Where(Function(x) x.TIPOSTRAMOS.CODIGO = "701").
                            Sum(Function(x) x.IMPORTETRABAJADOR)
                Return CDbl(Suma)
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO701IMPORTETRABAJADOR = value
        End Set
    End Property

    'Concepto 702
    Public Property SUMACONCEPTO702IMPORTEGLOBAL As Double
        Get
            ' Concept 702 segments also supply the rates read from the first 702 segment in this
            ' class. This total instead adds the global amounts of every 702 segment across all
            ' periods.
            If _SUMACONCEPTO702IMPORTEGLOBAL.HasValue Then
                Return CDbl(_SUMACONCEPTO702IMPORTEGLOBAL)
            Else
                Dim Suma = PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).
                            Where(Function(x) x.TIPOSTRAMOS.CODIGO = "702").
                            Sum(Function(x) x.IMPORTEGLOBAL)
                Return CDbl(Suma)
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO702IMPORTEGLOBAL = value
        End Set
    End Property
    Public Property SUMACONCEPTO702IMPORTEEMPRESA As Double
        Get
            If _SUMACONCEPTO702IMPORTEEMPRESA.HasValue Then
                Return CDbl(_SUMACONCEPTO702IMPORTEEMPRESA)
            Else
                Dim Suma = PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).
                            Where(Function(x) x.TIPOSTRAMOS.CODIGO = "702").
                            Sum(Function(x) x.IMPORTEEMPRESA)
                Return CDbl(Suma)
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO702IMPORTEEMPRESA = value
        End Set
    End Property
    Public Property SUMACONCEPTO702IMPORTETRABAJADOR As Double
        Get
            If _SUMACONCEPTO702IMPORTETRABAJADOR.HasValue Then
                Return CDbl(_SUMACONCEPTO702IMPORTETRABAJADOR)
            Else
                Dim Suma = PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).
                            Where(Function(x) x.TIPOSTRAMOS.CODIGO = "702").
                            Sum(Function(x) x.IMPORTETRABAJADOR)
                Return CDbl(Suma)
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO702IMPORTETRABAJADOR = value
        End Set
    End Property

    'Concepto 703
    Public Property SUMACONCEPTO703IMPORTEGLOBAL As Double
        Get
            ' SUMACONCEPTO700IMPORTE sums the IMPORTE column of these same 703 segments, so it and
            ' this global 703 total can differ despite sharing a code.
            If _SUMACONCEPTO703IMPORTEGLOBAL.HasValue Then
                Return CDbl(_SUMACONCEPTO703IMPORTEGLOBAL)
            Else
                Dim Suma = PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).
                            Where(Function(x) x.TIPOSTRAMOS.CODIGO = "703").
                            Sum(Function(x) x.IMPORTEGLOBAL)
                Return CDbl(Suma)
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO703IMPORTEGLOBAL = value
        End Set
    End Property
    ''' <summary>
    ''' The employer 703 total pairs with the worker 703 total defined among the 555 and 571 totals.
    ''' Both read 703 segments but have separate overrides.
    ''' </summary>
    Public Property SUMACONCEPTO703IMPORTEEMPRESA As Double
        Get
            If _SUMACONCEPTO703IMPORTEEMPRESA.HasValue Then
                Return CDbl(_SUMACONCEPTO703IMPORTEEMPRESA)
            Else
                Dim Suma = PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).
                            Where(Function(x) x.TIPOSTRAMOS.CODIGO = "703").
                            Sum(Function(x) x.IMPORTEEMPRESA)
                Return CDbl(Suma)
            End If
        End Get
        Set(value As Double)
            ' This stores the employer override only. The global 703 total stays computed unless
            ' it is assigned too.
            _SUMACONCEPTO703IMPORTEEMPRESA = value
        End Set
    End Property

End Class
