' Maps one row of the AUTORIZACIONESUSUARIOS entity in the Entity Framework model named Model. A
' row holds an integer key, a nullable user id, a permission id and six Boolean flags. Each scalar
' setter puts the field write between ReportPropertyChanging and ReportPropertyChanged, so the
' change tracking and events inherited from EntityObject see the assignment. SetValidValue checks
' each value against the nullability declared for that property. Two navigation properties reach
' PERMISOS and USUARIOS through the RelationshipManager, and each is paired with a Reference
' property that exposes the EntityReference itself. The Create function fills every non-nullable
' scalar in one call.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' IsReference on the data contract makes the serializer keep shared and circular links between
''' related entities as references instead of duplicating them. The EDM attribute binds this class
''' to the entity type of the same name in the Model namespace.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="AUTORIZACIONESUSUARIOS"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class AUTORIZACIONESUSUARIOS
    Inherits EntityObject
    
    ''' <summary>
    ''' These backing fields are written only through the property setters below. A direct write
    ''' would skip the change notifications that EntityObject tracking depends on.
    ''' </summary>
    Private _IDAUTORIZACIONES As Integer
    Private _IDUSUARIO As Nullable(Of Integer)
    Private _IDPERMISO As Integer
    Private _PERMITIRCONSULTAS As Boolean
    Private _PERMITIRNUEVOS As Boolean
    Private _PERMITIRMODIFICACIONES As Boolean
    Private _PERMITIRELIMINACIONES As Boolean
    Private _PERMITIRIMPRESIONES As Boolean
    Private _OTROSPERMISOS As Boolean
    
    '''<summary>
    '''Create a new AUTORIZACIONESUSUARIOS object.
    '''</summary>
    Public Shared Function CreateAUTORIZACIONESUSUARIOS(ByVal iDAUTORIZACIONES As Integer, ByVal iDPERMISO As Integer, ByVal pERMITIRCONSULTAS As Boolean, ByVal pERMITIRNUEVOS As Boolean, ByVal pERMITIRMODIFICACIONES As Boolean, ByVal pERMITIRELIMINACIONES As Boolean, ByVal pERMITIRIMPRESIONES As Boolean, ByVal oTROSPERMISOS As Boolean) As AUTORIZACIONESUSUARIOS
        ' Only the non-nullable scalars are parameters, so IDUSUARIO and both navigation
        ' properties stay Nothing until set. Each assignment below runs the full setter,
        ' notifications included.
        Dim entity As New AUTORIZACIONESUSUARIOS()
        entity.IDAUTORIZACIONES = iDAUTORIZACIONES
        entity.IDPERMISO = iDPERMISO
        entity.PERMITIRCONSULTAS = pERMITIRCONSULTAS
        entity.PERMITIRNUEVOS = pERMITIRNUEVOS
        entity.PERMITIRMODIFICACIONES = pERMITIRMODIFICACIONES
        entity.PERMITIRELIMINACIONES = pERMITIRELIMINACIONES
        entity.PERMITIRIMPRESIONES = pERMITIRIMPRESIONES
        entity.OTROSPERMISOS = oTROSPERMISOS
        Return entity
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=true),  _
     DataMemberAttribute()>  _
    Public Property IDAUTORIZACIONES() As Integer
        Get
            Return Me._IDAUTORIZACIONES
        End Get
        Set
            ' Only the key setter returns early when the value is unchanged. For example,
            ' assigning 0 to a new instance, whose field already defaults to 0, raises no
            ' notification. A real change to the key of an entity that a context already tracks is
            ' rejected inside ReportPropertyChanging.
            If (Me._IDAUTORIZACIONES <> value) Then
                Me.ReportPropertyChanging("IDAUTORIZACIONES")
                Me._IDAUTORIZACIONES = StructuralObject.SetValidValue(value, "IDAUTORIZACIONES")
                Me.ReportPropertyChanged("IDAUTORIZACIONES")
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDUSUARIO() As Nullable(Of Integer)
        Get
            Return Me._IDUSUARIO
        End Get
        Set
            ' There is no equality check here, so every assignment is reported to the change
            ' tracker, even one that repeats the current value.
            Me.ReportPropertyChanging("IDUSUARIO")
            ' The Nullable(Of Integer) overload lets Nothing through, which matches IsNullable
            ' true on the attribute.
            Me._IDUSUARIO = StructuralObject.SetValidValue(value, "IDUSUARIO")
            Me.ReportPropertyChanged("IDUSUARIO")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDPERMISO() As Integer
        Get
            Return Me._IDPERMISO
        End Get
        Set
            Me.ReportPropertyChanging("IDPERMISO")
            ' In the value-type overload an Integer can never be Nothing, so the type itself keeps
            ' the non-nullable rule and the call only returns the value.
            Me._IDPERMISO = StructuralObject.SetValidValue(value, "IDPERMISO")
            Me.ReportPropertyChanged("IDPERMISO")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PERMITIRCONSULTAS() As Boolean
        Get
            Return Me._PERMITIRCONSULTAS
        End Get
        Set
            ' The six flag properties share this pattern. Because a Boolean defaults to False, a
            ' flag that is never assigned reads as False.
            Me.ReportPropertyChanging("PERMITIRCONSULTAS")
            Me._PERMITIRCONSULTAS = StructuralObject.SetValidValue(value, "PERMITIRCONSULTAS")
            Me.ReportPropertyChanged("PERMITIRCONSULTAS")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PERMITIRNUEVOS() As Boolean
        Get
            Return Me._PERMITIRNUEVOS
        End Get
        Set
            Me.ReportPropertyChanging("PERMITIRNUEVOS")
            Me._PERMITIRNUEVOS = StructuralObject.SetValidValue(value, "PERMITIRNUEVOS")
            Me.ReportPropertyChanged("PERMITIRNUEVOS")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PERMITIRMODIFICACIONES() As Boolean
        Get
            Return Me._PERMITIRMODIFICACIONES
        End Get
        Set
            Me.ReportPropertyChanging("PERMITIRMODIFICACIONES")
            Me._PERMITIRMODIFICACIONES = StructuralObject.SetValidValue(value, "PERMITIRMODIFICACIONES")
            Me.ReportPropertyChanged("PERMITIRMODIFICACIONES")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PERMITIRELIMINACIONES() As Boolean
        Get
            Return Me._PERMITIRELIMINACIONES
        End Get
        Set
            Me.ReportPropertyChanging("PERMITIRELIMINACIONES")
            Me._PERMITIRELIMINACIONES = StructuralObject.SetValidValue(value, "PERMITIRELIMINACIONES")
            Me.ReportPropertyChanged("PERMITIRELIMINACIONES")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PERMITIRIMPRESIONES() As Boolean
        Get
            Return Me._PERMITIRIMPRESIONES
        End Get
        Set
            Me.ReportPropertyChanging("PERMITIRIMPRESIONES")
            Me._PERMITIRIMPRESIONES = StructuralObject.SetValidValue(value, "PERMITIRIMPRESIONES")
            Me.ReportPropertyChanged("PERMITIRIMPRESIONES")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OTROSPERMISOS() As Boolean
        Get
            Return Me._OTROSPERMISOS
        End Get
        Set
            Me.ReportPropertyChanging("OTROSPERMISOS")
            Me._OTROSPERMISOS = StructuralObject.SetValidValue(value, "OTROSPERMISOS")
            Me.ReportPropertyChanged("OTROSPERMISOS")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "AUTORIZACIONESUSUARIOS_FK_01", "PERMISOS")>  _
    Public Property PERMISOS() As PERMISOS
        Get
            ' Value is Nothing until a PERMISOS entity has been loaded or attached for this
            ' relationship. The relationship and role strings must match the navigation attribute
            ' above, or the lookup fails.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERMISOS)("Model.AUTORIZACIONESUSUARIOS_FK_01", "PERMISOS").Value
        End Get
        Set
            ' Assigning an entity links it through the relationship manager, and assigning Nothing
            ' removes the link.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERMISOS)("Model.AUTORIZACIONESUSUARIOS_FK_01", "PERMISOS").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PERMISOSReference() As EntityReference(Of PERMISOS)
        Get
            ' This returns the EntityReference itself rather than the related entity. Its Load
            ' method and IsLoaded flag give the caller explicit control over fetching the PERMISOS
            ' row.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERMISOS)("Model.AUTORIZACIONESUSUARIOS_FK_01", "PERMISOS")
        End Get
        Set
            ' A Nothing reference is ignored and leaves the current one in place. Any other
            ' reference is adopted through InitializeRelatedReference, which is how a deserialized
            ' reference gets reattached to this entity.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERMISOS)("Model.AUTORIZACIONESUSUARIOS_FK_01", "PERMISOS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "AUTORIZACIONESUSUARIOS_FK_02", "USUARIOS")>  _
    Public Property USUARIOS() As USUARIOS
        Get
            ' This is the same lookup as for PERMISOS, but it goes through the FK_02 relationship
            ' with USUARIOS as the target role.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of USUARIOS)("Model.AUTORIZACIONESUSUARIOS_FK_02", "USUARIOS").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of USUARIOS)("Model.AUTORIZACIONESUSUARIOS_FK_02", "USUARIOS").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property USUARIOSReference() As EntityReference(Of USUARIOS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of USUARIOS)("Model.AUTORIZACIONESUSUARIOS_FK_02", "USUARIOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of USUARIOS)("Model.AUTORIZACIONESUSUARIOS_FK_02", "USUARIOS", value)
            End If
        End Set
    End Property
End Class
