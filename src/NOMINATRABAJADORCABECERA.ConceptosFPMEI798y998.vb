' Exposes percentages and amount sums taken from the tramos of all PERIODOSSILTRA, chosen by the
' CODIGO of each tramo's TIPOSTRAMOS. The percentage properties flatten the tramos of every
' period, take the first one that matches and return one of its percentages, or 0 when none
' matches. The sum properties return the value stored by their setter once one has been set, and
' otherwise add up an amount over every matching tramo. Getters run the query again on each read,
' so unset sums track the loaded collections.
Partial Public Class NOMINATRABAJADORCABECERA
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    ' Ponemos los campos de los porcentaje de cada uno de los conceptos de cotización a la seguridad social que hay en los tramos necesarios.

    Public ReadOnly Property FOGASAPORCENTAJETRABAJADOR As Double
        Get
            ' The same query runs twice, once for Count and once for First. Periods are read in
            ' collection order, so when two periods each hold a 702 tramo, the earlier period
            ' supplies the value.
            If Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "702").Count > 0 Then
                Return Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "702").First.PORCENTAJETRABAJADOR
            Else
                ' Returning 0 when nothing matches avoids the exception First would throw on an
                ' empty sequence.
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property FPPORCENTAJEEMPRESA As Double
        Get
            If Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "703").Count > 0 Then
                ' The first 703 tramo is returned even if its employer percentage is 0.
                Return Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "703").First.PORCENTAJEEMPRESA
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property FPPORCENTAJETRABAJADOR As Double
        Get
            ' Unlike FPPORCENTAJEEMPRESA, 703 tramos with a worker percentage of 0 are skipped. A
            ' 703 tramo with 0 followed by one with 1.55 therefore gives 1.55.
            If Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "703" And x.PORCENTAJETRABAJADOR > 0).Count > 0 Then
                Return Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "703" And x.PORCENTAJETRABAJADOR > 0).First.PORCENTAJETRABAJADOR
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property MEIPORCENTAJEEMPRESA As Double
        Get
            ' Either code qualifies, and whichever matching tramo comes first supplies the
            ' percentage.
            If Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "555" Or x.TIPOSTRAMOS.CODIGO = "557").Count > 0 Then
                Return Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "555" Or x.TIPOSTRAMOS.CODIGO = "557").First.PORCENTAJEEMPRESA
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property MEIPORCENTAJETRABAJADOR As Double
        Get
            ' The parentheses are required because And binds tighter than Or. Without them, a 555
            ' tramo with a worker percentage of 0 would still match.
            If Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) (x.TIPOSTRAMOS.CODIGO = "555" Or x.TIPOSTRAMOS.CODIGO = "557") And x.PORCENTAJETRABAJADOR > 0).Count > 0 Then
                Return Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) (x.TIPOSTRAMOS.CODIGO = "555" Or x.TIPOSTRAMOS.CODIGO = "557") And x.PORCENTAJETRABAJADOR > 0).First.PORCENTAJETRABAJADOR
            Else
                Return 0
            End If
        End Get
    End Property

    Public Property SUMACONCEPTO798IMPORTEGLOBAL As Double
        Get
            ' Any assigned value, even 0, overrides the computed sum. The Double setter cannot
            ' clear it back to Nothing.
            If _SUMACONCEPTO798IMPORTEGLOBAL.HasValue Then
                Return _SUMACONCEPTO798IMPORTEGLOBAL.Value
            Else
                ' Two 798 tramos with 10.5 and 4.5 give 15. With no matching tramo, the sum is 0.
                Return Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "798").Sum(Function(x) x.IMPORTEGLOBAL)
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO798IMPORTEGLOBAL = value
        End Set
    End Property

    Public Property SUMACONCEPTO798IMPORTEEMPRESA As Double
        Get
            If _SUMACONCEPTO798IMPORTEEMPRESA.HasValue Then
                Return _SUMACONCEPTO798IMPORTEEMPRESA.Value
            Else
                ' Same override rule and summing as SUMACONCEPTO798IMPORTEGLOBAL, using the
                ' employer amount.
                Return Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "798").Sum(Function(x) x.IMPORTEEMPRESA)
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO798IMPORTEEMPRESA = value
        End Set
    End Property

    Public Property SUMACONCEPTO798IMPORTETRABAJADOR As Double
        Get
            If _SUMACONCEPTO798IMPORTETRABAJADOR.HasValue Then
                Return _SUMACONCEPTO798IMPORTETRABAJADOR.Value
            Else
                ' Same pattern again, using the worker amount.
                Return Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "798").Sum(Function(x) x.IMPORTETRABAJADOR)
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO798IMPORTETRABAJADOR = value
        End Set
    End Property

    Public Property SUMACONCEPTO998IMPORTEGLOBAL As Double
        Get
            If _SUMACONCEPTO998IMPORTEGLOBAL.HasValue Then
                Return _SUMACONCEPTO998IMPORTEGLOBAL.Value
            Else
                ' The 998 tramos are summed independently of the 798 ones, with the same override
                ' rule.
                Return Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "998").Sum(Function(x) x.IMPORTEGLOBAL)
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO998IMPORTEGLOBAL = value
        End Set
    End Property

End Class
