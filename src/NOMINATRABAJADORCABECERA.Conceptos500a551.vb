Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Xml.Serialization

Partial Public Class NOMINATRABAJADORCABECERA
    Inherits EntityObject

#Region "Propiedades de los campos"

    ''' <summary>
    ''' Nothing in this backing field means the getter sums the sections. Any assigned value,
    ''' including 0, is returned instead from then on, and nothing here sets it back to Nothing.
    ''' </summary>
    Private _SUMACONCEPTO500IMPORTEGLOBAL As Nullable(Of Double)
    Public Property SUMACONCEPTO500IMPORTEGLOBAL As Double
        Get
            ' The 500 total takes both 500 and 509 sections, so a 509 amount counts here and again
            ' in the 509 totals. For example, a 500 section of 100 and a 509 section of 20 give
            ' 120 here and 20 in SUMACONCEPTO509IMPORTEGLOBAL. No periods or sections give 0.
            Return If(_SUMACONCEPTO500IMPORTEGLOBAL.HasValue, _SUMACONCEPTO500IMPORTEGLOBAL.Value, PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "500" Or x.TIPOSTRAMOS.CODIGO = "509").Sum(Function(x) x.IMPORTEGLOBAL))
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO500IMPORTEGLOBAL = value
        End Set
    End Property

    Private _SUMACONCEPTO500IMPORTEEMPRESA As Nullable(Of Double)
    Public Property SUMACONCEPTO500IMPORTEEMPRESA As Double
        Get
            ' Uses the same two codes as the global total but adds up the company amount of each
            ' section.
            Return If(_SUMACONCEPTO500IMPORTEEMPRESA.HasValue, _SUMACONCEPTO500IMPORTEEMPRESA.Value, PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "500" Or x.TIPOSTRAMOS.CODIGO = "509").Sum(Function(x) x.IMPORTEEMPRESA))
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO500IMPORTEEMPRESA = value
        End Set
    End Property

    Private _SUMACONCEPTO500IMPORTETRABAJADOR As Nullable(Of Double)
    Public Property SUMACONCEPTO500IMPORTETRABAJADOR As Double
        Get
            ' Adds the worker amount over the same 500 and 509 sections. A stored value is
            ' returned unchanged even if the sections change afterwards.
            Return If(_SUMACONCEPTO500IMPORTETRABAJADOR.HasValue, _SUMACONCEPTO500IMPORTETRABAJADOR.Value, PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "500" Or x.TIPOSTRAMOS.CODIGO = "509").Sum(Function(x) x.IMPORTETRABAJADOR))
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO500IMPORTETRABAJADOR = value
        End Set
    End Property

    ''' <summary>
    ''' The employer rate is read from the first 500 or 509 section in period and then section
    ''' order, whatever its value, and the other sections are ignored. With no such section the
    ''' result is 0.
    ''' </summary>
    Public ReadOnly Property CONCEPTO500PORCENTAJEEMPRESA As Double
        Get
            ' Count walks every section and First walks them again, so the filter runs twice on
            ' each read.
            If PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "500" Or x.TIPOSTRAMOS.CODIGO = "509").Count > 0 Then
                Return PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "500" Or x.TIPOSTRAMOS.CODIGO = "509").First.PORCENTAJEEMPRESA
            Else
                Return 0
            End If
        End Get
    End Property
    ''' <summary>
    ''' Unlike the employer rate, sections with a zero or negative worker rate are passed over. A
    ''' later 509 section can therefore supply the rate when an earlier 500 section has 0.
    ''' </summary>
    Public ReadOnly Property CONCEPTO500PORCENTAJETRABAJADOR As Double
        Get
            If PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) (x.TIPOSTRAMOS.CODIGO = "500" Or x.TIPOSTRAMOS.CODIGO = "509") And x.PORCENTAJETRABAJADOR > 0).Count > 0 Then
                Return PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) (x.TIPOSTRAMOS.CODIGO = "500" Or x.TIPOSTRAMOS.CODIGO = "509") And x.PORCENTAJETRABAJADOR > 0).First.PORCENTAJETRABAJADOR
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Only 509 sections feed this total and the three after it, so 500 sections are left out.
    ''' </summary>
    Private _SUMACONCEPTO509IMPORTE As Nullable(Of Double)
    Public Property SUMACONCEPTO509IMPORTE As Double
        Get
            ' Adds up the plain IMPORTE field, which is a separate column from the global, company
            ' and worker amounts used below.
            Return If(_SUMACONCEPTO509IMPORTE.HasValue, _SUMACONCEPTO509IMPORTE.Value, PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "509").Sum(Function(x) x.IMPORTE))
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO509IMPORTE = value
        End Set
    End Property

    Private _SUMACONCEPTO509IMPORTEGLOBAL As Nullable(Of Double)
    Public Property SUMACONCEPTO509IMPORTEGLOBAL As Double
        Get
            Return If(_SUMACONCEPTO509IMPORTEGLOBAL.HasValue, _SUMACONCEPTO509IMPORTEGLOBAL.Value, PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "509").Sum(Function(x) x.IMPORTEGLOBAL))
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO509IMPORTEGLOBAL = value
        End Set
    End Property

    Private _SUMACONCEPTO509IMPORTEEMPRESA As Nullable(Of Double)
    Public Property SUMACONCEPTO509IMPORTEEMPRESA As Double
        Get
            Return If(_SUMACONCEPTO509IMPORTEEMPRESA.HasValue, _SUMACONCEPTO509IMPORTEEMPRESA.Value, PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "509").Sum(Function(x) x.IMPORTEEMPRESA))
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO509IMPORTEEMPRESA = value
        End Set
    End Property

    ''' <summary>
    ''' Covers 509 sections only, so it is 0 when there is no 509 section, even if 500 sections
    ''' carry worker amounts.
    ''' </summary>
    Private _SUMACONCEPTO509IMPORTETRABAJADOR As Nullable(Of Double)
    Public Property SUMACONCEPTO509IMPORTETRABAJADOR As Double
        Get
            Return If(_SUMACONCEPTO509IMPORTETRABAJADOR.HasValue, _SUMACONCEPTO509IMPORTETRABAJADOR.Value, PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "509").Sum(Function(x) x.IMPORTETRABAJADOR))
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO509IMPORTETRABAJADOR = value
        End Set
    End Property

    ''' <summary>
    ''' The 551 concept has only a global total and a company total here, each with its own backing
    ''' field and each fed only by 551 sections.
    ''' </summary>
    Private _SUMACONCEPTO551IMPORTEGLOBAL As Nullable(Of Double)
    Public Property SUMACONCEPTO551IMPORTEGLOBAL As Double
        Get
            Return If(_SUMACONCEPTO551IMPORTEGLOBAL.HasValue, _SUMACONCEPTO551IMPORTEGLOBAL.Value, PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "551").Sum(Function(x) x.IMPORTEGLOBAL))
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO551IMPORTEGLOBAL = value
        End Set
    End Property

    Private _SUMACONCEPTO551IMPORTEEMPRESA As Nullable(Of Double)
    Public Property SUMACONCEPTO551IMPORTEEMPRESA As Double
        Get
            Return If(_SUMACONCEPTO551IMPORTEEMPRESA.HasValue, _SUMACONCEPTO551IMPORTEEMPRESA.Value, PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "551").Sum(Function(x) x.IMPORTEEMPRESA))
        End Get
        Set(ByVal value As Double)
            _SUMACONCEPTO551IMPORTEEMPRESA = value
        End Set
    End Property

#End Region

End Class
