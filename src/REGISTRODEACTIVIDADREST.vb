' Maps the REGISTRODEACTIVIDADREST entity of conceptual model Model onto an Entity Framework
' EntityObject with a Decimal key, a nullable timestamp and five nullable text columns, and no
' navigation properties. Every setter runs the same ordered sequence: a partial Changing hook,
' ReportPropertyChanging, a field write via StructuralObject.SetValidValue, ReportPropertyChanged,
' then a partial Changed hook. The key setter alone skips that sequence when the value is
' unchanged.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.EntityClient

<Serializable()> _
<EdmEntityType(NamespaceName:="Model", Name:="REGISTRODEACTIVIDADREST")> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class REGISTRODEACTIVIDADREST
    Inherits EntityObject
    #Region " Factory Method "

    ''' <summary>
    ''' Needs only the key, because every other column is nullable; a key of 0 raises no
    ''' notifications since the field already holds 0, whereas 12 runs the full setter sequence.
    ''' </summary>
    Public Shared Function CreateREGISTRODEACTIVIDADREST(ByVal iDREGISTROACTIVIDAD As Decimal) As REGISTRODEACTIVIDADREST
        Dim e As REGISTRODEACTIVIDADREST = New REGISTRODEACTIVIDADREST()
        e.IDREGISTROACTIVIDAD = iDREGISTROACTIVIDAD
        Return e
    End Function

    #End Region

    #Region " Primitive Properties "

    ''' <summary>
    ''' The key is a Decimal, so an Integer argument widens to it implicitly; fractional values such
    ''' as 1.5 are accepted and not rounded by this setter.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMember()> _
    Public Property IDREGISTROACTIVIDAD() As Decimal
        Get
            Return _IDREGISTROACTIVIDAD
        End Get
        Set(ByVal value As Decimal)
            ' An equal assignment is a no-op; a different value goes on to the tracker, which
            ' checks changes to the key members of attached entities.
            If _IDREGISTROACTIVIDAD <> value Then
                OnIDREGISTROACTIVIDADChanging(value)
                ReportPropertyChanging("IDREGISTROACTIVIDAD")
                _IDREGISTROACTIVIDAD = StructuralObject.SetValidValue(value, "IDREGISTROACTIVIDAD")
                ReportPropertyChanged("IDREGISTROACTIVIDAD")
                OnIDREGISTROACTIVIDADChanged()
            End If
        End Set
    End Property
    Private _IDREGISTROACTIVIDAD As Decimal
    Private Partial Sub OnIDREGISTROACTIVIDADChanging(ByVal value As Decimal)
    End Sub
    Private Partial Sub OnIDREGISTROACTIVIDADChanged()
    End Sub

    ''' <summary>
    ''' Nullable timestamp stored as given; Nothing is allowed, and no time zone conversion happens
    ''' in this class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property FECHAHORA() As Nullable(Of Date)
        Get
            Return _FECHAHORA
        End Get
        Set(ByVal value As Nullable(Of Date))
            OnFECHAHORAChanging(value)
            ReportPropertyChanging("FECHAHORA")
            _FECHAHORA = StructuralObject.SetValidValue(value, "FECHAHORA")
            ReportPropertyChanged("FECHAHORA")
            OnFECHAHORAChanged()
        End Set
    End Property
    Private _FECHAHORA As Nullable(Of Date)
    Private Partial Sub OnFECHAHORAChanging(ByVal value As Nullable(Of Date))
    End Sub
    Private Partial Sub OnFECHAHORAChanged()
    End Sub

    ''' <summary>
    ''' All five text columns follow this pattern, so no column in this entity except the key has to
    ''' be filled before saving.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property OPERACIONINVOCADA() As String
        Get
            Return _OPERACIONINVOCADA
        End Get
        Set(ByVal value As String)
            ' Like the other text setters, this one calls its hook and notifies the tracker even
            ' when the new text equals the old.
            OnOPERACIONINVOCADAChanging(value)
            ReportPropertyChanging("OPERACIONINVOCADA")
            ' Passing True as the nullable flag lets SetValidValue accept Nothing; with False, it
            ' would raise a ConstraintException for Nothing.
            _OPERACIONINVOCADA = StructuralObject.SetValidValue(value, True, "OPERACIONINVOCADA")
            ReportPropertyChanged("OPERACIONINVOCADA")
            OnOPERACIONINVOCADAChanged()
        End Set
    End Property
    Private _OPERACIONINVOCADA As String
    Private Partial Sub OnOPERACIONINVOCADAChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnOPERACIONINVOCADAChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property USUARIO() As String
        Get
            Return _USUARIO
        End Get
        Set(ByVal value As String)
            OnUSUARIOChanging(value)
            ReportPropertyChanging("USUARIO")
            _USUARIO = StructuralObject.SetValidValue(value, True, "USUARIO")
            ReportPropertyChanged("USUARIO")
            OnUSUARIOChanged()
        End Set
    End Property
    Private _USUARIO As String
    Private Partial Sub OnUSUARIOChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnUSUARIOChanged()
    End Sub

    ''' <summary>
    ''' Stored as a single string exactly as given; nothing here parses it or limits its length.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property PARAMETROSCONSULTA() As String
        Get
            Return _PARAMETROSCONSULTA
        End Get
        Set(ByVal value As String)
            OnPARAMETROSCONSULTAChanging(value)
            ReportPropertyChanging("PARAMETROSCONSULTA")
            _PARAMETROSCONSULTA = StructuralObject.SetValidValue(value, True, "PARAMETROSCONSULTA")
            ReportPropertyChanged("PARAMETROSCONSULTA")
            OnPARAMETROSCONSULTAChanged()
        End Set
    End Property
    Private _PARAMETROSCONSULTA As String
    Private Partial Sub OnPARAMETROSCONSULTAChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnPARAMETROSCONSULTAChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property RESPUESTA() As String
        Get
            Return _RESPUESTA
        End Get
        Set(ByVal value As String)
            OnRESPUESTAChanging(value)
            ReportPropertyChanging("RESPUESTA")
            _RESPUESTA = StructuralObject.SetValidValue(value, True, "RESPUESTA")
            ReportPropertyChanged("RESPUESTA")
            OnRESPUESTAChanged()
        End Set
    End Property
    Private _RESPUESTA As String
    Private Partial Sub OnRESPUESTAChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnRESPUESTAChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property ERRORES() As String
        Get
            Return _ERRORES
        End Get
        Set(ByVal value As String)
            OnERRORESChanging(value)
            ReportPropertyChanging("ERRORES")
            _ERRORES = StructuralObject.SetValidValue(value, True, "ERRORES")
            ReportPropertyChanged("ERRORES")
            OnERRORESChanged()
        End Set
    End Property
    Private _ERRORES As String
    Private Partial Sub OnERRORESChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnERRORESChanged()
    End Sub

    #End Region

End Class
