' Maps the REDUCCIONDEJORNADA entity of conceptual model Model onto an Entity Framework
' EntityObject holding a non-nullable Decimal PORCENTAJEDEREDUCCION, optional start and end dates,
' and a link to one PERSONAS entity. Every scalar setter runs the same sequence: a partial
' Changing hook, ReportPropertyChanging, a field write through StructuralObject.SetValidValue,
' ReportPropertyChanged, then a partial Changed hook. The key setter alone skips all of it when
' the value is unchanged. The single navigation property reaches the related person through the
' RelationshipManager rather than through a field.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.EntityClient
Imports System.ComponentModel

<Serializable()> _
<EdmEntityType(NamespaceName:="Model", Name:="REDUCCIONDEJORNADA")> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class REDUCCIONDEJORNADA
    Inherits EntityObject
    #Region " Factory Method "

    ''' <summary>
    ''' Sets only the two non-nullable columns. With iDREDUCCIONDEJORNADA = 0, the key setter sees
    ''' no change from the field default and raises nothing, while PORCENTAJEDEREDUCCION always
    ''' raises its notifications because its setter has no guard.
    ''' </summary>
    Public Shared Function CreateREDUCCIONDEJORNADA(ByVal iDREDUCCIONDEJORNADA As Integer, ByVal pORCENTAJEDEREDUCCION As Decimal) As REDUCCIONDEJORNADA
        Dim e As REDUCCIONDEJORNADA = New REDUCCIONDEJORNADA()
        e.IDREDUCCIONDEJORNADA = iDREDUCCIONDEJORNADA
        e.PORCENTAJEDEREDUCCION = pORCENTAJEDEREDUCCION
        Return e
    End Function

    #End Region

    #Region " Primitive Properties "

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMember()> _
    Public Property IDREDUCCIONDEJORNADA() As Integer
        Get
            Return _IDREDUCCIONDEJORNADA
        End Get
        Set(ByVal value As Integer)
            ' Re-assigning the current key is a no-op; only a different value reaches the change
            ' tracker, which checks changes to the key members of attached entities.
            If _IDREDUCCIONDEJORNADA <> value Then
                OnIDREDUCCIONDEJORNADAChanging(value)
                ReportPropertyChanging("IDREDUCCIONDEJORNADA")
                _IDREDUCCIONDEJORNADA = StructuralObject.SetValidValue(value, "IDREDUCCIONDEJORNADA")
                ReportPropertyChanged("IDREDUCCIONDEJORNADA")
                OnIDREDUCCIONDEJORNADAChanged()
            End If
        End Set
    End Property
    Private _IDREDUCCIONDEJORNADA As Integer
    Private Partial Sub OnIDREDUCCIONDEJORNADAChanging(ByVal value As Integer)
    End Sub
    Private Partial Sub OnIDREDUCCIONDEJORNADAChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property IDPERSONA() As Nullable(Of Integer)
        Get
            Return _IDPERSONA
        End Get
        Set(ByVal value As Nullable(Of Integer))
            OnIDPERSONAChanging(value)
            ReportPropertyChanging("IDPERSONA")
            _IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            ReportPropertyChanged("IDPERSONA")
            OnIDPERSONAChanged()
        End Set
    End Property
    Private _IDPERSONA As Nullable(Of Integer)
    Private Partial Sub OnIDPERSONAChanging(ByVal value As Nullable(Of Integer))
    End Sub
    Private Partial Sub OnIDPERSONAChanged()
    End Sub

    ''' <summary>
    ''' FECHAINICIO and FECHAFIN are independent nullable dates; nothing here requires one to
    ''' precede the other, or both to be set.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property FECHAINICIO() As Nullable(Of Date)
        Get
            Return _FECHAINICIO
        End Get
        Set(ByVal value As Nullable(Of Date))
            OnFECHAINICIOChanging(value)
            ReportPropertyChanging("FECHAINICIO")
            _FECHAINICIO = StructuralObject.SetValidValue(value, "FECHAINICIO")
            ReportPropertyChanged("FECHAINICIO")
            OnFECHAINICIOChanged()
        End Set
    End Property
    Private _FECHAINICIO As Nullable(Of Date)
    Private Partial Sub OnFECHAINICIOChanging(ByVal value As Nullable(Of Date))
    End Sub
    Private Partial Sub OnFECHAINICIOChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property FECHAFIN() As Nullable(Of Date)
        Get
            Return _FECHAFIN
        End Get
        Set(ByVal value As Nullable(Of Date))
            OnFECHAFINChanging(value)
            ReportPropertyChanging("FECHAFIN")
            _FECHAFIN = StructuralObject.SetValidValue(value, "FECHAFIN")
            ReportPropertyChanged("FECHAFIN")
            OnFECHAFINChanged()
        End Set
    End Property
    Private _FECHAFIN As Nullable(Of Date)
    Private Partial Sub OnFECHAFINChanging(ByVal value As Nullable(Of Date))
    End Sub
    Private Partial Sub OnFECHAFINChanged()
    End Sub

    ''' <summary>
    ''' Accepts any Decimal, because SetValidValue returns it unchanged; values such as 0, -5 or 150
    ''' are all stored as given.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property PORCENTAJEDEREDUCCION() As Decimal
        Get
            Return _PORCENTAJEDEREDUCCION
        End Get
        Set(ByVal value As Decimal)
            ' Runs even when the value equals the current percentage, so an equal assignment still
            ' notifies the tracker and any listeners.
            OnPORCENTAJEDEREDUCCIONChanging(value)
            ReportPropertyChanging("PORCENTAJEDEREDUCCION")
            _PORCENTAJEDEREDUCCION = StructuralObject.SetValidValue(value, "PORCENTAJEDEREDUCCION")
            ReportPropertyChanged("PORCENTAJEDEREDUCCION")
            OnPORCENTAJEDEREDUCCIONChanged()
        End Set
    End Property
    Private _PORCENTAJEDEREDUCCION As Decimal
    Private Partial Sub OnPORCENTAJEDEREDUCCIONChanging(ByVal value As Decimal)
    End Sub
    Private Partial Sub OnPORCENTAJEDEREDUCCIONChanged()
    End Sub

    #End Region

    #Region " Navigation Properties "

    ''' <summary>
    ''' Reference to the related PERSONAS over association REDUCCIONDEJORNADA_FK_01. The getter
    ''' returns Nothing until that person is loaded or attached, and setting Nothing removes the
    ''' relationship. XmlIgnore and SoapIgnore leave it out of XML and SOAP output, while DataMember
    ''' keeps it in DataContract output.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "REDUCCIONDEJORNADA_FK_01", "PERSONAS")> _
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.REDUCCIONDEJORNADA_FK_01", "PERSONAS").Value
        End Get
        Set(ByVal value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.REDUCCIONDEJORNADA_FK_01", "PERSONAS").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the EntityReference itself, so it can be loaded or its EntityKey read without
    ''' fetching the person.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.REDUCCIONDEJORNADA_FK_01", "PERSONAS")
        End Get
        Set(ByVal value As EntityReference(Of PERSONAS))
            ' A Nothing assignment is ignored; a non-null reference goes to
            ' InitializeRelatedReference, which lets a deserializer attach it.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.REDUCCIONDEJORNADA_FK_01", "PERSONAS", value)
            End If
        End Set
    End Property

    #End Region

End Class
