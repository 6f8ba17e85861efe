Partial Public Class NOMINATRABAJADORCABECERA
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

#Region "TOTALES SS"
    ''' <summary>
    ''' The hand-set value in the nullable backing field takes priority. Only while that field is
    ''' empty does the getter fall back to adding the worker amounts of 703 segments.
    ''' </summary>
    Public Property SUMACONCEPTO703IMPORTETRABAJADOR() As Double
        Get
            If _SUMACONCEPTO703IMPORTETRABAJADOR.HasValue Then
                ' Converts the nullable field to Double. This branch runs only when HasValue is
                ' true, so a value is present.
                Return _SUMACONCEPTO703IMPORTETRABAJADOR
            Else

                ' Recomputed from all segments of all periods on every read and never stored. With
                ' no matching segment the sum is 0.
                Dim nTotal As Double = Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "703").Sum(Function(x) (x.IMPORTETRABAJADOR))

                ' nTotal is returned as it is and is not written to the backing field, so HasValue
                ' stays false for the next read.
                Return nTotal

            End If
        End Get

        Set(nuevoValor As Double)
            ' Assigning widens the Double into the nullable field, which then holds a value for
            ' good. Later reads return it even after the segments change.
            _SUMACONCEPTO703IMPORTETRABAJADOR = nuevoValor
        End Set
    End Property

    ''' <summary>
    ''' Each of the three 555 totals reads its own amount column and has its own override. A
    ''' hand-set global total is not checked against the employer and worker totals.
    ''' </summary>
    Public Property SUMACONCEPTO555IMPORTEGLOBAL() As Double
        Get
            If _SUMACONCEPTO555IMPORTEGLOBAL.HasValue Then
                Return _SUMACONCEPTO555IMPORTEGLOBAL
            Else

                ' Concept 555 also takes in code 557. For example, a 555 segment of 100 and a 557
                ' segment of 20 give 120.
                Dim nTotal As Double = Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "555" Or x.TIPOSTRAMOS.CODIGO = "557").Sum(Function(x) (x.IMPORTEGLOBAL))

                Return nTotal

            End If
        End Get

        Set(nuevoValor As Double)
            ' Only this global override is stored. The employer and worker 555 totals stay
            ' computed unless they are set themselves.
            _SUMACONCEPTO555IMPORTEGLOBAL = nuevoValor
        End Set
    End Property

    Public Property SUMACONCEPTO555IMPORTEEMPRESA() As Double
        Get
            If _SUMACONCEPTO555IMPORTEEMPRESA.HasValue Then
                Return _SUMACONCEPTO555IMPORTEEMPRESA
            Else

                ' Same 555 plus 557 grouping as the global total, so the employer share stays
                ' comparable to it.
                Dim nTotal As Double = Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "555" Or x.TIPOSTRAMOS.CODIGO = "557").Sum(Function(x) (x.IMPORTEEMPRESA))

                Return nTotal

            End If
        End Get

        Set(nuevoValor As Double)
            _SUMACONCEPTO555IMPORTEEMPRESA = nuevoValor
        End Set
    End Property

    Public Property SUMACONCEPTO555IMPORTETRABAJADOR() As Double
        Get
            If _SUMACONCEPTO555IMPORTETRABAJADOR.HasValue Then
                Return _SUMACONCEPTO555IMPORTETRABAJADOR
            Else

                ' Same 555 plus 557 grouping. For example, worker shares of 10.5 and 2.0 give
                ' 12.5.
                Dim nTotal As Double = Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "555" Or x.TIPOSTRAMOS.CODIGO = "557").Sum(Function(x) (x.IMPORTETRABAJADOR))

                Return nTotal

            End If
        End Get

        Set(nuevoValor As Double)
            _SUMACONCEPTO555IMPORTETRABAJADOR = nuevoValor
        End Set
    End Property

    ''' <summary>
    ''' Unlike the 555 totals, the 571 totals match one code only, with no companion code.
    ''' </summary>
    Public Property SUMACONCEPTO571IMPORTEGLOBAL() As Double
        Get
            If _SUMACONCEPTO571IMPORTEGLOBAL.HasValue Then
                Return _SUMACONCEPTO571IMPORTEGLOBAL
            Else

                ' Each segment must carry a TIPOSTRAMOS, since CODIGO is read on every one. For
                ' example, 571 segments with global amounts of 30 and 12 give 42, and no 571
                ' segment gives 0.
                Dim nTotal As Double = Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "571").Sum(Function(x) (x.IMPORTEGLOBAL))

                Return nTotal

            End If
        End Get

        Set(nuevoValor As Double)
            _SUMACONCEPTO571IMPORTEGLOBAL = nuevoValor
        End Set
    End Property

    Public Property SUMACONCEPTO571IMPORTEEMPRESA() As Double
        Get
            If _SUMACONCEPTO571IMPORTEEMPRESA.HasValue Then
                Return _SUMACONCEPTO571IMPORTEEMPRESA
            Else

                Dim nTotal As Double = Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "571").Sum(Function(x) (x.IMPORTEEMPRESA))

                Return nTotal

            End If
        End Get

        Set(nuevoValor As Double)
            _SUMACONCEPTO571IMPORTEEMPRESA = nuevoValor
        End Set
    End Property

    Public Property SUMACONCEPTO571IMPORTETRABAJADOR() As Double
        Get
            If _SUMACONCEPTO571IMPORTETRABAJADOR.HasValue Then
                Return _SUMACONCEPTO571IMPORTETRABAJADOR
            Else

                Dim nTotal As Double = Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "571").Sum(Function(x) (x.IMPORTETRABAJADOR))

                Return nTotal

            End If
        End Get

        Set(nuevoValor As Double)
            _SUMACONCEPTO571IMPORTETRABAJADOR = nuevoValor
        End Set
    End Property
    ''' <summary>
    ''' The property is read-only and has no backing field, so there is no override. The rate always
    ''' comes from the segments at the moment of reading.
    ''' </summary>
    Public ReadOnly Property DESEMPLEOPORCENTAJEEMPRESA() As Double
        Get
            ' Takes the rate of the first 701 segment in collection order and ignores any later
            ' ones. Without any 701 segment it returns 0 rather than failing on First.
            If Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "701").Count > 0 Then
                ' Count walks every segment of every period, then First walks them again up to the
                ' first match. CType converts the employer rate to Double.
                Return CType(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "701").First.PORCENTAJEEMPRESA, Double)
            Else
                ' A zero here cannot be told apart from a 701 segment whose employer rate is
                ' itself 0.
                Return 0
            End If
        End Get
    End Property
    Public ReadOnly Property DESEMPLEOPORCENTAJETRABAJADOR() As Double
        Get
            ' Same rule as the employer rate: the first 701 segment wins, and 0 when none exists.
            If Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "701").Count > 0 Then
                ' The worker and employer rates come from the same first 701 segment, so both
                ' describe one segment even when several periods carry 701.
                Return CType(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "701").First.PORCENTAJETRABAJADOR, Double)
            Else
                Return 0
            End If
        End Get
    End Property
    Public ReadOnly Property FOGASAPORCENTAJEEMPRESA() As Double
        Get
            ' The first 702 segment supplies the employer rate, and the result is 0 when none
            ' exists.
            If Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "702").Count > 0 Then
                ' No rate filter is applied, so a first 702 segment with an employer rate of 0
                ' yields 0 even if a later 702 segment has a positive rate.
                Return CType(Me.PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "702").First.PORCENTAJEEMPRESA, Double)
            Else
                Return 0
            End If
        End Get
    End Property



#End Region


End Class
