' Defines an Entity Framework ObjectContext entity for the "RELOJES" type in the "Model"
' namespace: an integer key, six nullable scalars and a non-nullable ACTIVO flag. Each scalar
' setter wraps the store in ReportPropertyChanging and ReportPropertyChanged, which is how the
' inherited EntityObject change tracking learns of edits before a save. The PICADAS collection is
' not kept in a field. It is fetched from the RelationshipManager by relationship and role name,
' so those strings must match the model. DataContract with IsReference lets the entity and its
' related rows serialize without looping over back references.
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="RELOJES"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class RELOJES
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new RELOJES object.
    ''' </summary>
    ''' <param name="iDRELOJ">Initial value of the IDRELOJ property.</param>
    ''' <param name="aCTIVO">Initial value of the ACTIVO property.</param>
    Public Shared Function CreateRELOJES(ByVal iDRELOJ As Integer, ByVal aCTIVO As Boolean) As RELOJES
        ' Only the two non-nullable properties are set, and the rest stay Nothing. For example,
        ' CreateRELOJES(5, True) gives IDRELOJ 5, ACTIVO True, IP and PUERTO Nothing, and an
        ' entity not attached to any context.
        Dim entity As RELOJES = New RELOJES()
        entity.IDRELOJ = iDRELOJ
        entity.ACTIVO = aCTIVO
        Return entity
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' EntityKeyProperty makes IDRELOJ the entity key, so it identifies the object in the context
    ''' and must be unique among tracked RELOJES.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDRELOJ() As Integer
        Get
            Return Me._IDRELOJ
        End Get
        Set
            ' The key reports only a real change, so assigning the current value is a no-op.
            ' CreateRELOJES(0, ...) finds the field already 0 and fires no notification. Entity
            ' Framework rejects a reported key change on an entity already tracked as unchanged or
            ' modified.
            If (Me._IDRELOJ <> value) Then
                Me.ReportPropertyChanging("IDRELOJ")
                Me._IDRELOJ = StructuralObject.SetValidValue(value, "IDRELOJ")
                Me.ReportPropertyChanged("IDRELOJ")
            End If
        End Set
    End Property
    Private _IDRELOJ As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DESCRIPCION() As String
        Get
            Return Me._DESCRIPCION
        End Get
        Set
            ' Unlike the key, non-key setters report even when the new value equals the old one,
            ' so a same-value assignment still reaches the change tracker.
            Me.ReportPropertyChanging("DESCRIPCION")
            ' True declares the column nullable, so Nothing is stored as given. With False,
            ' SetValidValue would reject Nothing.
            Me._DESCRIPCION = StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IP() As String
        Get
            Return Me._IP
        End Get
        Set
            Me.ReportPropertyChanging("IP")
            Me._IP = StructuralObject.SetValidValue(value, true, "IP")
            Me.ReportPropertyChanged("IP")
        End Set
    End Property
    Private _IP As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PUERTO() As Nullable(Of Integer)
        Get
            Return Me._PUERTO
        End Get
        Set
            Me.ReportPropertyChanging("PUERTO")
            Me._PUERTO = StructuralObject.SetValidValue(value, "PUERTO")
            Me.ReportPropertyChanged("PUERTO")
        End Set
    End Property
    Private _PUERTO As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NOMBREBD() As String
        Get
            Return Me._NOMBREBD
        End Get
        Set
            Me.ReportPropertyChanging("NOMBREBD")
            Me._NOMBREBD = StructuralObject.SetValidValue(value, true, "NOMBREBD")
            Me.ReportPropertyChanged("NOMBREBD")
        End Set
    End Property
    Private _NOMBREBD As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property USUARIO() As String
        Get
            Return Me._USUARIO
        End Get
        Set
            Me.ReportPropertyChanging("USUARIO")
            Me._USUARIO = StructuralObject.SetValidValue(value, true, "USUARIO")
            Me.ReportPropertyChanged("USUARIO")
        End Set
    End Property
    Private _USUARIO As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CONTRASENNA() As String
        Get
            Return Me._CONTRASENNA
        End Get
        Set
            Me.ReportPropertyChanging("CONTRASENNA")
            Me._CONTRASENNA = StructuralObject.SetValidValue(value, true, "CONTRASENNA")
            Me.ReportPropertyChanged("CONTRASENNA")
        End Set
    End Property
    Private _CONTRASENNA As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ACTIVO() As Boolean
        Get
            Return Me._ACTIVO
        End Get
        Set
            Me.ReportPropertyChanging("ACTIVO")
            Me._ACTIVO = StructuralObject.SetValidValue(value, "ACTIVO")
            Me.ReportPropertyChanged("ACTIVO")
        End Set
    End Property
    Private _ACTIVO As Boolean
    
    #End Region
    
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the XML and SOAP serializers out of the related rows, while
    ''' DataMember keeps them in data contract output.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PICADAS_FK_03", "PICADAS")>  _
    Public Property PICADAS() As EntityCollection(Of PICADAS)
        Get
            ' Each call asks the RelationshipManager for the collection bound to
            ' "Model.PICADAS_FK_03" and role "PICADAS". When nothing is loaded the result is an
            ' empty collection, not Nothing.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PICADAS)("Model.PICADAS_FK_03", "PICADAS")
        End Get
        Set
            ' Nothing is ignored, so the existing collection stays in place when a serializer
            ' supplies none.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PICADAS)("Model.PICADAS_FK_03", "PICADAS", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class
