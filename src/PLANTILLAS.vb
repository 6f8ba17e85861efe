' Maps one row of PLANTILLAS onto an Entity Framework ObjectContext entity. Private backing fields
' sit behind setters that notify the change tracker, and navigation properties go to the
' RelationshipManager on each access instead of holding references. There are four single-valued
' links: two to ENUMERACIONES through different relationships, one to FICHEROS and one to
' PERMISOS. A collection holds the related RETENCIONJUDICIAL rows. CreatePLANTILLAS builds an
' instance whose non-nullable columns are set.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True makes the data-contract serializer write each object once and refer back to
''' it, so a graph that reaches this entity again through its collection or references serializes
''' without repeating it. The EdmEntityType namespace and name must match the model.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="PLANTILLAS")>
<DataContractAttribute(IsReference:=True)>
Public Class PLANTILLAS
    Inherits EntityObject
    ''' <summary>
    ''' Sets exactly the members marked IsNullable:=False: the key and the two Boolean flags. Every
    ''' nullable column stays Nothing and every navigation stays empty until the caller sets it.
    ''' </summary>
    Public Shared Function CreatePLANTILLAS(iDPLANTILLA As Integer, oCULTA As Boolean, tIPOLISTADO As Boolean) As PLANTILLAS
        Dim plantilla As New PLANTILLAS()
        plantilla.IDPLANTILLA = iDPLANTILLA
        plantilla.OCULTA = oCULTA
        plantilla.TIPOLISTADO = tIPOLISTADO
        Return plantilla
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDPLANTILLA() As Integer
        Get
            Return Me._IDPLANTILLA
        End Get
        Set(value As Integer)
            ' Compares first, so re-assigning the current key raises no notifications. This keeps
            ' same-value writes away from the change tracker, which rejects real key changes on an
            ' attached entity.
            If (Me._IDPLANTILLA <> value) Then
                Me.ReportPropertyChanging("IDPLANTILLA")
                Me._IDPLANTILLA = StructuralObject.SetValidValue(value, "IDPLANTILLA")
                Me.ReportPropertyChanged("IDPLANTILLA")
            End If
        End Set
    End Property
    Private _IDPLANTILLA As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CODIGO() As String
        Get
            Return Me._CODIGO
        End Get
        Set(value As String)
            ' Every non-key setter, this one included, notifies on each assignment even when the
            ' value is unchanged.
            Me.ReportPropertyChanging("CODIGO")
            ' The True argument lets SetValidValue accept Nothing, matching IsNullable:=True; with
            ' False, a Nothing assignment would throw.
            Me._CODIGO = StructuralObject.SetValidValue(value, True, "CODIGO")
            Me.ReportPropertyChanged("CODIGO")
        End Set
    End Property
    Private _CODIGO As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DESCRIPCION() As String
        Get
            Return Me._DESCRIPCION
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("DESCRIPCION")
            Me._DESCRIPCION = StructuralObject.SetValidValue(value, True, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDTIPO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDTIPO
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("IDTIPO")
            ' Nothing in this class links IDTIPO, IDGRUPO, IDPERMISO or IDFICHERO to the
            ' navigation properties below; the scalars and the navigations are set independently.
            Me._IDTIPO = StructuralObject.SetValidValue(value, "IDTIPO")
            Me.ReportPropertyChanged("IDTIPO")
        End Set
    End Property
    Private _IDTIPO As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property OBSERVACIONES() As String
        Get
            Return Me._OBSERVACIONES
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("OBSERVACIONES")
            Me._OBSERVACIONES = StructuralObject.SetValidValue(value, True, "OBSERVACIONES")
            Me.ReportPropertyChanged("OBSERVACIONES")
        End Set
    End Property
    Private _OBSERVACIONES As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDGRUPO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDGRUPO
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("IDGRUPO")
            Me._IDGRUPO = StructuralObject.SetValidValue(value, "IDGRUPO")
            Me.ReportPropertyChanged("IDGRUPO")
        End Set
    End Property
    Private _IDGRUPO As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property OCULTA() As Boolean
        Get
            Return Me._OCULTA
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("OCULTA")
            ' For a non-nullable Boolean, SetValidValue passes the value through, so both True and
            ' False are accepted.
            Me._OCULTA = StructuralObject.SetValidValue(value, "OCULTA")
            Me.ReportPropertyChanged("OCULTA")
        End Set
    End Property
    Private _OCULTA As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TIPOLISTADO() As Boolean
        Get
            Return Me._TIPOLISTADO
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("TIPOLISTADO")
            Me._TIPOLISTADO = StructuralObject.SetValidValue(value, "TIPOLISTADO")
            Me.ReportPropertyChanged("TIPOLISTADO")
        End Set
    End Property
    Private _TIPOLISTADO As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDPERMISO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDPERMISO
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("IDPERMISO")
            ' IDPERMISO is a plain nullable column here; changing it does not change what PERMISOS
            ' returns.
            Me._IDPERMISO = StructuralObject.SetValidValue(value, "IDPERMISO")
            Me.ReportPropertyChanged("IDPERMISO")
        End Set
    End Property
    Private _IDPERMISO As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDFICHERO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDFICHERO
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("IDFICHERO")
            Me._IDFICHERO = StructuralObject.SetValidValue(value, "IDFICHERO")
            Me.ReportPropertyChanged("IDFICHERO")
        End Set
    End Property
    Private _IDFICHERO As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PLANTILLAS_FK_02", "ENUMERACIONES")>
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            ' Reads the reference of relationship Model.PLANTILLAS_FK_02, role ENUMERACIONES, and
            ' returns its Value, which is Nothing when nothing is attached or loaded. XmlIgnore
            ' and SoapIgnore keep it out of XML and SOAP output, while DataMember keeps it in
            ' data-contract output.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PLANTILLAS_FK_02", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PLANTILLAS_FK_02", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            ' Gives the EntityReference itself for Load, IsLoaded or EntityKey checks; a Nothing
            ' assignment to it is ignored.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PLANTILLAS_FK_02", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PLANTILLAS_FK_02", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PLANTILLAS_FK_04", "ENUMERACIONES")>
    Public Property ENUMERACIONES1() As ENUMERACIONES
        Get
            ' This property has the same target type and role name as ENUMERACIONES; only the
            ' relationship name Model.PLANTILLAS_FK_04 tells them apart. If that string were
            ' changed to FK_02, both properties would read and write the same link.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PLANTILLAS_FK_04", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PLANTILLAS_FK_04", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ENUMERACIONES1Reference() As EntityReference(Of ENUMERACIONES)
        Get
            ' The reference behind ENUMERACIONES1 also uses Model.PLANTILLAS_FK_04, so it stays
            ' separate from ENUMERACIONESReference.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PLANTILLAS_FK_04", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If (value IsNot Nothing) Then
                ' Nothing is ignored; a non-null value is installed, as the data-contract
                ' serializer does when it reads this DataMember back.
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PLANTILLAS_FK_04", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PLANTILLAS_FK_01", "FICHEROS")>
    Public Property FICHEROS() As FICHEROS
        Get
            ' Same reference pattern over relationship Model.PLANTILLAS_FK_01 and role FICHEROS.
            ' Assigning Nothing in the setter below removes the link.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.PLANTILLAS_FK_01", "FICHEROS").Value
        End Get
        Set(value As FICHEROS)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.PLANTILLAS_FK_01", "FICHEROS").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property FICHEROSReference() As EntityReference(Of FICHEROS)
        Get
            ' EntityReference behind FICHEROS, hidden from designers by Browsable(False).
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.PLANTILLAS_FK_01", "FICHEROS")
        End Get
        Set(value As EntityReference(Of FICHEROS))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FICHEROS)("Model.PLANTILLAS_FK_01", "FICHEROS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PLANTILLAS_FK_03", "PERMISOS")>
    Public Property PERMISOS() As PERMISOS
        Get
            ' Same reference pattern over relationship Model.PLANTILLAS_FK_03 and role PERMISOS.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERMISOS)("Model.PLANTILLAS_FK_03", "PERMISOS").Value
        End Get
        Set(value As PERMISOS)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERMISOS)("Model.PLANTILLAS_FK_03", "PERMISOS").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property PERMISOSReference() As EntityReference(Of PERMISOS)
        Get
            ' EntityReference behind PERMISOS; its setter skips Nothing, like the other Reference
            ' setters.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERMISOS)("Model.PLANTILLAS_FK_03", "PERMISOS")
        End Get
        Set(value As EntityReference(Of PERMISOS))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERMISOS)("Model.PLANTILLAS_FK_03", "PERMISOS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "RETENCIONJUDICIAL_FK_02", "RETENCIONJUDICIAL")>
    Public Property RETENCIONJUDICIAL() As EntityCollection(Of RETENCIONJUDICIAL)
        Get
            ' Returns the EntityCollection the relationship manager keeps for
            ' Model.RETENCIONJUDICIAL_FK_02. The RelationshipManager supplies a collection object
            ' rather than Nothing. It holds only the related rows loaded into the context so far,
            ' so an empty collection does not show that the database has none.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RETENCIONJUDICIAL)("Model.RETENCIONJUDICIAL_FK_02", "RETENCIONJUDICIAL")
        End Get
        Set(value As EntityCollection(Of RETENCIONJUDICIAL))
            ' Nothing is ignored; otherwise InitializeRelatedCollection installs the given
            ' collection, which the data-contract serializer relies on when restoring this
            ' DataMember. Items are added and removed through the collection's Add and Remove, not
            ' through this setter.
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RETENCIONJUDICIAL)("Model.RETENCIONJUDICIAL_FK_02", "RETENCIONJUDICIAL", value)
            End If
        End Set
    End Property

End Class
