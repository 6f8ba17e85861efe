' Exposes a monthly record's hour totals and balances in three layers: numeric backing fields
' holding TimeSpan tick counts, Nullable(Of TimeSpan) properties that convert to and from those
' ticks, and string properties that format and parse hour text through the TimeSpanExtensions and
' StringExtensions helpers imported here. Reads go from field to TimeSpan to text. Writes from
' text parse to a TimeSpan, store ticks, then raise OnPropertyChanged with the string property's
' name. A null stays null through the tick and TimeSpan layers. Several properties are aliases
' that share one backing field, and the month and year accessors derive labels from FECHAINICIO.
Imports tsl5.Extensiones

Partial Public Class HORASMES


    ''' <summary>
    ''' Returns the year of FECHAINICIO, or 0 when no start date is set, so code that groups or
    ''' filters by year sees undated records under year 0 instead of getting an exception.
    ''' </summary>
    Public ReadOnly Property AÑO() As Integer
        Get
            If FECHAINICIO.HasValue Then
                Return FECHAINICIO.Value.Year
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Exposes the ENUMERACIONES member under the name SITUACION; get and set pass straight through
    ''' with no conversion and no change notification.
    ''' </summary>
    Public Property SITUACION() As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES
        End Get
        Set(value As ENUMERACIONES)
            Me.ENUMERACIONES = value
        End Set
    End Property

    ''' <summary>
    ''' The text is never stored: the getter formats HORASCOMPENSADAS through TimeSpanAHoraString
    ''' and the setter parses through HoraStringATimeSpan, so the string always reflects the current
    ''' tick field.
    ''' </summary>
    Public Property HORASCOMPENSADASSTRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(HORASCOMPENSADAS)
        End Get
        Set(value As String)
            HORASCOMPENSADAS = StringExtensions.HoraStringATimeSpan(value)
            ' The notification names only the string property; nothing here raises one for
            ' HORASCOMPENSADAS itself, so a binding to the TimeSpan property is not told of this
            ' change by this code.
            OnPropertyChanged("HORASCOMPENSADASSTRING")
        End Set
    End Property

    ''' <summary>
    ''' Uses the same text round trip for HORASJORNADAHABITUAL, which in turn reads and writes
    ''' HORASJORNADAHABITUAL_D as ticks.
    ''' </summary>
    Public Property HORASJORNADAHABITUALSTRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(HORASJORNADAHABITUAL)
        End Get
        Set(value As String)
            HORASJORNADAHABITUAL = StringExtensions.HoraStringATimeSpan(value)
            OnPropertyChanged("HORASJORNADAHABITUALSTRING")
        End Set
    End Property

    ''' <summary>
    ''' Provides the text view of HORASPARACOMPENSAR; after parsing, the value ends up in
    ''' HORASPARACOMPENSAR_D as a tick count.
    ''' </summary>
    Public Property HORASPARACOMPENSARSTRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(HORASPARACOMPENSAR)
        End Get
        Set(value As String)
            HORASPARACOMPENSAR = StringExtensions.HoraStringATimeSpan(value)
            OnPropertyChanged("HORASPARACOMPENSARSTRING")
        End Set
    End Property

    ''' <summary>
    ''' Provides the text view of HORASCURSOS, stored as ticks in HORASCURSOS_D.
    ''' </summary>
    Public Property HORASCURSOSSTRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(HORASCURSOS)
        End Get
        Set(value As String)
            HORASCURSOS = StringExtensions.HoraStringATimeSpan(value)
            OnPropertyChanged("HORASCURSOSSTRING")
        End Set
    End Property

    ''' <summary>
    ''' HTFUERAJORNHAB can also be reached as HORASTRABAJADASFUERAJORNADAHABITUAL, so editing this
    ''' text changes what that alias returns; both end in HTFUERAJORNHAB_D.
    ''' </summary>
    Public Property HTFUERAJORNHABSTRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(HTFUERAJORNHAB)
        End Get
        Set(value As String)
            HTFUERAJORNHAB = StringExtensions.HoraStringATimeSpan(value)
            OnPropertyChanged("HTFUERAJORNHABSTRING")
        End Set
    End Property

    ''' <summary>
    ''' Shares HTFUERAJORNHABEXTX1 with the alias HORASTRABAJADASFUERAJORNADAHABITUALEXTX1, so a
    ''' write through either one shows up in both.
    ''' </summary>
    Public Property HTFUERAJORNHABEXTX1STRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(HTFUERAJORNHABEXTX1)
        End Get
        Set(value As String)
            HTFUERAJORNHABEXTX1 = StringExtensions.HoraStringATimeSpan(value)
            OnPropertyChanged("HTFUERAJORNHABEXTX1STRING")
        End Set
    End Property

    ''' <summary>
    ''' Shares HTFUERAJORNHABEXTX2 with the alias HORASTRABAJADASFUERAJORNADAHABITUALEXTX2, and both
    ''' are backed by HTFUERAJORNHABEXTX2_D.
    ''' </summary>
    Public Property HTFUERAJORNHABEXTX2STRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(HTFUERAJORNHABEXTX2)
        End Get
        Set(value As String)
            HTFUERAJORNHABEXTX2 = StringExtensions.HoraStringATimeSpan(value)
            OnPropertyChanged("HTFUERAJORNHABEXTX2STRING")
        End Set
    End Property


    ''' <summary>
    ''' The name is shortened, but the value is HORASTRABAJADASJORNADAHABITUAL, which is backed by
    ''' HTJORNADAHABITUAL_D; the notification uses this string property's own name.
    ''' </summary>
    Public Property HTJORNADAHABITUALSTRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(HORASTRABAJADASJORNADAHABITUAL)
        End Get
        Set(value As String)
            HORASTRABAJADASJORNADAHABITUAL = StringExtensions.HoraStringATimeSpan(value)
            OnPropertyChanged("HTJORNADAHABITUALSTRING")
        End Set
    End Property

    ''' <summary>
    ''' Provides the text view of SALDOFUERAJORNADAHABITUAL; a negative tick balance passes to
    ''' TimeSpanAHoraString as a negative TimeSpan.
    ''' </summary>
    Public Property SALDOFUERAJORNADAHABITUALSTRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(SALDOFUERAJORNADAHABITUAL)
        End Get
        Set(value As String)
            SALDOFUERAJORNADAHABITUAL = StringExtensions.HoraStringATimeSpan(value)
            OnPropertyChanged("SALDOFUERAJORNADAHABITUALSTRING")
        End Set
    End Property

    ''' <summary>
    ''' This name lacks the S after HORA, yet it wraps SALDOHORASRECUPERABLES, whose backing field
    ''' is SALDOHORARECUPERABLES rather than an _D field; bindings must use this exact spelling to
    ''' match the raised notification.
    ''' </summary>
    Public Property SALDOHORARECUPERABLESSTRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(SALDOHORASRECUPERABLES)
        End Get
        Set(value As String)
            SALDOHORASRECUPERABLES = StringExtensions.HoraStringATimeSpan(value)
            OnPropertyChanged("SALDOHORARECUPERABLESSTRING")
        End Set
    End Property

    ''' <summary>
    ''' Provides the text view of SALDOHORASCOMPENSADAS, stored as ticks in SALDOHORASCOMPENSADAS_D.
    ''' </summary>
    Public Property SALDOHORASCOMPENSADASSTRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(SALDOHORASCOMPENSADAS)
        End Get
        Set(value As String)
            SALDOHORASCOMPENSADAS = StringExtensions.HoraStringATimeSpan(value)
            OnPropertyChanged("SALDOHORASCOMPENSADASSTRING")
        End Set
    End Property


    ''' <summary>
    ''' Provides the text view of SALDOJORNADAHABITUAL; SALDOREALJORNADAHABITUAL is a separate field
    ''' that this property does not touch.
    ''' </summary>
    Public Property SALDOJORNADAHABITUALSTRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(SALDOJORNADAHABITUAL)
        End Get
        Set(value As String)
            SALDOJORNADAHABITUAL = StringExtensions.HoraStringATimeSpan(value)
            OnPropertyChanged("SALDOJORNADAHABITUALSTRING")
        End Set
    End Property

    ''' <summary>
    ''' Builds a label from the Spanish month name, a hyphen and the year, so a start date in March
    ''' gives Marzo- followed by the year. Returns Nothing when FECHAINICIO is empty, which differs
    ''' from the empty string of the Case Else branch.
    ''' </summary>
    Public ReadOnly Property NOMBREMESAÑO() As String
        Get
            If FECHAINICIO.HasValue Then
                ' Month ranges from 1 to 12, so each case maps one calendar month to its Spanish
                ' name.
                Select Case FECHAINICIO.Value.Month
                    Case 1
                        Return "Enero" & "-" & FECHAINICIO.Value.Year.ToString()
                    Case 2
                        Return "Febrero" & "-" & FECHAINICIO.Value.Year.ToString()
                    Case 3
                        Return "Marzo" & "-" & FECHAINICIO.Value.Year.ToString()
                    Case 4
                        Return "Abril" & "-" & FECHAINICIO.Value.Year.ToString()
                    Case 5
                        Return "Mayo" & "-" & FECHAINICIO.Value.Year.ToString()
                    Case 6
                        Return "Junio" & "-" & FECHAINICIO.Value.Year.ToString()
                    Case 7
                        Return "Julio" & "-" & FECHAINICIO.Value.Year.ToString()
                    Case 8
                        Return "Agosto" & "-" & FECHAINICIO.Value.Year.ToString()
                    Case 9
                        Return "Septiembre" & "-" & FECHAINICIO.Value.Year.ToString()
                    Case 10
                        Return "Octubre" & "-" & FECHAINICIO.Value.Year.ToString()
                    Case 11
                        Return "Noviembre" & "-" & FECHAINICIO.Value.Year.ToString()
                    Case 12
                        Return "Diciembre" & "-" & FECHAINICIO.Value.Year.ToString()
                    Case Else
                        Return ""
                End Select
            Else
                Return Nothing
            End If

        End Get

    End Property

    ''' <summary>
    ''' Builds a two-digit month number, a hyphen and the Spanish name with no year, so month 3
    ''' gives 03-Marzo. The zero padding makes a text sort follow calendar order, which NOMBREMESAÑO
    ''' does not: its text puts Abril before Enero. Records for the same month in different years
    ''' get identical labels.
    ''' </summary>
    Public ReadOnly Property NOMBREMES() As String
        Get
            If FECHAINICIO.HasValue Then
                Select Case FECHAINICIO.Value.Month
                    Case 1
                        Return "01" & "-" & "Enero"
                    Case 2
                        Return "02" & "-" & "Febrero"
                    Case 3
                        Return "03" & "-" & "Marzo"
                    Case 4
                        Return "04" & "-" & "Abril"
                    Case 5
                        Return "05" & "-" & "Mayo"
                    Case 6
                        Return "06" & "-" & "Junio"
                    Case 7
                        Return "07" & "-" & "Julio"
                    Case 8
                        Return "08" & "-" & "Agosto"
                    Case 9
                        Return "09" & "-" & "Septiembre"
                    Case 10
                        Return "10" & "-" & "Octubre"
                    Case 11
                        Return "11" & "-" & "Noviembre"
                    Case 12
                        Return "12" & "-" & "Diciembre"
                    Case Else
                        Return ""
                End Select
            Else
                ' A missing start date gives Nothing, as in NOMBREMESAÑO.
                Return Nothing
            End If

        End Get

    End Property

    ''' <summary>
    ''' Provides the text view of SALDOSEMESTRE, stored as ticks in SALDOSEMESTRE_D.
    ''' </summary>
    Public Property SALDOSEMESTRESTRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(SALDOSEMESTRE)
        End Get
        Set(value As String)
            SALDOSEMESTRE = StringExtensions.HoraStringATimeSpan(value)
            OnPropertyChanged("SALDOSEMESTRESTRING")
        End Set
    End Property
    ''' <summary>
    ''' Provides the text view of SALDOADETRAER, stored as ticks in SALDOADETRAER_D.
    ''' </summary>
    Public Property SALDOADETRAERSTRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(SALDOADETRAER)
        End Get
        Set(value As String)
            SALDOADETRAER = StringExtensions.HoraStringATimeSpan(value)
            OnPropertyChanged("SALDOADETRAERSTRING")
        End Set
    End Property

    ''' <summary>
    ''' Provides the text view of SALDOSEMESTREHORASRECUPERABLES, whose backing field has the
    ''' shorter name SALDOSEMESTREHORASRECUP_D.
    ''' </summary>
    Public Property SALDOSEMESTREHORASRECUPERABLESSTRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(SALDOSEMESTREHORASRECUPERABLES)
        End Get
        Set(value As String)
            SALDOSEMESTREHORASRECUPERABLES = StringExtensions.HoraStringATimeSpan(value)
            OnPropertyChanged("SALDOSEMESTREHORASRECUPERABLESSTRING")
        End Set
    End Property


    ''' <summary>
    ''' A long-named alias of HTFUERAJORNHAB; the value passes through unchanged, and setting it
    ''' raises no notification for HTFUERAJORNHABSTRING even though that text now reads differently.
    ''' </summary>
    Public Property HORASTRABAJADASFUERAJORNADAHABITUAL() As Nullable(Of TimeSpan)
        Get
            Return HTFUERAJORNHAB
        End Get
        Set(value As Nullable(Of TimeSpan))
            HTFUERAJORNHAB = value
        End Set
    End Property

    ''' <summary>
    ''' Alias of HTFUERAJORNHABEXTX1 with the same pass-through behaviour and no notification.
    ''' </summary>
    Public Property HORASTRABAJADASFUERAJORNADAHABITUALEXTX1() As Nullable(Of TimeSpan)
        Get
            Return HTFUERAJORNHABEXTX1
        End Get
        Set(value As Nullable(Of TimeSpan))
            HTFUERAJORNHABEXTX1 = value
        End Set
    End Property

    ''' <summary>
    ''' Alias of HTFUERAJORNHABEXTX2 with the same pass-through behaviour and no notification.
    ''' </summary>
    Public Property HORASTRABAJADASFUERAJORNADAHABITUALEXTX2() As Nullable(Of TimeSpan)
        Get
            Return HTFUERAJORNHABEXTX2
        End Get
        Set(value As Nullable(Of TimeSpan))
            HTFUERAJORNHABEXTX2 = value
        End Set
    End Property

    ''' <summary>
    ''' Turns the tick count in HORASJORNADAHABITUAL_D into a TimeSpan. One tick is 100 nanoseconds,
    ''' so 7 h 30 min is stored as 270,000,000,000.
    ''' </summary>
    Public Property HORASJORNADAHABITUAL() As Nullable(Of TimeSpan)
        Get
            If HORASJORNADAHABITUAL_D.HasValue Then
                ' Convert.ToInt64 accepts whatever numeric type the field holds. A fractional
                ' value is rounded to the nearest tick, and a value outside the Int64 range throws
                ' OverflowException.
                Return New TimeSpan(Convert.ToInt64(HORASJORNADAHABITUAL_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            ' A null clears the field instead of storing zero, so an unset amount and a zero
            ' amount stay distinct after a round trip.
            If value.HasValue Then
                HORASJORNADAHABITUAL_D = value.Value.Ticks
            Else
                HORASJORNADAHABITUAL_D = Nothing
            End If
        End Set
    End Property
    ''' <summary>
    ''' The property name and the field name differ here: HORASTRABAJADASJORNADAHABITUAL is stored
    ''' in HTJORNADAHABITUAL_D.
    ''' </summary>
    Public Property HORASTRABAJADASJORNADAHABITUAL() As Nullable(Of TimeSpan)
        Get
            If HTJORNADAHABITUAL_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(HTJORNADAHABITUAL_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                HTJORNADAHABITUAL_D = value.Value.Ticks
            Else
                HTJORNADAHABITUAL_D = Nothing
            End If
        End Set
    End Property
    ''' <summary>
    ''' Negative durations keep their sign: a deficit of -1 h is stored as -36,000,000,000 ticks and
    ''' reads back as the same TimeSpan.
    ''' </summary>
    Public Property HTFUERAJORNHAB() As Nullable(Of TimeSpan)
        Get
            If HTFUERAJORNHAB_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(HTFUERAJORNHAB_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                HTFUERAJORNHAB_D = value.Value.Ticks
            Else
                HTFUERAJORNHAB_D = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the same tick conversion for HTFUERAJORNHABEXTX1_D; this is the single storage point
    ''' behind both its alias and its string view.
    ''' </summary>
    Public Property HTFUERAJORNHABEXTX1() As Nullable(Of TimeSpan)
        Get
            If HTFUERAJORNHABEXTX1_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(HTFUERAJORNHABEXTX1_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                HTFUERAJORNHABEXTX1_D = value.Value.Ticks
            Else
                HTFUERAJORNHABEXTX1_D = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the same tick conversion for HTFUERAJORNHABEXTX2_D, which is likewise shared by its
    ''' alias and its string view.
    ''' </summary>
    Public Property HTFUERAJORNHABEXTX2() As Nullable(Of TimeSpan)
        Get
            If HTFUERAJORNHABEXTX2_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(HTFUERAJORNHABEXTX2_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                HTFUERAJORNHABEXTX2_D = value.Value.Ticks
            Else
                HTFUERAJORNHABEXTX2_D = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' QUECOMPENSASEMANAANTERIOR has no string counterpart in this class, so here it is exposed
    ''' only as a TimeSpan over QUECOMPENSASEMANAANTERIOR_D.
    ''' </summary>
    Public Property QUECOMPENSASEMANAANTERIOR() As Nullable(Of TimeSpan)
        Get
            If QUECOMPENSASEMANAANTERIOR_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(QUECOMPENSASEMANAANTERIOR_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                QUECOMPENSASEMANAANTERIOR_D = value.Value.Ticks
            Else
                QUECOMPENSASEMANAANTERIOR_D = Nothing
            End If
        End Set
    End Property
    ''' <summary>
    ''' Uses the tick conversion for SALDOJORNADAHABITUAL_D, which SALDOJORNADAHABITUALSTRING also
    ''' reads and writes.
    ''' </summary>
    Public Property SALDOJORNADAHABITUAL() As Nullable(Of TimeSpan)
        Get
            If SALDOJORNADAHABITUAL_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(SALDOJORNADAHABITUAL_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                SALDOJORNADAHABITUAL_D = value.Value.Ticks
            Else
                SALDOJORNADAHABITUAL_D = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' SALDOREALJORNADAHABITUAL has no string property here; it is kept in its own field, apart
    ''' from SALDOJORNADAHABITUAL.
    ''' </summary>
    Public Property SALDOREALJORNADAHABITUAL() As Nullable(Of TimeSpan)
        Get
            If SALDOREALJORNADAHABITUAL_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(SALDOREALJORNADAHABITUAL_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                SALDOREALJORNADAHABITUAL_D = value.Value.Ticks
            Else
                SALDOREALJORNADAHABITUAL_D = Nothing
            End If
        End Set
    End Property
    ''' <summary>
    ''' Uses the tick conversion for SALDOFUERAJORNADAHABITUAL_D, which is shared with
    ''' SALDOFUERAJORNADAHABITUALSTRING.
    ''' </summary>
    Public Property SALDOFUERAJORNADAHABITUAL() As Nullable(Of TimeSpan)
        Get
            If SALDOFUERAJORNADAHABITUAL_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(SALDOFUERAJORNADAHABITUAL_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                SALDOFUERAJORNADAHABITUAL_D = value.Value.Ticks
            Else
                SALDOFUERAJORNADAHABITUAL_D = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' COMPENSADASSEMANASIGUIENTE is exposed only as a TimeSpan, with no text view in this class.
    ''' </summary>
    Public Property COMPENSADASSEMANASIGUIENTE() As Nullable(Of TimeSpan)
        Get
            If COMPENSADASSEMANASIGUIENTE_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(COMPENSADASSEMANASIGUIENTE_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                COMPENSADASSEMANASIGUIENTE_D = value.Value.Ticks
            Else
                COMPENSADASSEMANASIGUIENTE_D = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the tick conversion for HORASPARACOMPENSAR_D, which is shared with
    ''' HORASPARACOMPENSARSTRING.
    ''' </summary>
    Public Property HORASPARACOMPENSAR() As Nullable(Of TimeSpan)
        Get
            If HORASPARACOMPENSAR_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(HORASPARACOMPENSAR_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                HORASPARACOMPENSAR_D = value.Value.Ticks
            Else
                HORASPARACOMPENSAR_D = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the tick conversion for HORASCURSOS_D, which is shared with HORASCURSOSSTRING.
    ''' </summary>
    Public Property HORASCURSOS() As Nullable(Of TimeSpan)
        Get
            If HORASCURSOS_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(HORASCURSOS_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                HORASCURSOS_D = value.Value.Ticks
            Else
                HORASCURSOS_D = Nothing
            End If
        End Set
    End Property
    ''' <summary>
    ''' Uses the tick conversion for HORASCOMPENSADAS_D; SALDOHORASCOMPENSADAS is a separate field.
    ''' </summary>
    Public Property HORASCOMPENSADAS() As Nullable(Of TimeSpan)
        Get
            If HORASCOMPENSADAS_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(HORASCOMPENSADAS_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                HORASCOMPENSADAS_D = value.Value.Ticks
            Else
                HORASCOMPENSADAS_D = Nothing
            End If
        End Set
    End Property
    ''' <summary>
    ''' Uses the tick conversion for SALDOHORASCOMPENSADAS_D, which is shared with
    ''' SALDOHORASCOMPENSADASSTRING.
    ''' </summary>
    Public Property SALDOHORASCOMPENSADAS() As Nullable(Of TimeSpan)
        Get
            If SALDOHORASCOMPENSADAS_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(SALDOHORASCOMPENSADAS_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                SALDOHORASCOMPENSADAS_D = value.Value.Ticks
            Else
                SALDOHORASCOMPENSADAS_D = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the others, this property's backing field carries no _D suffix: SALDOHORARECUPERABLES
    ''' holds the ticks for SALDOHORASRECUPERABLES.
    ''' </summary>
    Public Property SALDOHORASRECUPERABLES() As Nullable(Of TimeSpan)
        Get
            If SALDOHORARECUPERABLES.HasValue Then
                Return New TimeSpan(Convert.ToInt64(SALDOHORARECUPERABLES.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                SALDOHORARECUPERABLES = value.Value.Ticks
            Else
                SALDOHORARECUPERABLES = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the tick conversion for SALDOSEMESTRE_D, which is shared with SALDOSEMESTRESTRING.
    ''' </summary>
    Public Property SALDOSEMESTRE() As Nullable(Of TimeSpan)
        Get
            If SALDOSEMESTRE_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(SALDOSEMESTRE_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                SALDOSEMESTRE_D = value.Value.Ticks
            Else
                SALDOSEMESTRE_D = Nothing
            End If
        End Set
    End Property
    ''' <summary>
    ''' Uses the tick conversion for SALDOADETRAER_D, which is shared with SALDOADETRAERSTRING.
    ''' </summary>
    Public Property SALDOADETRAER() As Nullable(Of TimeSpan)
        Get
            If SALDOADETRAER_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(SALDOADETRAER_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                SALDOADETRAER_D = value.Value.Ticks
            Else
                SALDOADETRAER_D = Nothing
            End If
        End Set
    End Property
    ''' <summary>
    ''' Stores its ticks in SALDOSEMESTREHORASRECUP_D; the string view
    ''' SALDOSEMESTREHORASRECUPERABLESSTRING reads and writes through this property.
    ''' </summary>
    Public Property SALDOSEMESTREHORASRECUPERABLES() As Nullable(Of TimeSpan)
        Get
            If SALDOSEMESTREHORASRECUP_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(SALDOSEMESTREHORASRECUP_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                SALDOSEMESTREHORASRECUP_D = value.Value.Ticks
            Else
                SALDOSEMESTREHORASRECUP_D = Nothing
            End If
        End Set
    End Property
End Class
