' Defines an Entity Framework object-context entity. Its scalar properties hold one row of the
' "RPT_DESCRIP" type in the model named "Model", and its navigation properties reach related
' ADSCRIPCION, CUERPO, ENUMERACIONES, GRUPO, NIVEL, PROVISION, RPT, UNIDADADMINISTRATIVA,
' SUBUNIDADADMINISTRATIVA and PUESTOS entities. Each scalar setter writes its backing field
' through StructuralObject.SetValidValue between ReportPropertyChanging and ReportPropertyChanged,
' so the context's change tracker sees the edit. Navigation properties keep no fields of their
' own; they read and write through the RelationshipManager, using association and role strings
' that must match the model metadata. CreateRPT_DESCRIP fills the key and the four non-nullable
' flags, and leaves every other property at its default until it is set or loaded.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' EdmEntityTypeAttribute ties the class to the conceptual type "RPT_DESCRIP" in namespace "Model",
''' and the object context uses that link to map query results onto it, so both strings must match
''' the model. DataContract with IsReference True makes the data-contract serializer write each
''' instance once and refer back to it afterwards. A graph whose related entities point back to this
''' one therefore serializes without endless recursion. Serializable also opens the type to
''' formatters that use that attribute.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="RPT_DESCRIP")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class RPT_DESCRIP
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    ''' Crear un nuevo objeto RPT_DESCRIP.
    '''</summary>
    '''<param name="iDRPTDES">Valor inicial de la propiedad IDRPTDES.</param>
    '''<param name="vIRTUAL">Valor inicial de la propiedad VIRTUAL.</param>
    '''<param name="vIRTUALAC">Valor inicial de la propiedad VIRTUALAC.</param>
    '''<param name="vIRTUALAC2">Valor inicial de la propiedad VIRTUALAC2.</param>
    '''<param name="vIRTUALOTRO">Valor inicial de la propiedad VIRTUALOTRO.</param>
    Public Shared Function CreateRPT_DESCRIP(iDRPTDES As Integer, vIRTUAL As Boolean, vIRTUALAC As Boolean, vIRTUALAC2 As Boolean, vIRTUALOTRO As Boolean) As RPT_DESCRIP
        ' The new instance is detached, with every field at its default. Nothing is tracked until
        ' the caller adds or attaches it to a context, so the assignments below cause no database
        ' work.
        Dim entidad As New RPT_DESCRIP()
        ' The key backing field starts at 0. Passing iDRPTDES = 0 makes the guard in the key
        ' setter skip the assignment, which leaves the same stored value. A non-zero value, such
        ' as 15, goes through the change reports and SetValidValue and is stored.
        entidad.IDRPTDES = iDRPTDES
        ' Only the four Boolean flags are taken as parameters besides the key, because they are
        ' the non-nullable scalars. Every other scalar, nullable or string, stays Nothing and must
        ' be set afterwards if the row needs it.
        entidad.VIRTUAL = vIRTUAL
        entidad.VIRTUALAC = vIRTUALAC
        entidad.VIRTUALAC2 = vIRTUALAC2
        entidad.VIRTUALOTRO = vIRTUALOTRO
        ' The returned object belongs to no context. The caller must add it to the entity set, or
        ' attach it, before SaveChanges can insert it.
        Return entidad
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Entity key of the type: EntityKeyProperty True and IsNullable False mean each instance
    ''' carries a value that the context uses to identify the row. Two instances with the same
    ''' IDRPTDES cannot both be attached to one context.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDRPTDES As Integer
        Get
            ' Getters never touch the change tracker. They return the backing field, which
            ' reflects an unsaved edit as soon as a setter has run.
            Return _IDRPTDES
        End Get
        Set(value As Integer)
            ' Only the key setter compares before reporting. Assigning the value the key already
            ' holds raises no change reports at all, so code that sets the same id again does not
            ' look like a key edit to the change tracker.
            If _IDRPTDES <> value Then
                ' The Changing report must come before the field write and the Changed report
                ' after it. The tracker keeps the original value on the first call and records the
                ' member as modified on the second. A field write outside this pair would be
                ' invisible to SaveChanges.
                ReportPropertyChanging("IDRPTDES")
                ' For an Integer, SetValidValue returns the value as given, since a value type
                ' cannot be Nothing. The property name is passed so that any error it raises names
                ' this member.
                _IDRPTDES = StructuralObject.SetValidValue(value, "IDRPTDES")
                ReportPropertyChanged("IDRPTDES")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the key. Code inside the class that writes it directly bypasses both the
    ''' change reports and the equality guard.
    ''' </summary>
    Private _IDRPTDES As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDRPT As Nullable(Of Integer)
        Get
            Return _IDRPT
        End Get
        Set(value As Nullable(Of Integer))
            ' Unlike the key, this setter and every non-key setter after it has no equality check.
            ' Each assignment is reported to the change tracker, even one that repeats the current
            ' value, such as setting 7 over a loaded 7.
            ReportPropertyChanging("IDRPT")
            ' IsNullable True makes Nothing a valid value here. Assigning Nothing stores an empty
            ' Nullable and is reported like any other change.
            _IDRPT = StructuralObject.SetValidValue(value, "IDRPT")
            ReportPropertyChanged("IDRPT")
        End Set
    End Property
    Private _IDRPT As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DENOMINACION As String
        Get
            Return _DENOMINACION
        End Get
        Set(value As String)
            ReportPropertyChanging("DENOMINACION")
            ' The True argument tells SetValidValue that a Nothing string is allowed. With False
            ' it would throw a ConstraintException for Nothing. No length or format check is made
            ' anywhere in this class.
            _DENOMINACION = StructuralObject.SetValidValue(value, True, "DENOMINACION")
            ReportPropertyChanged("DENOMINACION")
        End Set
    End Property
    Private _DENOMINACION As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ADSCRIPCION As Nullable(Of Integer)
        Get
            Return _ADSCRIPCION
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ADSCRIPCION")
            _ADSCRIPCION = StructuralObject.SetValidValue(value, "ADSCRIPCION")
            ReportPropertyChanged("ADSCRIPCION")
        End Set
    End Property
    Private _ADSCRIPCION As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property GRUPO1 As Nullable(Of Integer)
        Get
            Return _GRUPO1
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("GRUPO1")
            ' Every nullable Integer setter in this class repeats the pattern of IDRPT: no range
            ' check, no equality guard, and Nothing accepted.
            _GRUPO1 = StructuralObject.SetValidValue(value, "GRUPO1")
            ReportPropertyChanged("GRUPO1")
        End Set
    End Property
    Private _GRUPO1 As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CUERPO1 As Nullable(Of Integer)
        Get
            Return _CUERPO1
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("CUERPO1")
            _CUERPO1 = StructuralObject.SetValidValue(value, "CUERPO1")
            ReportPropertyChanged("CUERPO1")
        End Set
    End Property
    Private _CUERPO1 As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDNIVEL_RPT As Nullable(Of Integer)
        Get
            Return _IDNIVEL_RPT
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDNIVEL_RPT")
            _IDNIVEL_RPT = StructuralObject.SetValidValue(value, "IDNIVEL_RPT")
            ReportPropertyChanged("IDNIVEL_RPT")
        End Set
    End Property
    Private _IDNIVEL_RPT As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PROVISION As Nullable(Of Integer)
        Get
            Return _PROVISION
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("PROVISION")
            _PROVISION = StructuralObject.SetValidValue(value, "PROVISION")
            ReportPropertyChanged("PROVISION")
        End Set
    End Property
    Private _PROVISION As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CARACTERISTICAS As String
        Get
            Return _CARACTERISTICAS
        End Get
        Set(value As String)
            ReportPropertyChanging("CARACTERISTICAS")
            _CARACTERISTICAS = StructuralObject.SetValidValue(value, True, "CARACTERISTICAS")
            ReportPropertyChanged("CARACTERISTICAS")
        End Set
    End Property
    Private _CARACTERISTICAS As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property REQUISITOS As String
        Get
            Return _REQUISITOS
        End Get
        Set(value As String)
            ReportPropertyChanging("REQUISITOS")
            _REQUISITOS = StructuralObject.SetValidValue(value, True, "REQUISITOS")
            ReportPropertyChanged("REQUISITOS")
        End Set
    End Property
    Private _REQUISITOS As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PLAZAS As Nullable(Of Integer)
        Get
            Return _PLAZAS
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("PLAZAS")
            _PLAZAS = StructuralObject.SetValidValue(value, "PLAZAS")
            ReportPropertyChanged("PLAZAS")
        End Set
    End Property
    Private _PLAZAS As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CODIGO As String
        Get
            Return _CODIGO
        End Get
        Set(value As String)
            ReportPropertyChanging("CODIGO")
            _CODIGO = StructuralObject.SetValidValue(value, True, "CODIGO")
            ReportPropertyChanged("CODIGO")
        End Set
    End Property
    Private _CODIGO As String

    ''' <summary>
    ''' ESPECIFICO is the only Decimal property in the class. Precision and scale are not checked
    ''' here; they belong to the model and the database column.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ESPECIFICO As Nullable(Of Decimal)
        Get
            Return _ESPECIFICO
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("ESPECIFICO")
            ' The Nullable(Of Decimal) overload of SetValidValue returns the value unchanged,
            ' Nothing included.
            _ESPECIFICO = StructuralObject.SetValidValue(value, "ESPECIFICO")
            ReportPropertyChanged("ESPECIFICO")
        End Set
    End Property
    Private _ESPECIFICO As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property GRUPO2 As Nullable(Of Integer)
        Get
            Return _GRUPO2
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("GRUPO2")
            _GRUPO2 = StructuralObject.SetValidValue(value, "GRUPO2")
            ReportPropertyChanged("GRUPO2")
        End Set
    End Property
    Private _GRUPO2 As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CUERPO2 As Nullable(Of Integer)
        Get
            Return _CUERPO2
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("CUERPO2")
            _CUERPO2 = StructuralObject.SetValidValue(value, "CUERPO2")
            ReportPropertyChanged("CUERPO2")
        End Set
    End Property
    Private _CUERPO2 As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EXPERIENCIA As String
        Get
            Return _EXPERIENCIA
        End Get
        Set(value As String)
            ReportPropertyChanging("EXPERIENCIA")
            _EXPERIENCIA = StructuralObject.SetValidValue(value, True, "EXPERIENCIA")
            ReportPropertyChanged("EXPERIENCIA")
        End Set
    End Property
    Private _EXPERIENCIA As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TITULO_ESPECIF As String
        Get
            Return _TITULO_ESPECIF
        End Get
        Set(value As String)
            ReportPropertyChanging("TITULO_ESPECIF")
            _TITULO_ESPECIF = StructuralObject.SetValidValue(value, True, "TITULO_ESPECIF")
            ReportPropertyChanged("TITULO_ESPECIF")
        End Set
    End Property
    Private _TITULO_ESPECIF As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDUNIDADADMINISTRATIVA As Nullable(Of Integer)
        Get
            Return _IDUNIDADADMINISTRATIVA
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDUNIDADADMINISTRATIVA")
            _IDUNIDADADMINISTRATIVA = StructuralObject.SetValidValue(value, "IDUNIDADADMINISTRATIVA")
            ReportPropertyChanged("IDUNIDADADMINISTRATIVA")
        End Set
    End Property
    Private _IDUNIDADADMINISTRATIVA As Nullable(Of Integer)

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
    Private _ORDEN As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property GRUPOC As String
        Get
            Return _GRUPOC
        End Get
        Set(value As String)
            ReportPropertyChanging("GRUPOC")
            _GRUPOC = StructuralObject.SetValidValue(value, True, "GRUPOC")
            ReportPropertyChanged("GRUPOC")
        End Set
    End Property
    Private _GRUPOC As String

    ''' <summary>
    ''' IsNullable False matches the plain Boolean type. The field can never be Nothing, and a row
    ''' saved without setting it stores False.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property VIRTUAL As Boolean
        Get
            Return _VIRTUAL
        End Get
        Set(value As Boolean)
            ' With no equality guard, setting False over a freshly loaded False still reports a
            ' modification.
            ReportPropertyChanging("VIRTUAL")
            _VIRTUAL = StructuralObject.SetValidValue(value, "VIRTUAL")
            ReportPropertyChanged("VIRTUAL")
        End Set
    End Property
    Private _VIRTUAL As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property OBSERVACIONES As String
        Get
            Return _OBSERVACIONES
        End Get
        Set(value As String)
            ReportPropertyChanging("OBSERVACIONES")
            _OBSERVACIONES = StructuralObject.SetValidValue(value, True, "OBSERVACIONES")
            ReportPropertyChanged("OBSERVACIONES")
        End Set
    End Property
    Private _OBSERVACIONES As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDSUBUNIDADADMINISTRATIVA As Nullable(Of Integer)
        Get
            Return _IDSUBUNIDADADMINISTRATIVA
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDSUBUNIDADADMINISTRATIVA")
            _IDSUBUNIDADADMINISTRATIVA = StructuralObject.SetValidValue(value, "IDSUBUNIDADADMINISTRATIVA")
            ReportPropertyChanged("IDSUBUNIDADADMINISTRATIVA")
        End Set
    End Property
    Private _IDSUBUNIDADADMINISTRATIVA As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDTIPOVIRTUAL As Nullable(Of Integer)
        Get
            Return _IDTIPOVIRTUAL
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDTIPOVIRTUAL")
            _IDTIPOVIRTUAL = StructuralObject.SetValidValue(value, "IDTIPOVIRTUAL")
            ReportPropertyChanged("IDTIPOVIRTUAL")
        End Set
    End Property
    Private _IDTIPOVIRTUAL As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DEPARTAMENTO As String
        Get
            Return _DEPARTAMENTO
        End Get
        Set(value As String)
            ReportPropertyChanging("DEPARTAMENTO")
            _DEPARTAMENTO = StructuralObject.SetValidValue(value, True, "DEPARTAMENTO")
            ReportPropertyChanged("DEPARTAMENTO")
        End Set
    End Property
    Private _DEPARTAMENTO As String

    ''' <summary>
    ''' VIRTUALAC, VIRTUALAC2 and VIRTUALOTRO follow the same non-nullable pattern as VIRTUAL and
    ''' are independent fields. Nothing in this class keeps them consistent with each other or with
    ''' IDTIPOVIRTUAL.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property VIRTUALAC As Boolean
        Get
            Return _VIRTUALAC
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("VIRTUALAC")
            _VIRTUALAC = StructuralObject.SetValidValue(value, "VIRTUALAC")
            ReportPropertyChanged("VIRTUALAC")
        End Set
    End Property
    Private _VIRTUALAC As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property VIRTUALAC2 As Boolean
        Get
            Return _VIRTUALAC2
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("VIRTUALAC2")
            _VIRTUALAC2 = StructuralObject.SetValidValue(value, "VIRTUALAC2")
            ReportPropertyChanged("VIRTUALAC2")
        End Set
    End Property
    Private _VIRTUALAC2 As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property VIRTUALOTRO As Boolean
        Get
            Return _VIRTUALOTRO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("VIRTUALOTRO")
            _VIRTUALOTRO = StructuralObject.SetValidValue(value, "VIRTUALOTRO")
            ReportPropertyChanged("VIRTUALOTRO")
        End Set
    End Property
    Private _VIRTUALOTRO As Boolean

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore stop the XML and SOAP serializers from walking into the related
    ''' entity, while DataMember lets the data-contract serializer include it. The navigation
    ''' attribute names association "RPT_DESCRIP_FK_2" and target role "ADSCRIPCION", which must
    ''' match the model for the context to fix up the relation.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK_2", "ADSCRIPCION")>
    Public Property ADSCRIPCION1 As ADSCRIPCION
        Get
            ' The getter reads the relation through the RelationshipManager, not a field. Value is
            ' Nothing when no ADSCRIPCION is related, or when the reference has not been loaded
            ' and lazy loading is off. Code that needs the entity can check
            ' ADSCRIPCION1Reference.IsLoaded and call Load.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ADSCRIPCION)("Model.RPT_DESCRIP_FK_2", "ADSCRIPCION").Value
        End Get
        Set(value As ADSCRIPCION)
            ' The reference holds at most one entity. Assigning an entity replaces whatever was
            ' related before, and assigning Nothing clears the relation.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ADSCRIPCION)("Model.RPT_DESCRIP_FK_2", "ADSCRIPCION").Value = value
        End Set
    End Property

    ''' <summary>
    ''' BrowsableAttribute False hides the raw reference from property grids. It wraps the same
    ''' association as ADSCRIPCION1, so both properties always see the same relation and its loading
    ''' state.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ADSCRIPCION1Reference As EntityReference(Of ADSCRIPCION)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ADSCRIPCION)("Model.RPT_DESCRIP_FK_2", "ADSCRIPCION")
        End Get
        Set(value As EntityReference(Of ADSCRIPCION))
            ' A Nothing value is ignored rather than clearing the relation, so this setter cannot
            ' detach the related entity; set ADSCRIPCION1 to Nothing for that.
            If Not value Is Nothing Then
                ' InitializeRelatedReference hooks a supplied EntityReference into this entity's
                ' RelationshipManager. This is the path taken when the data-contract serializer
                ' sets the property during deserialization.
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ADSCRIPCION)("Model.RPT_DESCRIP_FK_2", "ADSCRIPCION", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' CUERPO and CUERPO3 both return a CUERPO but use different associations, "RPT_DESCRIP_FK_4"
    ''' and "RPT_DESCRIP_FK2". They are two independent relations, and setting one never changes the
    ''' other.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK_4", "CUERPO")>
    Public Property CUERPO As CUERPO
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUERPO)("Model.RPT_DESCRIP_FK_4", "CUERPO").Value
        End Get
        Set(value As CUERPO)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUERPO)("Model.RPT_DESCRIP_FK_4", "CUERPO").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property CUERPOReference As EntityReference(Of CUERPO)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUERPO)("Model.RPT_DESCRIP_FK_4", "CUERPO")
        End Get
        Set(value As EntityReference(Of CUERPO))
            If Not value Is Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CUERPO)("Model.RPT_DESCRIP_FK_4", "CUERPO", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The two association strings differ only by an underscore and a number. A getter copied from
    ''' the pair above without changing the string would silently read the other relation.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK2", "CUERPO")>
    Public Property CUERPO3 As CUERPO
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUERPO)("Model.RPT_DESCRIP_FK2", "CUERPO").Value
        End Get
        Set(value As CUERPO)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUERPO)("Model.RPT_DESCRIP_FK2", "CUERPO").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property CUERPO3Reference As EntityReference(Of CUERPO)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUERPO)("Model.RPT_DESCRIP_FK2", "CUERPO")
        End Get
        Set(value As EntityReference(Of CUERPO))
            If Not value Is Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CUERPO)("Model.RPT_DESCRIP_FK2", "CUERPO", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same single-reference pattern, through association "RPT_DESCRIP_FK_9" with role
    ''' "ENUMERACIONES". Its reference property below follows the same rule of ignoring Nothing.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK_9", "ENUMERACIONES")>
    Public Property ENUMERACIONES As ENUMERACIONES
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.RPT_DESCRIP_FK_9", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.RPT_DESCRIP_FK_9", "ENUMERACIONES").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ENUMERACIONESReference As EntityReference(Of ENUMERACIONES)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.RPT_DESCRIP_FK_9", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If Not value Is Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.RPT_DESCRIP_FK_9", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' GRUPO and GRUPO3 mirror the CUERPO pair. Both target the type GRUPO, but through separate
    ''' associations, "RPT_DESCRIP_FK_3" and "RPT_DESCRIP_FK1", each with its own loading state.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK_3", "GRUPO")>
    Public Property GRUPO As GRUPO
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.RPT_DESCRIP_FK_3", "GRUPO").Value
        End Get
        Set(value As GRUPO)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.RPT_DESCRIP_FK_3", "GRUPO").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property GRUPOReference As EntityReference(Of GRUPO)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.RPT_DESCRIP_FK_3", "GRUPO")
        End Get
        Set(value As EntityReference(Of GRUPO))
            If Not value Is Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of GRUPO)("Model.RPT_DESCRIP_FK_3", "GRUPO", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK1", "GRUPO")>
    Public Property GRUPO3 As GRUPO
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.RPT_DESCRIP_FK1", "GRUPO").Value
        End Get
        Set(value As GRUPO)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.RPT_DESCRIP_FK1", "GRUPO").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property GRUPO3Reference As EntityReference(Of GRUPO)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.RPT_DESCRIP_FK1", "GRUPO")
        End Get
        Set(value As EntityReference(Of GRUPO))
            If Not value Is Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of GRUPO)("Model.RPT_DESCRIP_FK1", "GRUPO", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' NIVEL uses association "RPT_DESCRIP_FK_5". As with the others, the navigation property and
    ''' NIVELReference must keep the same association and role strings, or they would describe
    ''' different relations.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK_5", "NIVEL")>
    Public Property NIVEL As NIVEL
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.RPT_DESCRIP_FK_5", "NIVEL").Value
        End Get
        Set(value As NIVEL)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.RPT_DESCRIP_FK_5", "NIVEL").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property NIVELReference As EntityReference(Of NIVEL)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.RPT_DESCRIP_FK_5", "NIVEL")
        End Get
        Set(value As EntityReference(Of NIVEL))
            If Not value Is Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NIVEL)("Model.RPT_DESCRIP_FK_5", "NIVEL", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' PROVISION1, like ADSCRIPCION1, has a suffix because the class already has a scalar property
    ''' of the plain name. The navigation property and the scalar are separate members, and no code
    ''' in this class keeps them in step.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK_6", "PROVISION")>
    Public Property PROVISION1 As PROVISION
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PROVISION)("Model.RPT_DESCRIP_FK_6", "PROVISION").Value
        End Get
        Set(value As PROVISION)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PROVISION)("Model.RPT_DESCRIP_FK_6", "PROVISION").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property PROVISION1Reference As EntityReference(Of PROVISION)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PROVISION)("Model.RPT_DESCRIP_FK_6", "PROVISION")
        End Get
        Set(value As EntityReference(Of PROVISION))
            If Not value Is Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PROVISION)("Model.RPT_DESCRIP_FK_6", "PROVISION", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' PUESTOS is the only collection-valued relation here. Through "PUESTOS_FK2", this entity can
    ''' be related to many PUESTOS entities.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PUESTOS_FK2", "PUESTOS")>
    Public Property PUESTOS As EntityCollection(Of PUESTOS)
        Get
            ' Returns the live EntityCollection rather than Nothing. Adding or removing items on
            ' it changes the relations directly. It holds only what has been loaded, through Load
            ' or lazy loading, even when more rows exist.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK2", "PUESTOS")
        End Get
        Set(value As EntityCollection(Of PUESTOS))
            ' Nothing is ignored, and a supplied collection is attached with
            ' InitializeRelatedCollection, the path deserialization uses. To empty the relation,
            ' call Clear on the returned collection.
            If Not value Is Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK2", "PUESTOS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' RPT uses association "RPT_DESCRIP_FK7", while UNIDADADMINISTRATIVA below uses
    ''' "RPT_DESCRIP_FK_7". The two strings differ only by the underscore and name different
    ''' associations.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK7", "RPT")>
    Public Property RPT As RPT
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RPT)("Model.RPT_DESCRIP_FK7", "RPT").Value
        End Get
        Set(value As RPT)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RPT)("Model.RPT_DESCRIP_FK7", "RPT").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property RPTReference As EntityReference(Of RPT)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RPT)("Model.RPT_DESCRIP_FK7", "RPT")
        End Get
        Set(value As EntityReference(Of RPT))
            If Not value Is Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RPT)("Model.RPT_DESCRIP_FK7", "RPT", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK_7", "UNIDADADMINISTRATIVA")>
    Public Property UNIDADADMINISTRATIVA As UNIDADADMINISTRATIVA
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of UNIDADADMINISTRATIVA)("Model.RPT_DESCRIP_FK_7", "UNIDADADMINISTRATIVA").Value
        End Get
        Set(value As UNIDADADMINISTRATIVA)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of UNIDADADMINISTRATIVA)("Model.RPT_DESCRIP_FK_7", "UNIDADADMINISTRATIVA").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property UNIDADADMINISTRATIVAReference As EntityReference(Of UNIDADADMINISTRATIVA)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of UNIDADADMINISTRATIVA)("Model.RPT_DESCRIP_FK_7", "UNIDADADMINISTRATIVA")
        End Get
        Set(value As EntityReference(Of UNIDADADMINISTRATIVA))
            If Not value Is Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of UNIDADADMINISTRATIVA)("Model.RPT_DESCRIP_FK_7", "UNIDADADMINISTRATIVA", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' SUBUNIDADADMINISTRATIVA uses association "RPT_DESCRIP_FK_8". This class holds both the
    ''' IDUNIDADADMINISTRATIVA and IDSUBUNIDADADMINISTRATIVA scalars and these two navigation
    ''' properties. Nothing here checks that the related entities agree with each other or with
    ''' those ids.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK_8", "SUBUNIDADADMINISTRATIVA")>
    Public Property SUBUNIDADADMINISTRATIVA As SUBUNIDADADMINISTRATIVA
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SUBUNIDADADMINISTRATIVA)("Model.RPT_DESCRIP_FK_8", "SUBUNIDADADMINISTRATIVA").Value
        End Get
        Set(value As SUBUNIDADADMINISTRATIVA)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SUBUNIDADADMINISTRATIVA)("Model.RPT_DESCRIP_FK_8", "SUBUNIDADADMINISTRATIVA").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property SUBUNIDADADMINISTRATIVAReference As EntityReference(Of SUBUNIDADADMINISTRATIVA)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SUBUNIDADADMINISTRATIVA)("Model.RPT_DESCRIP_FK_8", "SUBUNIDADADMINISTRATIVA")
        End Get
        Set(value As EntityReference(Of SUBUNIDADADMINISTRATIVA))
            ' As with every Reference setter in this class, a Nothing value is ignored. Only a
            ' supplied reference is passed to InitializeRelatedReference.
            If Not value Is Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SUBUNIDADADMINISTRATIVA)("Model.RPT_DESCRIP_FK_8", "SUBUNIDADADMINISTRATIVA", value)
            End If
        End Set
    End Property

#End Region

End Class
