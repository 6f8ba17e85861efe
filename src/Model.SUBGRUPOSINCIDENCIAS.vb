' Maps the SUBGRUPOSINCIDENCIAS entity type of the "Model" conceptual namespace to an EntityObject
' that an Entity Framework object context can track. Each scalar property keeps its value in a
' private backing field and wraps every write in ReportPropertyChanging and ReportPropertyChanged,
' which feed the change tracker and property-change listeners. The navigation properties hold no
' state of their own: they ask the RelationshipManager for the association named in their
' attribute, linking one GRUPOSINCIDENCIAS and a collection of INCIDENCIASCONTROLHORARIO.
' CreateSUBGRUPOSINCIDENCIAS fills only the non-nullable scalars, so the nullable ones start as
' Nothing.
Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' IsReference:=True makes DataContractSerializer write a shared object once and refer back to it,
''' so the cycle from this entity to its GRUPOSINCIDENCIAS and back can be serialized. The Edm Name
''' must match the conceptual entity type for the mapping to resolve.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="SUBGRUPOSINCIDENCIAS")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class SUBGRUPOSINCIDENCIAS
    Inherits EntityObject

    '''<summary>
    ''' Create a new SUBGRUPOSINCIDENCIAS object.
    '''</summary>
    '''<param name="iDSUBGRUPOINCIDENCIA">Initial value of the IDSUBGRUPOINCIDENCIA property.</param>
    '''<param name="iDGRUPOINCIDENCIA">Initial value of the IDGRUPOINCIDENCIA property.</param>
    '''<param name="aCTIVO">Initial value of the ACTIVO property.</param>
    Public Shared Function CreateSUBGRUPOSINCIDENCIAS(ByVal iDSUBGRUPOINCIDENCIA As Global.System.Int32, ByVal iDGRUPOINCIDENCIA As Global.System.Int32, ByVal aCTIVO As Global.System.Boolean) As SUBGRUPOSINCIDENCIAS
        ' Values go through the property setters rather than the fields, so the same validation
        ' and notifications run as for any later assignment. For example,
        ' CreateSUBGRUPOSINCIDENCIAS(5, 2, True) yields key 5, IDGRUPOINCIDENCIA 2 and ACTIVO
        ' True, with DESCRIPCION, AYUDAWEB and ORDEN left Nothing.
        Dim entity As New SUBGRUPOSINCIDENCIAS()
        entity.IDSUBGRUPOINCIDENCIA = iDSUBGRUPOINCIDENCIA
        entity.IDGRUPOINCIDENCIA = iDGRUPOINCIDENCIA
        entity.ACTIVO = aCTIVO
        Return entity
    End Function

    ''' <summary>
    ''' Entity key: the object context identifies this entity by this value, so it must be unique
    ''' among tracked SUBGRUPOSINCIDENCIAS objects.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDSUBGRUPOINCIDENCIA() As Global.System.Int32
        Get
            Return _IDSUBGRUPOINCIDENCIA
        End Get
        Set(ByVal value As Global.System.Int32)
            ' Only a different value is reported, so reassigning the current key is a no-op with
            ' no notification. Entity Framework refuses a key change on an entity the context
            ' already tracks, so set the key before adding or attaching.
            If _IDSUBGRUPOINCIDENCIA <> value Then
                ReportPropertyChanging("IDSUBGRUPOINCIDENCIA")
                _IDSUBGRUPOINCIDENCIA = StructuralObject.SetValidValue(value, "IDSUBGRUPOINCIDENCIA")
                ReportPropertyChanged("IDSUBGRUPOINCIDENCIA")
            End If
        End Set
    End Property
    Private _IDSUBGRUPOINCIDENCIA As Global.System.Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDGRUPOINCIDENCIA() As Global.System.Int32
        Get
            Return _IDGRUPOINCIDENCIA
        End Get
        Set(ByVal value As Global.System.Int32)
            ' Non-key setters report without comparing, so assigning the value already held still
            ' raises both notifications. Nothing in this class copies this value to or from the
            ' GRUPOSINCIDENCIAS navigation property.
            ReportPropertyChanging("IDGRUPOINCIDENCIA")
            _IDGRUPOINCIDENCIA = StructuralObject.SetValidValue(value, "IDGRUPOINCIDENCIA")
            ReportPropertyChanged("IDGRUPOINCIDENCIA")
        End Set
    End Property
    Private _IDGRUPOINCIDENCIA As Global.System.Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DESCRIPCION() As Global.System.String
        Get
            Return _DESCRIPCION
        End Get
        Set(ByVal value As Global.System.String)
            ReportPropertyChanging("DESCRIPCION")
            ' The True argument tells SetValidValue the property is nullable, so Nothing is
            ' accepted and stored as is.
            _DESCRIPCION = StructuralObject.SetValidValue(value, True, "DESCRIPCION")
            ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ACTIVO() As Global.System.Boolean
        Get
            Return _ACTIVO
        End Get
        Set(ByVal value As Global.System.Boolean)
            ReportPropertyChanging("ACTIVO")
            _ACTIVO = StructuralObject.SetValidValue(value, "ACTIVO")
            ReportPropertyChanged("ACTIVO")
        End Set
    End Property
    Private _ACTIVO As Global.System.Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AYUDAWEB() As Global.System.String
        Get
            Return _AYUDAWEB
        End Get
        Set(ByVal value As Global.System.String)
            ReportPropertyChanging("AYUDAWEB")
            _AYUDAWEB = StructuralObject.SetValidValue(value, True, "AYUDAWEB")
            ReportPropertyChanged("AYUDAWEB")
        End Set
    End Property
    Private _AYUDAWEB As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ORDEN() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _ORDEN
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            ReportPropertyChanging("ORDEN")
            ' Nothing is a valid value here and stays distinct from 0.
            _ORDEN = StructuralObject.SetValidValue(value, "ORDEN")
            ReportPropertyChanged("ORDEN")
        End Set
    End Property
    Private _ORDEN As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep XML and SOAP serialization from following this link, while
    ''' DataMember lets DataContractSerializer include it. The accessors repeat this relationship
    ''' name with a "Model." prefix and must stay in step with the attribute.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "SUBGRUPOINCIDENCIAS_FK1", "GRUPOSINCIDENCIAS")>
    Public Property GRUPOSINCIDENCIAS() As GRUPOSINCIDENCIAS
        Get
            ' Reads the Value of the EntityReference for this association, which is Nothing when
            ' the reference holds no GRUPOSINCIDENCIAS.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSINCIDENCIAS)("Model.SUBGRUPOINCIDENCIAS_FK1", "GRUPOSINCIDENCIAS").Value
        End Get
        Set(ByVal value As GRUPOSINCIDENCIAS)
            ' Setting Value relates this entity to the given GRUPOSINCIDENCIAS; assigning Nothing
            ' removes that relationship.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSINCIDENCIAS)("Model.SUBGRUPOINCIDENCIAS_FK1", "GRUPOSINCIDENCIAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property GRUPOSINCIDENCIASReference() As EntityReference(Of GRUPOSINCIDENCIAS)
        Get
            ' Exposes the EntityReference itself so callers can use members such as Load, IsLoaded
            ' and EntityKey.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSINCIDENCIAS)("Model.SUBGRUPOINCIDENCIAS_FK1", "GRUPOSINCIDENCIAS")
        End Get
        Set(ByVal value As EntityReference(Of GRUPOSINCIDENCIAS))
            ' A Nothing assignment is ignored and the existing reference stays; a non-null
            ' reference goes to InitializeRelatedReference, which binds a reference supplied from
            ' outside, such as by a serializer, to this object's RelationshipManager.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of GRUPOSINCIDENCIAS)("Model.SUBGRUPOINCIDENCIAS_FK1", "GRUPOSINCIDENCIAS", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIASCONTROLHORARIO_FK2", "INCIDENCIASCONTROLHORARIO")>
    Public Property INCIDENCIASCONTROLHORARIO() As EntityCollection(Of INCIDENCIASCONTROLHORARIO)
        Get
            ' The returned EntityCollection is the one the RelationshipManager keeps for this
            ' association, so Add and Remove on it change which INCIDENCIASCONTROLHORARIO entities
            ' relate to this one.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of INCIDENCIASCONTROLHORARIO)("Model.INCIDENCIASCONTROLHORARIO_FK2", "INCIDENCIASCONTROLHORARIO")
        End Get
        Set(ByVal value As EntityCollection(Of INCIDENCIASCONTROLHORARIO))
            ' As in the reference setter, Nothing is ignored and only a non-null collection is
            ' passed to InitializeRelatedCollection.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of INCIDENCIASCONTROLHORARIO)("Model.INCIDENCIASCONTROLHORARIO_FK2", "INCIDENCIASCONTROLHORARIO", value)
            End If
        End Set
    End Property

End Class
