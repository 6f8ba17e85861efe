' Maps the DESGLOSETRIYCOMPLANTIGUEDAD entity for Entity Framework's ObjectContext: a key,
' description and type text, three nullable decimal amounts, and a link to one
' NOMINATRABAJADORCABECERA. Scalar setters bracket each field write with ReportPropertyChanging
' and ReportPropertyChanged so the tracker records the change. The navigation pair reads and
' writes through the inherited RelationshipManager under association
' DESGLOSETRIYCOMPLANTIGUE_FK_01. The factory sets only the key, and the
' IDDESGLOSETRIENIOSYCOMPLEMENTOANTIGUEDAD alias forwards to it.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="DESGLOSETRIYCOMPLANTIGUEDAD")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class DESGLOSETRIYCOMPLANTIGUEDAD
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' The key is the only non-nullable column, so it is the only factory argument; for idValue 12
    ''' the result has key 12 and every other column Nothing.
    ''' </summary>
    Public Shared Function CreateDESGLOSETRIYCOMPLANTIGUEDAD(idValue As Integer) As DESGLOSETRIYCOMPLANTIGUEDAD
        Dim e As DESGLOSETRIYCOMPLANTIGUEDAD = New DESGLOSETRIYCOMPLANTIGUEDAD()
        e.IDDESGLOSETRIYCOMPLANTI = idValue
        Return e
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' These fields back the properties below; assigning through the properties is what makes
    ''' change reporting run.
    ''' </summary>
    Private _IDDESGLOSETRIYCOMPLANTI As Integer
    Private _DESCRIPCION As String
    Private _CANTIDAD As Nullable(Of Decimal)
    Private _IMPORTE As Nullable(Of Decimal)
    Private _TOTAL As Nullable(Of Decimal)
    Private _TIPO As String
    Private _IDNOMINATRABAJADORCAB As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDDESGLOSETRIYCOMPLANTI As Integer
        Get
            Return _IDDESGLOSETRIYCOMPLANTI
        End Get
        Set(value As Integer)
            ' Equality guard: only a new key value triggers the notifications and the write.
            If Not (_IDDESGLOSETRIYCOMPLANTI = value) Then
                ReportPropertyChanging("IDDESGLOSETRIYCOMPLANTI")
                _IDDESGLOSETRIYCOMPLANTI = StructuralObject.SetValidValue(value, "IDDESGLOSETRIYCOMPLANTI")
                ReportPropertyChanged("IDDESGLOSETRIYCOMPLANTI")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DESCRIPCION As String
        Get
            Return _DESCRIPCION
        End Get
        Set(value As String)
            ReportPropertyChanging("DESCRIPCION")
            ' Strings here accept Nothing because SetValidValue is told the column is nullable.
            _DESCRIPCION = StructuralObject.SetValidValue(value, True, "DESCRIPCION")
            ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CANTIDAD As Nullable(Of Decimal)
        Get
            Return _CANTIDAD
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("CANTIDAD")
            _CANTIDAD = StructuralObject.SetValidValue(value, "CANTIDAD")
            ReportPropertyChanged("CANTIDAD")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IMPORTE As Nullable(Of Decimal)
        Get
            Return _IMPORTE
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("IMPORTE")
            _IMPORTE = StructuralObject.SetValidValue(value, "IMPORTE")
            ReportPropertyChanged("IMPORTE")
        End Set
    End Property

    ''' <summary>
    ''' TOTAL is stored, not derived; nothing here computes it from CANTIDAD and IMPORTE, so
    ''' changing either of them leaves TOTAL as it was.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TOTAL As Nullable(Of Decimal)
        Get
            Return _TOTAL
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("TOTAL")
            _TOTAL = StructuralObject.SetValidValue(value, "TOTAL")
            ReportPropertyChanged("TOTAL")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TIPO As String
        Get
            Return _TIPO
        End Get
        Set(value As String)
            ReportPropertyChanging("TIPO")
            _TIPO = StructuralObject.SetValidValue(value, True, "TIPO")
            ReportPropertyChanged("TIPO")
        End Set
    End Property

    ''' <summary>
    ''' IDNOMINATRABAJADORCAB is kept in its own field, apart from the NOMINATRABAJADORCABECERA
    ''' navigation property; neither setter updates the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDNOMINATRABAJADORCAB As Nullable(Of Integer)
        Get
            Return _IDNOMINATRABAJADORCAB
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDNOMINATRABAJADORCAB")
            _IDNOMINATRABAJADORCAB = StructuralObject.SetValidValue(value, "IDNOMINATRABAJADORCAB")
            ReportPropertyChanged("IDNOMINATRABAJADORCAB")
        End Set
    End Property

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' Excluded from XML and SOAP output but kept for data-contract serialization; the getter
    ''' yields Nothing when no header is related or loaded.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "DESGLOSETRIYCOMPLANTIGUE_FK_01", "NOMINATRABAJADORCABECERA")>
    Public Property NOMINATRABAJADORCABECERA As NOMINATRABAJADORCABECERA
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.DESGLOSETRIYCOMPLANTIGUE_FK_01", "NOMINATRABAJADORCABECERA").Value
        End Get
        Set(value As NOMINATRABAJADORCABECERA)
            ' Setting the value edits the relationship held by the manager, which the context
            ' tracks separately from scalar changes.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.DESGLOSETRIYCOMPLANTIGUE_FK_01", "NOMINATRABAJADORCABECERA").Value = value
        End Set
    End Property

    ''' <summary>
    ''' The EntityReference gives access to Load and to the related EntityKey without going through
    ''' the Value property.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property NOMINATRABAJADORCABECERAReference As EntityReference(Of NOMINATRABAJADORCABECERA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.DESGLOSETRIYCOMPLANTIGUE_FK_01", "NOMINATRABAJADORCABECERA")
        End Get
        Set(value As EntityReference(Of NOMINATRABAJADORCABECERA))
            ' A Nothing reference is skipped, leaving the current one bound.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.DESGLOSETRIYCOMPLANTIGUE_FK_01", "NOMINATRABAJADORCABECERA", value)
            End If
        End Set
    End Property

#End Region

End Class
