' Adds totals derived from an entity's related records: sums over stretches with type code "998",
' "663" or "563", sums of in-kind payment rows, and sums of lines whose general concept is "IRPF".
' Each 998 total returns a stored nullable value once one has been set, and otherwise computes the
' figure on every read from PERIODOSSILTRA and their TRAMOSSILTRA. The "POS" totals add the 663
' and 563 company amounts to the 998 figure. The remaining properties rename generic ENUMERACIONES
' navigation properties.
Partial Public Class NOMINATRABAJADORCABECERA
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

#Region "Propiedades calculadas"

    ''' <summary>
    ''' With no stored values, 998 stretches whose IMPORTEGLOBAL sums to 100, plus 663 company
    ''' amounts of 10 and 563 company amounts of 5, give 115.
    ''' </summary>
    Public Property SUMACONCEPTO998IMPORTEGLOBALPOS As Double
        Get
            ' A stored total overrides everything below, including any stored 663, 563 and 998
            ' parts.
            If _SUMACONCEPTO998IMPORTEGLOBALPOS IsNot Nothing Then
                Return _SUMACONCEPTO998IMPORTEGLOBALPOS.Value
            End If

            Dim SumaConceptos As Double = 0

            ' Each part uses its own stored value if there is one, and otherwise queries every
            ' stretch of every period. With no matching stretches the sum is 0.
            If _SUMACONCEPTO663IMPORTE IsNot Nothing Then
                SumaConceptos += _SUMACONCEPTO663IMPORTE.Value
            Else
                SumaConceptos += (From x In Me.PERIODOSSILTRA
                                  From y In x.TRAMOSSILTRA
                                  Where y.TIPOSTRAMOS.CODIGO = "663"
                                  Select y).Sum(Function(x) x.IMPORTEEMPRESA)
            End If

            If _SUMACONCEPTO563IMPORTE IsNot Nothing Then
                SumaConceptos += _SUMACONCEPTO563IMPORTE.Value
            Else
                SumaConceptos += (From x In Me.PERIODOSSILTRA
                                  From y In x.TRAMOSSILTRA
                                  Where y.TIPOSTRAMOS.CODIGO = "563"
                                  Select y).Sum(Function(x) x.IMPORTEEMPRESA)
            End If

            ' Here 998 contributes IMPORTEGLOBAL, while the 663 and 563 parts above contribute
            ' IMPORTEEMPRESA.
            If _SUMACONCEPTO998IMPORTEGLOBAL IsNot Nothing Then
                Return _SUMACONCEPTO998IMPORTEGLOBAL.Value + SumaConceptos
            Else
                Return (From x In Me.PERIODOSSILTRA
                        From y In x.TRAMOSSILTRA
                        Where y.TIPOSTRAMOS.CODIGO = "998"
                        Select y).Sum(Function(x) x.IMPORTEGLOBAL) + SumaConceptos
            End If
        End Get
        Set(value As Double)
            ' The getter returns the stored value unchanged from then on. Because value is a
            ' Double, the setter cannot reset the field to Nothing.
            _SUMACONCEPTO998IMPORTEGLOBALPOS = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same stored-value-or-query pattern, summing only the IMPORTEEMPRESA of 998
    ''' stretches.
    ''' </summary>
    Public Property SUMACONCEPTO998IMPORTEEMPRESA As Double
        Get
            If _SUMACONCEPTO998IMPORTEEMPRESA IsNot Nothing Then
                Return _SUMACONCEPTO998IMPORTEEMPRESA.Value
            Else
                Return (From x In Me.PERIODOSSILTRA
                        From y In x.TRAMOSSILTRA
                        Where y.TIPOSTRAMOS.CODIGO = "998"
                        Select y).Sum(Function(x) x.IMPORTEEMPRESA)
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO998IMPORTEEMPRESA = value
        End Set
    End Property

    ''' <summary>
    ''' Mirrors SUMACONCEPTO998IMPORTEGLOBALPOS, but the 998 part is IMPORTEEMPRESA, so 40 + 10 + 5
    ''' gives 55. The 663/563 block is duplicated, so a change in either POS getter must be copied
    ''' to the other.
    ''' </summary>
    Public Property SUMACONCEPTO998IMPORTEEMPRESAPOS As Double
        Get
            If _SUMACONCEPTO998IMPORTEEMPRESAPOS IsNot Nothing Then
                Return _SUMACONCEPTO998IMPORTEEMPRESAPOS.Value
            End If

            Dim SumaConceptos As Double = 0

            If _SUMACONCEPTO663IMPORTE IsNot Nothing Then
                SumaConceptos += _SUMACONCEPTO663IMPORTE.Value
            Else
                SumaConceptos += (From x In Me.PERIODOSSILTRA
                                  From y In x.TRAMOSSILTRA
                                  Where y.TIPOSTRAMOS.CODIGO = "663"
                                  Select y).Sum(Function(x) x.IMPORTEEMPRESA)
            End If

            If _SUMACONCEPTO563IMPORTE IsNot Nothing Then
                SumaConceptos += _SUMACONCEPTO563IMPORTE.Value
            Else
                SumaConceptos += (From x In Me.PERIODOSSILTRA
                                  From y In x.TRAMOSSILTRA
                                  Where y.TIPOSTRAMOS.CODIGO = "563"
                                  Select y).Sum(Function(x) x.IMPORTEEMPRESA)
            End If

            ' This reads the same field that SUMACONCEPTO998IMPORTEEMPRESA returns, so both
            ' properties agree on the 998 part.
            If _SUMACONCEPTO998IMPORTEEMPRESA IsNot Nothing Then
                Return _SUMACONCEPTO998IMPORTEEMPRESA.Value + SumaConceptos
            Else
                Return (From x In Me.PERIODOSSILTRA
                        From y In x.TRAMOSSILTRA
                        Where y.TIPOSTRAMOS.CODIGO = "998"
                        Select y).Sum(Function(x) x.IMPORTEEMPRESA) + SumaConceptos
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO998IMPORTEEMPRESAPOS = value
        End Set
    End Property

    ''' <summary>
    ''' Sums the IMPORTETRABAJADOR of 998 stretches unless a value has been stored. No 663 or 563
    ''' parts are added.
    ''' </summary>
    Public Property SUMACONCEPTO998IMPORTETRABAJADOR As Double
        Get
            If _SUMACONCEPTO998IMPORTETRABAJADOR IsNot Nothing Then
                Return _SUMACONCEPTO998IMPORTETRABAJADOR.Value
            Else
                Return (From x In Me.PERIODOSSILTRA
                        From y In x.TRAMOSSILTRA
                        Where y.TIPOSTRAMOS.CODIGO = "998"
                        Select y).Sum(Function(x) x.IMPORTETRABAJADOR)
            End If
        End Get
        Set(value As Double)
            _SUMACONCEPTO998IMPORTETRABAJADOR = value
        End Set
    End Property

    ''' <summary>
    ''' These aliases read and write the numbered ENUMERACIONES navigation properties. The number
    ''' does not follow the alias order: MUTUA2 is ENUMERACIONES4 and TIPOPERSONA is ENUMERACIONES3.
    ''' </summary>
    Public Property MUTUA As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES
        End Get
        Set(value As ENUMERACIONES)
            Me.ENUMERACIONES = value
        End Set
    End Property
    Public Property MUTUA2 As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES4
        End Get
        Set(value As ENUMERACIONES)
            Me.ENUMERACIONES4 = value
        End Set
    End Property
    Public Property SINDICATO1 As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES1
        End Get
        Set(value As ENUMERACIONES)
            Me.ENUMERACIONES1 = value
        End Set
    End Property
    Public Property SINDICATO2 As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES2
        End Get
        Set(value As ENUMERACIONES)
            Me.ENUMERACIONES2 = value
        End Set
    End Property
    Public Property TIPOPERSONA As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES3
        End Get
        Set(value As ENUMERACIONES)
            Me.ENUMERACIONES3 = value
        End Set
    End Property
#End Region

#Region "NOMINA PAGOS EN ESPECIE"
    ''' <summary>
    ''' Sums IMPORTE of the in-kind payment rows whose DESCRIPCION equals "PRESTAMO" exactly. With
    ''' no such rows the result is 0.
    ''' </summary>
    Public ReadOnly Property PagoEspeciePrestamo As Double
        Get
            Return (From x In Me.NOMINATRABAJADORPAGOESPECIE
                    Where x.DESCRIPCION = "PRESTAMO"
                    Select x.IMPORTE).Sum()
        End Get
    End Property
    Public ReadOnly Property PagoSeguroAccidente As Double
        Get
            Return (From x In Me.NOMINATRABAJADORPAGOESPECIE
                    Where x.DESCRIPCION = "SEGURO ACCIDENTE"
                    Select x.IMPORTE).Sum()
        End Get
    End Property
#End Region

#Region "CÁLCULOS"
    Public ReadOnly Property TOTALCUOTAPAGOESPECIE As Double
        Get
            ' .Value unwraps the nullable total. Enumerable.Sum over nullable values skips nulls
            ' and returns 0 when there are no rows, so the unwrap holds for an empty collection.
            Return (From x In Me.NOMINATRABAJADORPAGOESPECIE
                    Select x.CUOTA).Sum().Value

        End Get
    End Property

    'SUMA PARA EL IRPF
    Public ReadOnly Property SUMABASEIRPF As Double
        Get
            ' Computed on every read, with no stored value like the 998 totals have.
            Return (From x In Me.NOMINATRABAJADORLINEA
                    Where x.CONCEPTOSGENERALES.DESCRIPCION = "IRPF"
                    Select x.IMPORTE).Sum()
        End Get
    End Property

    ''' <summary>
    ''' Applies the same "IRPF" filter as SUMABASEIRPF, but sums TOTALDEDUCCIONES instead of
    ''' IMPORTE.
    ''' </summary>
    Public ReadOnly Property SUMACUOTAIRPF As Double
        Get
            Return (From x In Me.NOMINATRABAJADORLINEA
                    Where x.CONCEPTOSGENERALES.DESCRIPCION = "IRPF"
                    Select x.TOTALDEDUCCIONES).Sum()
        End Get
    End Property
#End Region


End Class
