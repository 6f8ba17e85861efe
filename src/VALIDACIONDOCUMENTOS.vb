' Maps one row of validation-documents data to an Entity Framework entity object with an integer
' key, a nullable document-type id, and nullable file-path, hash and CSV strings, plus a link to
' an ENUMERACIONES entity. Each scalar setter wraps its assignment in ReportPropertyChanging and
' ReportPropertyChanged so the EntityObject base can record the change for its object context. The
' ENUMERACIONES property and ENUMERACIONESReference both go through the RelationshipManager with
' the same relationship name and target role, so they read and write the same association.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' DataContract with IsReference set to True makes the data contract serializer keep object
''' identity, so graphs that loop back through navigation properties can be serialized.
''' </summary>
<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="VALIDACIONDOCUMENTOS")> _
<DataContractAttribute(IsReference:=True)> _
Public Class VALIDACIONDOCUMENTOS
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new VALIDACIONDOCUMENTOS object.
    ''' </summary>
    ''' <param name="iDVALIDACIONDOCUMENTO">Initial value of the IDVALIDACIONDOCUMENTO property.</param>
    Public Shared Function CreateVALIDACIONDOCUMENTOS(ByVal iDVALIDACIONDOCUMENTO As Global.System.Int32) As VALIDACIONDOCUMENTOS
        ' Only the key is set here; every other scalar stays Nothing and no related ENUMERACIONES
        ' is attached until assigned.
        Dim validacion As New VALIDACIONDOCUMENTOS()
        validacion.IDVALIDACIONDOCUMENTO = iDVALIDACIONDOCUMENTO
        Return validacion
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' There are no comments for Property IDVALIDACIONDOCUMENTO in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property IDVALIDACIONDOCUMENTO() As Global.System.Int32
        Get
            Return _IDVALIDACIONDOCUMENTO
        End Get
        Set(ByVal value As Global.System.Int32)
            ' The key setter does nothing when the value is unchanged, so assigning the same id
            ' raises no change notifications.
            If Not (_IDVALIDACIONDOCUMENTO = value) Then
                ReportPropertyChanging("IDVALIDACIONDOCUMENTO")
                ' For a non-nullable Int32 the value comes back as given.
                _IDVALIDACIONDOCUMENTO = StructuralObject.SetValidValue(value, "IDVALIDACIONDOCUMENTO")
                ReportPropertyChanged("IDVALIDACIONDOCUMENTO")
            End If
        End Set
    End Property
    Private _IDVALIDACIONDOCUMENTO As Global.System.Int32

    ''' <summary>
    ''' There are no comments for Property IDTIPODOCUMENTO in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property IDTIPODOCUMENTO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _IDTIPODOCUMENTO
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            ' Unlike the key, this setter raises both notifications on every assignment, even one
            ' that repeats the current value.
            ReportPropertyChanging("IDTIPODOCUMENTO")
            _IDTIPODOCUMENTO = StructuralObject.SetValidValue(value, "IDTIPODOCUMENTO")
            ReportPropertyChanged("IDTIPODOCUMENTO")
        End Set
    End Property
    Private _IDTIPODOCUMENTO As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' There are no comments for Property RUTAFICHERO in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property RUTAFICHERO() As Global.System.String
        Get
            Return _RUTAFICHERO
        End Get
        Set(ByVal value As Global.System.String)
            ReportPropertyChanging("RUTAFICHERO")
            ' The True argument declares the column nullable, so Nothing is stored as is; with
            ' False, SetValidValue would throw on Nothing.
            _RUTAFICHERO = StructuralObject.SetValidValue(value, True, "RUTAFICHERO")
            ReportPropertyChanged("RUTAFICHERO")
        End Set
    End Property
    Private _RUTAFICHERO As Global.System.String

    ''' <summary>
    ''' There are no comments for Property HASHFICHERO in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property HASHFICHERO() As Global.System.String
        Get
            Return _HASHFICHERO
        End Get
        Set(ByVal value As Global.System.String)
            ReportPropertyChanging("HASHFICHERO")
            ' Same nullable string handling as RUTAFICHERO; the value is stored exactly as given.
            _HASHFICHERO = StructuralObject.SetValidValue(value, True, "HASHFICHERO")
            ReportPropertyChanged("HASHFICHERO")
        End Set
    End Property
    Private _HASHFICHERO As Global.System.String

    ''' <summary>
    ''' There are no comments for Property CSV in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CSV() As Global.System.String
        Get
            Return _CSV
        End Get
        Set(ByVal value As Global.System.String)
            ReportPropertyChanging("CSV")
            ' Same nullable string handling; an empty string and Nothing are kept as distinct
            ' values.
            _CSV = StructuralObject.SetValidValue(value, True, "CSV")
            ReportPropertyChanged("CSV")
        End Set
    End Property
    Private _CSV As Global.System.String

#End Region
#Region "Navigation Properties"

    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("Model", "VALIDACIONDOCUMENTOS_FK1", "ENUMERACIONES")> _
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            ' Value is Nothing when no related ENUMERACIONES is attached or loaded, so callers
            ' must check it before use.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.VALIDACIONDOCUMENTOS_FK1", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            ' Assigning here changes the association itself; assigning Nothing clears it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.VALIDACIONDOCUMENTOS_FK1", "ENUMERACIONES").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property ENUMERACIONESReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
        Get
            ' Returns the EntityReference object rather than the entity, which lets callers check
            ' IsLoaded or call Load to fetch the related row.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.VALIDACIONDOCUMENTOS_FK1", "ENUMERACIONES")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES))
            ' A Nothing value is ignored, which leaves any existing reference in place; a
            ' non-Nothing value is handed to InitializeRelatedReference to become this entity's
            ' reference for the relationship.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.VALIDACIONDOCUMENTOS_FK1", "ENUMERACIONES", value)
            End If
        End Set
    End Property

#End Region

End Class
