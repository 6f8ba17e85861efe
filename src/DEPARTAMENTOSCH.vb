' Maps the DEPARTAMENTOSCH entity for Entity Framework's ObjectContext: scalar columns with
' change-reporting setters, and a one-to-many collection of ROLESDEPARTAMENTOSCH held by the
' inherited RelationshipManager. Only the key is required, so the factory takes just the key.
' Setters notify the tracker before and after each field write, and the collection is read and
' bound through association Model.ROLESDEPARTAMENTOSCH_FK1.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="DEPARTAMENTOSCH")>
<DataContractAttribute(IsReference:=True)>
Public Class DEPARTAMENTOSCH
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Returns an unattached department with the given key and every other column Nothing.
    ''' </summary>
    Public Shared Function CreateDEPARTAMENTOSCH(idValue As Integer) As DEPARTAMENTOSCH
        Dim e As DEPARTAMENTOSCH = New DEPARTAMENTOSCH()
        e.IDDEPARTAMENTO = idValue
        Return e
    End Function

#End Region

#Region "Primitive Properties"

    Private _IDDEPARTAMENTO As Integer
    Private _NOMBRE As String
    Private _FECHAALTA As Nullable(Of Date)
    Private _FECHABAJA As Nullable(Of Date)
    Private _ORDEN As Nullable(Of Integer)

    ''' <summary>
    ''' The key setter skips both notifications and the write when the value is unchanged.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDDEPARTAMENTO As Integer
        Get
            Return _IDDEPARTAMENTO
        End Get
        Set(value As Integer)
            If Not (_IDDEPARTAMENTO = value) Then
                ReportPropertyChanging("IDDEPARTAMENTO")
                _IDDEPARTAMENTO = StructuralObject.SetValidValue(value, "IDDEPARTAMENTO")
                ReportPropertyChanged("IDDEPARTAMENTO")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NOMBRE As String
        Get
            Return _NOMBRE
        End Get
        Set(value As String)
            ReportPropertyChanging("NOMBRE")
            ' The True argument tells SetValidValue that the column is nullable, so Nothing is
            ' stored as given.
            _NOMBRE = StructuralObject.SetValidValue(value, True, "NOMBRE")
            ReportPropertyChanged("NOMBRE")
        End Set
    End Property

    ''' <summary>
    ''' FECHAALTA and FECHABAJA are independent nullable dates; this class does not check that one
    ''' comes before the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAALTA As Nullable(Of Date)
        Get
            Return _FECHAALTA
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("FECHAALTA")
            _FECHAALTA = StructuralObject.SetValidValue(value, "FECHAALTA")
            ReportPropertyChanged("FECHAALTA")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHABAJA As Nullable(Of Date)
        Get
            Return _FECHABAJA
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("FECHABAJA")
            _FECHABAJA = StructuralObject.SetValidValue(value, "FECHABAJA")
            ReportPropertyChanged("FECHABAJA")
        End Set
    End Property

    ''' <summary>
    ''' ORDEN is stored as given; this class enforces no uniqueness or sequence among departments.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ORDEN As Nullable(Of Integer)
        Get
            Return _ORDEN
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ORDEN")
            _ORDEN = StructuralObject.SetValidValue(value, "ORDEN")
            ReportPropertyChanged("ORDEN")
        End Set
    End Property

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' The getter returns the collection owned by the manager, so adding or removing items through
    ''' it edits the relationship; there is no backing field.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "ROLESDEPARTAMENTOSCH_FK1", "ROLESDEPARTAMENTOSCH")>
    Public Property ROLESDEPARTAMENTOSCH As EntityCollection(Of ROLESDEPARTAMENTOSCH)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ROLESDEPARTAMENTOSCH)("Model.ROLESDEPARTAMENTOSCH_FK1", "ROLESDEPARTAMENTOSCH")
        End Get
        Set(value As EntityCollection(Of ROLESDEPARTAMENTOSCH))
            ' Nothing is ignored; a non-null collection, such as one produced by deserialization,
            ' is bound to this entity through InitializeRelatedCollection.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ROLESDEPARTAMENTOSCH)("Model.ROLESDEPARTAMENTOSCH_FK1", "ROLESDEPARTAMENTOSCH", value)
            End If
        End Set
    End Property

#End Region

End Class
