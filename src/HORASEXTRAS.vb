' Defines an Entity Framework entity for an overtime record: a start and end date-time, a factor,
' a description, an hours amount and an optional link to a PERSONAS row. The mapped scalar
' properties report each change through ReportPropertyChanging and ReportPropertyChanged so the
' object context can track it. The hours, start hour and end hour are stored as Decimal tick
' counts. Unmapped TimeSpan properties convert those ticks, and string properties convert the
' TimeSpans through extension methods from tsl5.Extensiones. Every layer writes down to the
' Decimal field, so the stored value is the single source for all three views.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports tsl5.Extensiones

<Serializable()>
<EdmEntityType(NamespaceName:="Model", Name:="HORASEXTRAS")>
<DataContract(IsReference:=True)>
Public Class HORASEXTRAS
    Inherits EntityObject

    Private _IDHORASEXTRA As Integer
    Private _FECHAHORAINICIO As Nullable(Of Date)
    Private _FECHAHORAFIN As Nullable(Of Date)
    Private _FACTOR As Nullable(Of Decimal)
    Private _DESCRIPCION As String
    Private _HORASASUMAR_D As Nullable(Of Decimal)
    Private _IDPERSONA As Nullable(Of Integer)
    Private _HORAINICIO As Nullable(Of Decimal)
    Private _HORAFIN As Nullable(Of Decimal)

