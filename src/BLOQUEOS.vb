' Maps one row of the BLOQUEOS entity: an integer key plus a connection id, an application string
' and the id of the blocked record, all three nullable. Scalar setters report to the EntityObject
' change tracker and check values against the declared nullability. A navigation property,
' together with its EntityReference, links each row to a CONEXIONES entity through the
' BLOQUEOS_FK_01 relationship.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="BLOQUEOS"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class BLOQUEOS
    Inherits EntityObject
    
    Private _IDBLOQUEO As Integer
    Private _IDCONEXION As Nullable(Of Integer)
    Private _APLICACION As String
    Private _IDREGISTROBLOQUEADO As Nullable(Of Integer)
    
    '''<summary>
    '''Create a new BLOQUEOS object.
    '''</summary>
    Public Shared Function CreateBLOQUEOS(ByVal iDBLOQUEO As Integer) As BLOQUEOS
        ' The key is the only required member, so the factory takes just that. All other scalars
        ' and the CONEXIONES link start as Nothing.
        Dim entity As New BLOQUEOS()
        entity.IDBLOQUEO = iDBLOQUEO
        Return entity
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=true),  _
     DataMemberAttribute()>  _
    Public Property IDBLOQUEO() As Integer
        Get
            Return Me._IDBLOQUEO
        End Get
        Set
            ' When the value equals the stored key the setter returns without any notification. A
            ' real change is reported, and the tracker refuses it once a context is tracking the
            ' entity.
            If (Me._IDBLOQUEO <> value) Then
                Me.ReportPropertyChanging("IDBLOQUEO")
                Me._IDBLOQUEO = StructuralObject.SetValidValue(value, "IDBLOQUEO")
                Me.ReportPropertyChanged("IDBLOQUEO")
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDCONEXION() As Nullable(Of Integer)
        Get
            Return Me._IDCONEXION
        End Get
        Set
            ' Every assignment is reported, even one that leaves the value unchanged.
            Me.ReportPropertyChanging("IDCONEXION")
            Me._IDCONEXION = StructuralObject.SetValidValue(value, "IDCONEXION")
            Me.ReportPropertyChanged("IDCONEXION")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property APLICACION() As String
        Get
            Return Me._APLICACION
        End Get
        Set
            Me.ReportPropertyChanging("APLICACION")
            ' Passing true permits Nothing, matching the IsNullable true setting in the attribute.
            Me._APLICACION = StructuralObject.SetValidValue(value, true, "APLICACION")
            Me.ReportPropertyChanged("APLICACION")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDREGISTROBLOQUEADO() As Nullable(Of Integer)
        Get
            Return Me._IDREGISTROBLOQUEADO
        End Get
        Set
            Me.ReportPropertyChanging("IDREGISTROBLOQUEADO")
            Me._IDREGISTROBLOQUEADO = StructuralObject.SetValidValue(value, "IDREGISTROBLOQUEADO")
            Me.ReportPropertyChanged("IDREGISTROBLOQUEADO")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "BLOQUEOS_FK_01", "CONEXIONES")>  _
    Public Property CONEXIONES() As CONEXIONES
        Get
            ' Value is Nothing until a CONEXIONES entity is loaded or attached for BLOQUEOS_FK_01.
            ' The strings must match the navigation attribute above.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONEXIONES)("Model.BLOQUEOS_FK_01", "CONEXIONES").Value
        End Get
        Set
            ' Assigning an entity links it, and assigning Nothing removes the link.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONEXIONES)("Model.BLOQUEOS_FK_01", "CONEXIONES").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property CONEXIONESReference() As EntityReference(Of CONEXIONES)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONEXIONES)("Model.BLOQUEOS_FK_01", "CONEXIONES")
        End Get
        Set
            ' A Nothing reference is ignored, so the current one stays in place. Otherwise
            ' InitializeRelatedReference adopts the given reference, which reattaches it after
            ' deserialization.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CONEXIONES)("Model.BLOQUEOS_FK_01", "CONEXIONES", value)
            End If
        End Set
    End Property
End Class
