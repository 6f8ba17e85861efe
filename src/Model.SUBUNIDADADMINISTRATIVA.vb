' Maps the SUBUNIDADADMINISTRATIVA entity of the "Model" namespace to an EntityObject whose writes
' are reported to the object context's change tracker. Three scalars live in backing fields. Three
' collection properties read and initialize related PUESTOS, RPT_DESCRIP and VIDA_ADMINISTRATIVA
' entities through the RelationshipManager, keyed by association and role name strings.
' CreateSUBUNIDADADMINISTRATIVA sets only the key, because the key is the sole non-nullable
' property.
Imports System
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' IsReference:=True lets DataContractSerializer keep shared references and cycles through the
''' three child collections intact.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="SUBUNIDADADMINISTRATIVA")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class SUBUNIDADADMINISTRATIVA
    Inherits EntityObject

    '''<summary>
    ''' Create a new SUBUNIDADADMINISTRATIVA object.
    '''</summary>
    '''<param name="iDSUBUNIDADADMINISTRATIVA">Initial value of the IDSUBUNIDADADMINISTRATIVA property.</param>
    Public Shared Function CreateSUBUNIDADADMINISTRATIVA(ByVal iDSUBUNIDADADMINISTRATIVA As Global.System.Int32) As SUBUNIDADADMINISTRATIVA
        ' CreateSUBUNIDADADMINISTRATIVA(7) yields key 7 with IDUNIDADADMINISTRATIVA and NOMBRE
        ' still Nothing. The key passes through its setter, so the equality guard there applies.
        Dim entity As New SUBUNIDADADMINISTRATIVA()
        entity.IDSUBUNIDADADMINISTRATIVA = iDSUBUNIDADADMINISTRATIVA
        Return entity
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDSUBUNIDADADMINISTRATIVA() As Global.System.Int32
        Get
            Return _IDSUBUNIDADADMINISTRATIVA
        End Get
        Set(ByVal value As Global.System.Int32)
            ' An unchanged value raises no notifications, so reassigning the same key does
            ' nothing. A real change on a tracked entity is refused by Entity Framework because it
            ' alters the entity key.
            If _IDSUBUNIDADADMINISTRATIVA <> value Then
                ReportPropertyChanging("IDSUBUNIDADADMINISTRATIVA")
                _IDSUBUNIDADADMINISTRATIVA = StructuralObject.SetValidValue(value, "IDSUBUNIDADADMINISTRATIVA")
                ReportPropertyChanged("IDSUBUNIDADADMINISTRATIVA")
            End If
        End Set
    End Property
    Private _IDSUBUNIDADADMINISTRATIVA As Global.System.Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDUNIDADADMINISTRATIVA() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _IDUNIDADADMINISTRATIVA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            ' Nothing is valid and stays distinct from 0. Like the other non-key setters, this one
            ' reports even when the value is unchanged.
            ReportPropertyChanging("IDUNIDADADMINISTRATIVA")
            _IDUNIDADADMINISTRATIVA = StructuralObject.SetValidValue(value, "IDUNIDADADMINISTRATIVA")
            ReportPropertyChanged("IDUNIDADADMINISTRATIVA")
        End Set
    End Property
    Private _IDUNIDADADMINISTRATIVA As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NOMBRE() As Global.System.String
        Get
            Return _NOMBRE
        End Get
        Set(ByVal value As Global.System.String)
            ReportPropertyChanging("NOMBRE")
            ' True marks NOMBRE as nullable for SetValidValue, so Nothing is stored without error.
            _NOMBRE = StructuralObject.SetValidValue(value, True, "NOMBRE")
            ReportPropertyChanged("NOMBRE")
        End Set
    End Property
    Private _NOMBRE As Global.System.String

    ''' <summary>
    ''' Hidden from XML and SOAP serialization but included for DataContractSerializer. The
    ''' association name, with its "Model." prefix, and the role name in the accessors must match
    ''' this attribute, or the lookups fail at run time.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "PUESTOS_FK9", "PUESTOS")>
    Public Property PUESTOS() As EntityCollection(Of PUESTOS)
        Get
            ' Returns the collection the RelationshipManager keeps for this association, so Add
            ' and Remove on it change which PUESTOS relate to this entity.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK9", "PUESTOS")
        End Get
        Set(ByVal value As EntityCollection(Of PUESTOS))
            ' A Nothing assignment is ignored. A non-null collection is handed to
            ' InitializeRelatedCollection, which is how a collection supplied from outside, such
            ' as by a serializer, is bound to this entity.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK9", "PUESTOS", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK_8", "RPT_DESCRIP")>
    Public Property RPT_DESCRIP() As EntityCollection(Of RPT_DESCRIP)
        Get
            ' Same pattern as PUESTOS, using the RPT_DESCRIP_FK_8 association.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK_8", "RPT_DESCRIP")
        End Get
        Set(ByVal value As EntityCollection(Of RPT_DESCRIP))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK_8", "RPT_DESCRIP", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK_7", "VIDA_ADMINISTRATIVA")>
    Public Property VIDA_ADMINISTRATIVA() As EntityCollection(Of VIDA_ADMINISTRATIVA)
        Get
            ' Same pattern again, using the VIDA_ADMINISTRATIVA_FK_7 association.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_7", "VIDA_ADMINISTRATIVA")
        End Get
        Set(ByVal value As EntityCollection(Of VIDA_ADMINISTRATIVA))
            ' Ignores Nothing, as the other collection setters do.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_7", "VIDA_ADMINISTRATIVA", value)
            End If
        End Set
    End Property

End Class