#Region "Factory Method"

    ''' <summary>
    ''' Crear un nuevo objeto de HORASEXTRAS.
    ''' </summary>
    ''' <param name="iDHORASEXTRA">Valor inicial de la propiedad IDHORASEXTRA.</param>
    Public Shared Function CreateHORASEXTRAS(ByVal iDHORASEXTRA As Integer) As HORASEXTRAS
        ' Only the key is set; all other properties stay Nothing until assigned.
        Dim horaExtra As New HORASEXTRAS()
        horaExtra.IDHORASEXTRA = iDHORASEXTRA
        Return horaExtra
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property IDHORASEXTRA() As Integer
        Get
            Return _IDHORASEXTRA
        End Get
        Set(value As Integer)
            ' Unlike the other setters, the key raises change notifications only when the value
            ' really differs, so assigning the same id leaves the entity unmodified.
            If Not (_IDHORASEXTRA = value) Then
                ReportPropertyChanging("IDHORASEXTRA")
                _IDHORASEXTRA = StructuralObject.SetValidValue(value, "IDHORASEXTRA")
                ReportPropertyChanged("IDHORASEXTRA")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHAHORAINICIO() As Nullable(Of Date)
        Get
            Return _FECHAHORAINICIO
        End Get
        Set(value As Nullable(Of Date))
            ' Nullable setters notify even when the new value equals the old one, so such an
            ' assignment can still mark the property as modified.
            ReportPropertyChanging("FECHAHORAINICIO")
            _FECHAHORAINICIO = StructuralObject.SetValidValue(value, "FECHAHORAINICIO")
            ReportPropertyChanged("FECHAHORAINICIO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHAHORAFIN() As Nullable(Of Date)
        Get
            Return _FECHAHORAFIN
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("FECHAHORAFIN")
            _FECHAHORAFIN = StructuralObject.SetValidValue(value, "FECHAHORAFIN")
            ReportPropertyChanged("FECHAHORAFIN")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FACTOR() As Nullable(Of Decimal)
        Get
            Return _FACTOR
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FACTOR")
            _FACTOR = StructuralObject.SetValidValue(value, "FACTOR")
            ReportPropertyChanged("FACTOR")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DESCRIPCION() As String
        Get
            Return _DESCRIPCION
        End Get
        Set(value As String)
            ReportPropertyChanging("DESCRIPCION")
            ' The True argument allows Nothing; with False, SetValidValue would throw a
            ' ConstraintException for a null description.
            _DESCRIPCION = StructuralObject.SetValidValue(value, True, "DESCRIPCION")
            ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property HORASASUMAR_D() As Nullable(Of Decimal)
        Get
            Return _HORASASUMAR_D
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORASASUMAR_D")
            ' The Decimal holds a raw tick count, not hours: 1.5 hours is 54,000,000,000 ticks
            ' (36,000,000,000 per hour).
            _HORASASUMAR_D = StructuralObject.SetValidValue(value, "HORASASUMAR_D")
            ReportPropertyChanged("HORASASUMAR_D")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDPERSONA() As Nullable(Of Integer)
        Get
            Return _IDPERSONA
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDPERSONA")
            _IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            ReportPropertyChanged("IDPERSONA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property HORAINICIO() As Nullable(Of Decimal)
        Get
            Return _HORAINICIO
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORAINICIO")
            _HORAINICIO = StructuralObject.SetValidValue(value, "HORAINICIO")
            ReportPropertyChanged("HORAINICIO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property HORAFIN() As Nullable(Of Decimal)
        Get
            Return _HORAFIN
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORAFIN")
            _HORAFIN = StructuralObject.SetValidValue(value, "HORAFIN")
            ReportPropertyChanged("HORAFIN")
        End Set
    End Property

#End Region


    ''' <summary>
    ''' Not mapped to the model. Reads and writes pass through HORASASUMAR, so they end up in
    ''' HORASASUMAR_D.
    ''' </summary>
    Public Property HORASASUMARSTRING As String
        Get
            Return HORASASUMAR.TimeSpanAHoraString
        End Get
        Set(value As String)
            ' Setting HORASASUMAR raises change tracking only for HORASASUMAR_D. The next line
            ' raises PropertyChanged for the string name so bindings to the text refresh.
            HORASASUMAR = value.HoraStringATimeSpan
            OnPropertyChanged("HORASASUMARSTRING")
        End Set
    End Property

    Public Property HORAINICIOSTRING As String
        Get
            ' The result comes from the HORAINICIO tick value. A Nothing tick value passes Nothing
            ' to the extension method.
            Return HORA_INICIO.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORA_INICIO = value.HoraStringATimeSpan
            OnPropertyChanged("HORAINICIOSTRING")
        End Set
    End Property
    Public Property HORAFINSTRING As String
        Get
            Return HORA_FIN.TimeSpanAHoraString
        End Get
        Set(value As String)
            ' Writing the text replaces the stored HORAFIN ticks, and so also changes HORA_FIN.
            HORA_FIN = value.HoraStringATimeSpan
            OnPropertyChanged("HORAFINSTRING")
        End Set
    End Property

#Region "Propiedades de navegación"

    ''' <summary>
    ''' Nothing in the stored Decimal maps to Nothing here and back, so a missing amount is kept
    ''' apart from a zero TimeSpan.
    ''' </summary>
    Public Property HORASASUMAR() As Nullable(Of TimeSpan)
        Get
            If HORASASUMAR_D.HasValue Then
                ' Convert.ToInt64 rounds any fractional Decimal to whole ticks and throws
                ' OverflowException if the stored value falls outside the Int64 range.
                Return New TimeSpan(Convert.ToInt64(HORASASUMAR_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As TimeSpan?)
            If value.HasValue Then
                ' Ticks are Int64, so the conversion to Decimal is exact. A TimeSpan of 2:30
                ' stores 90,000,000,000.
                HORASASUMAR_D = Convert.ToDecimal(value.Value.Ticks)
            Else
                HORASASUMAR_D = Nothing
            End If
        End Set
    End Property
    Public Property HORA_INICIO() As Nullable(Of TimeSpan)
        Get
            ' Same tick conversion as HORASASUMAR, applied to HORAINICIO, so start times are
            ' stored as elapsed ticks since midnight or whatever base the caller uses.
            If HORAINICIO.HasValue Then
                Return New TimeSpan(Convert.ToInt64(HORAINICIO.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As TimeSpan?)
            If value.HasValue Then
                ' Writing Nothing clears HORAINICIO, and the change is reported to the context
                ' through that property's setter.
                HORAINICIO = Convert.ToDecimal(value.Value.Ticks)
            Else
                HORAINICIO = Nothing
            End If
        End Set
    End Property
    Public Property HORA_FIN() As Nullable(Of TimeSpan)
        Get
            If HORAFIN.HasValue Then
                ' Reads HORAFIN ticks with the same rounding and overflow behaviour as the other
                ' two conversions.
                Return New TimeSpan(Convert.ToInt64(HORAFIN.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As TimeSpan?)
            If value.HasValue Then
                HORAFIN = Convert.ToDecimal(value.Value.Ticks)
            Else
                HORAFIN = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' No hay ningún documento de Propiedad XML para la propiedad de navegación “PERSONAS”.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "HORASEXTRAS_PERSONAS_FK1", "PERSONAS")>
    Public Property PERSONAS() As PERSONAS
        Get
            ' EntityReference.Value returns Nothing when the related person is not loaded or not
            ' linked. The getter does not load it.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HORASEXTRAS_PERSONAS_FK1", "PERSONAS").Value
        End Get
        Set
            ' Assigning Nothing removes the relationship, and assigning an entity replaces the
            ' current one. Either way the change goes through the relationship manager, not the
            ' IDPERSONA scalar directly.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HORASEXTRAS_PERSONAS_FK1", "PERSONAS").Value = Value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            ' Returns the reference object itself, so callers can call Load or inspect IsLoaded
            ' before reading PERSONAS.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HORASEXTRAS_PERSONAS_FK1", "PERSONAS")
        End Get
        Set
            ' A Nothing value is ignored, which leaves the reference that the relationship manager
            ' supplies on demand. A non-null value is attached with InitializeRelatedReference
            ' under the same relationship and role names as the getter.
            If Value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.HORASEXTRAS_PERSONAS_FK1", "PERSONAS", Value)
            End If
        End Set
    End Property

#End Region

End Class
