' Stand-in for the maker's in-house library tsl5 (namespace tsl5.Extensiones), which cannot be
' had: only the extension methods that meldeVel calls. Hour text is "HH:mm" over total hours, so a
' span beyond a day reads "26:15" and a negative balance "-01:30"; seconds are not shown.
Imports System.Globalization
Imports System.Runtime.CompilerServices

Namespace tsl5.Extensiones

    Public Module StringExtensions

        ''' <summary>
        ''' Reads hour text ("H:mm", "-HH:mm" or "HH:mm:ss") back to a span. Nothing or blank text
        ''' gives Nothing; any other text that is not hour text throws FormatException.
        ''' </summary>
        <Extension>
        Public Function HoraStringATimeSpan(texto As String) As TimeSpan?
            If String.IsNullOrWhiteSpace(texto) Then Return Nothing
            Dim t = texto.Trim
            Dim negativo = t.StartsWith("-")
            If negativo Then t = t.Substring(1)
            Dim partes = t.Split(":"c)
            If partes.Length < 2 OrElse partes.Length > 3 Then Throw New FormatException("Hora no válida: " & texto)
            Dim valores(2) As Integer
            For i = 0 To partes.Length - 1
                If Not Integer.TryParse(partes(i), NumberStyles.None, CultureInfo.InvariantCulture, valores(i)) OrElse
                   (i > 0 AndAlso valores(i) > 59) Then Throw New FormatException("Hora no válida: " & texto)
            Next
            Dim span = New TimeSpan(valores(0), valores(1), valores(2))
            Return If(negativo, span.Negate, span)
        End Function

        ''' <summary>
        ''' Nothing becomes the empty string; any other text is returned as it is.
        ''' </summary>
        <Extension>
        Public Function NothingAVacio(texto As String) As String
            Return If(texto, "")
        End Function

    End Module

    Public Module TimeSpanExtensions

        ''' <summary>
        ''' Writes a span as "HH:mm" over its total hours; Nothing stays Nothing.
        ''' </summary>
        <Extension>
        Public Function TimeSpanAHoraString(valor As TimeSpan?) As String
            If Not valor.HasValue Then Return Nothing
            Dim span = valor.Value.Duration
            Dim horas = CLng(Math.Floor(span.TotalHours))
            Return If(valor.Value < TimeSpan.Zero, "-", "") & horas.ToString("00") & ":" & span.Minutes.ToString("00")
        End Function

    End Module

End Namespace
