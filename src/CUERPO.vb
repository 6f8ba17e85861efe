' Entity Framework object-context entity for the model's CUERPO set, built on the same pattern.
' Private fields hold the scalar columns, setters wrap StructuralObject.SetValidValue in change
' notifications, and navigation properties delegate to the base RelationshipManager. It links to a
' single GRUPO through CUERPO_FK1 and to collections of PERSONAS and RPT_DESCRIP. Two different
' associations connect it to RPT_DESCRIP.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityType(NamespaceName:="Model", Name:="CUERPO")>
<DataContract(IsReference:=True)>
Partial Public Class CUERPO
    Inherits EntityObject

    Private _IDCUERPO As Integer
    Private _CUERPO1 As String
    Private _DESCRIPCION As String
    Private _ACTIVO As Boolean
    Private _GRUPO_ASOCIADO As Nullable(Of Integer)
    ''' <summary>
    ''' MIN_GRADO and MAX_GRADO are stored independently, and nothing in this class checks one
    ''' against the other.
    ''' </summary>
    Private _MIN_GRADO As Nullable(Of Integer)
    Private _MAX_GRADO As Nullable(Of Integer)
    Private _IDGRUPO As Nullable(Of Integer)

    ''' <summary>
    ''' Sets the key and ACTIVO, the only IsNullable:=False scalars; everything else stays Nothing.
    ''' An id of 0 fails the guard in IDCUERPO, so the key keeps its default and no change events
    ''' fire for it.
    ''' </summary>
    Public Shared Function CreateCUERPO(iDCUERPO As Integer, aCTIVO As Boolean) As CUERPO
        Dim e As New CUERPO()
        e.IDCUERPO = iDCUERPO
        e.ACTIVO = aCTIVO
        Return e
    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property IDCUERPO As Integer
        Get
            Return _IDCUERPO
        End Get
        Set(value As Integer)
            ' The guard keeps a same-value assignment from reporting a key change to the tracker.
            If (_IDCUERPO <> value) Then
                ReportPropertyChanging("IDCUERPO")
                _IDCUERPO = StructuralObject.SetValidValue(value, "IDCUERPO")
                ReportPropertyChanged("IDCUERPO")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CUERPO1 As String
        Get
            Return _CUERPO1
        End Get
        Set(value As String)
            ' Like the other string setters, this reports even an unchanged value and accepts
            ' Nothing through the True flag passed to SetValidValue.
            ReportPropertyChanging("CUERPO1")
            _CUERPO1 = StructuralObject.SetValidValue(value, True, "CUERPO1")
            ReportPropertyChanged("CUERPO1")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DESCRIPCION As String
        Get
            Return _DESCRIPCION
        End Get
        Set(value As String)
            ReportPropertyChanging("DESCRIPCION")
            _DESCRIPCION = StructuralObject.SetValidValue(value, True, "DESCRIPCION")
            ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ACTIVO As Boolean
        Get
            Return _ACTIVO
        End Get
        Set(value As Boolean)
            ' A new instance not built by the factory reads False here until it is set.
            ReportPropertyChanging("ACTIVO")
            _ACTIVO = StructuralObject.SetValidValue(value, "ACTIVO")
            ReportPropertyChanged("ACTIVO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property GRUPO_ASOCIADO As Nullable(Of Integer)
        Get
            Return _GRUPO_ASOCIADO
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("GRUPO_ASOCIADO")
            _GRUPO_ASOCIADO = StructuralObject.SetValidValue(value, "GRUPO_ASOCIADO")
            ReportPropertyChanged("GRUPO_ASOCIADO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property MIN_GRADO As Nullable(Of Integer)
        Get
            Return _MIN_GRADO
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("MIN_GRADO")
            _MIN_GRADO = StructuralObject.SetValidValue(value, "MIN_GRADO")
            ReportPropertyChanged("MIN_GRADO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property MAX_GRADO As Nullable(Of Integer)
        Get
            Return _MAX_GRADO
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("MAX_GRADO")
            _MAX_GRADO = StructuralObject.SetValidValue(value, "MAX_GRADO")
            ReportPropertyChanged("MAX_GRADO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDGRUPO As Nullable(Of Integer)
        Get
            Return _IDGRUPO
        End Get
        Set(value As Nullable(Of Integer))
            ' Stored independently of the GRUPO reference below; this class copies nothing between
            ' them.
            ReportPropertyChanging("IDGRUPO")
            _IDGRUPO = StructuralObject.SetValidValue(value, "IDGRUPO")
            ReportPropertyChanged("IDGRUPO")
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "CUERPO_FK1", "GRUPO")>
    Public Property GRUPO As GRUPO
        Get
            ' Value comes from the EntityReference for CUERPO_FK1 and is Nothing until the
            ' reference is loaded or set. Assigning Nothing in the setter removes the
            ' relationship.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.CUERPO_FK1", "GRUPO").Value
        End Get
        Set(value As GRUPO)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.CUERPO_FK1", "GRUPO").Value = value
        End Set
    End Property

    <ComponentModel.Browsable(False)>
    <DataMember()>
    Public Property GRUPOReference As EntityReference(Of GRUPO)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.CUERPO_FK1", "GRUPO")
        End Get
        Set(value As EntityReference(Of GRUPO))
            ' A Nothing value is skipped, leaving the current reference bound to the association.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of GRUPO)("Model.CUERPO_FK1", "GRUPO", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_24", "PERSONAS")>
    Public Property PERSONAS As EntityCollection(Of PERSONAS)
        Get
            ' Live collection for PERSONAS_FK_24; changes to it change the relationships. The
            ' setter binds only a non-Nothing collection.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_24", "PERSONAS")
        End Get
        Set(value As EntityCollection(Of PERSONAS))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_24", "PERSONAS", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "RPT_DESCRIP_FK_4", "RPT_DESCRIP")>
    Public Property RPT_DESCRIP As EntityCollection(Of RPT_DESCRIP)
        Get
            ' Collection of RPT_DESCRIP rows related through association RPT_DESCRIP_FK_4.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK_4", "RPT_DESCRIP")
        End Get
        Set(value As EntityCollection(Of RPT_DESCRIP))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK_4", "RPT_DESCRIP", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "RPT_DESCRIP_FK2", "RPT_DESCRIP")>
    Public Property RPT_DESCRIP1 As EntityCollection(Of RPT_DESCRIP)
        Get
            ' Second collection of the same entity type, bound to RPT_DESCRIP_FK2 rather than
            ' RPT_DESCRIP_FK_4. The two hold separate relationships, so entries added to one do
            ' not appear in the other.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK2", "RPT_DESCRIP")
        End Get
        Set(value As EntityCollection(Of RPT_DESCRIP))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK2", "RPT_DESCRIP", value)
            End If
        End Set
    End Property

End Class
