' Maps one row of the PUESTOS table onto an Entity Framework ObjectContext entity, so the
' framework can track, save and relate it to other entities. Every scalar property stores its
' value in a private backing field. Each setter wraps the assignment in ReportPropertyChanging and
' ReportPropertyChanged, which tells the change tracker what was modified. Navigation properties
' keep no fields of their own: each one reaches its related DOTACION, OCUPACION, PERSONAS, RPT,
' RPT_DESCRIP, SERVICIOS, UNIDADADMINISTRATIVA, SUBUNIDADADMINISTRATIVA or VIDA_ADMINISTRATIVA
' objects through the RelationshipManager, looked up by association name and target role. Nothing
' in this class reads or writes the database directly.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Serializable and DataContract let the entity cross binary and WCF boundaries. IsReference:=True
''' makes the data contract serializer keep object identity, so an entity reached twice through the
''' navigation graph is written once and referenced afterwards instead of looping forever.
''' </summary>
<Serializable()> _
<EdmEntityType(NamespaceName:="Model", Name:="PUESTOS")> _
<DataContract(IsReference:=True)> _
Public Class PUESTOS
    Inherits EntityObject
    #Region "Factory Method"

    '''<summary>
    '''Create a new PUESTOS object.
    '''</summary>
    '''<param name="iDPUESTO">Initial value of the IDPUESTO property.</param>
    '''<param name="iDDOTACION">Initial value of the IDDOTACION property.</param>
    Public Shared Function CreatePUESTOS(ByVal iDPUESTO As Int32, ByVal iDDOTACION As Int32) As PUESTOS
        ' The factory fills in only the two non-nullable scalars. Every other property keeps its
        ' default, which is Nothing for the nullable integers and strings.
        Dim nuevoPuesto As New PUESTOS()
        ' The assignment goes through the property setter rather than the field, so the usual
        ' change notifications fire. For example, CreatePUESTOS(5, 12) reports IDPUESTO changing
        ' from 0 to 5 and IDDOTACION changing from 0 to 12.
        nuevoPuesto.IDPUESTO = iDPUESTO
        nuevoPuesto.IDDOTACION = iDDOTACION
        Return nuevoPuesto
    End Function

    #End Region
    #Region "Primitive Properties"

    ''' <summary>
    ''' EntityKeyProperty:=True marks IDPUESTO as the entity key. The framework identifies this
    ''' object by IDPUESTO, so two instances with the same value clash inside one context.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMember()> _
    Public Property IDPUESTO() As Int32
        Get
            Return Me._IDPUESTO
        End Get
        Set(ByVal value As Int32)
            ' Only the key setter compares before assigning. Writing the same key again, including
            ' 0 on a fresh object as in CreatePUESTOS(0, x), raises no notification and leaves the
            ' tracker untouched.
            If Me._IDPUESTO <> value Then
                Me.ReportPropertyChanging("IDPUESTO")
                ' For a non-nullable Int32, SetValidValue returns the value unchanged. It is
                ' called so that every setter follows the same validation path.
                Me._IDPUESTO = StructuralObject.SetValidValue(value, "IDPUESTO")
                Me.ReportPropertyChanged("IDPUESTO")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The setter is the only path that notifies the tracker. Writing this field directly, or any
    ''' other backing field below, changes the value without the context ever seeing it.
    ''' </summary>
    Private _IDPUESTO As Int32

    ''' <summary>
    ''' IsNullable:=True means the column accepts database NULL, which reaches the code as a
    ''' Nullable(Of Int32) with no value.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property IDRPT() As System.Nullable(Of Int32)
        Get
            Return Me._IDRPT
        End Get
        Set(ByVal value As System.Nullable(Of Int32))
            ' This setter and all the others below have no equality check. Assigning the current
            ' value again still reports a change, which can mark an attached entity as modified.
            Me.ReportPropertyChanging("IDRPT")
            Me._IDRPT = StructuralObject.SetValidValue(value, "IDRPT")
            Me.ReportPropertyChanged("IDRPT")
        End Set
    End Property
    Private _IDRPT As System.Nullable(Of Int32)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property IDRPTDES() As System.Nullable(Of Int32)
        Get
            Return Me._IDRPTDES
        End Get
        Set(ByVal value As System.Nullable(Of Int32))
            Me.ReportPropertyChanging("IDRPTDES")
            Me._IDRPTDES = StructuralObject.SetValidValue(value, "IDRPTDES")
            Me.ReportPropertyChanged("IDRPTDES")
        End Set
    End Property
    Private _IDRPTDES As System.Nullable(Of Int32)

    ''' <summary>
    ''' The first of three string columns, all nullable. Nothing here limits their length or
    ''' content.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property CODIGO() As String
        Get
            Return Me._CODIGO
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CODIGO")
            ' The True argument tells SetValidValue that Nothing is allowed, so clearing CODIGO to
            ' Nothing is accepted rather than rejected.
            Me._CODIGO = StructuralObject.SetValidValue(value, True, "CODIGO")
            Me.ReportPropertyChanged("CODIGO")
        End Set
    End Property
    Private _CODIGO As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property ESTADO() As String
        Get
            Return Me._ESTADO
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ESTADO")
            Me._ESTADO = StructuralObject.SetValidValue(value, True, "ESTADO")
            Me.ReportPropertyChanged("ESTADO")
        End Set
    End Property
    Private _ESTADO As String

    ''' <summary>
    ''' This DOTACION is a plain string column. The related DOTACION entity is reached through
    ''' DOTACION1 below, not through this property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property DOTACION() As String
        Get
            Return Me._DOTACION
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("DOTACION")
            Me._DOTACION = StructuralObject.SetValidValue(value, True, "DOTACION")
            Me.ReportPropertyChanged("DOTACION")
        End Set
    End Property
    Private _DOTACION As String

    ''' <summary>
    ''' IDPERSONAL, IDOCUPACION, TITULAR, ORDEN and the three unit and service identifiers follow
    ''' the same nullable-integer pattern as IDRPT. A value of Nothing is stored as NULL.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property IDPERSONAL() As System.Nullable(Of Int32)
        Get
            Return Me._IDPERSONAL
        End Get
        Set(ByVal value As System.Nullable(Of Int32))
            Me.ReportPropertyChanging("IDPERSONAL")
            Me._IDPERSONAL = StructuralObject.SetValidValue(value, "IDPERSONAL")
            Me.ReportPropertyChanged("IDPERSONAL")
        End Set
    End Property
    Private _IDPERSONAL As System.Nullable(Of Int32)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property IDOCUPACION() As System.Nullable(Of Int32)
        Get
            Return Me._IDOCUPACION
        End Get
        Set(ByVal value As System.Nullable(Of Int32))
            Me.ReportPropertyChanging("IDOCUPACION")
            Me._IDOCUPACION = StructuralObject.SetValidValue(value, "IDOCUPACION")
            Me.ReportPropertyChanged("IDOCUPACION")
        End Set
    End Property
    Private _IDOCUPACION As System.Nullable(Of Int32)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property TITULAR() As System.Nullable(Of Int32)
        Get
            Return Me._TITULAR
        End Get
        Set(ByVal value As System.Nullable(Of Int32))
            Me.ReportPropertyChanging("TITULAR")
            Me._TITULAR = StructuralObject.SetValidValue(value, "TITULAR")
            Me.ReportPropertyChanged("TITULAR")
        End Set
    End Property
    Private _TITULAR As System.Nullable(Of Int32)

    ''' <summary>
    ''' IDDOTACION is the second required column, along with the key. It is an Int32 rather than a
    ''' nullable type, so it always holds a number and defaults to 0 until set.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property IDDOTACION() As Int32
        Get
            Return Me._IDDOTACION
        End Get
        Set(ByVal value As Int32)
            ' Unlike the key setter, this one reports a change even when the value is the same,
            ' matching the other non-key setters.
            Me.ReportPropertyChanging("IDDOTACION")
            Me._IDDOTACION = StructuralObject.SetValidValue(value, "IDDOTACION")
            Me.ReportPropertyChanged("IDDOTACION")
        End Set
    End Property
    Private _IDDOTACION As Int32

    ''' <summary>
    ''' ORDEN is an ordinary nullable integer here. No ordering rule is enforced by this class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property ORDEN() As System.Nullable(Of Int32)
        Get
            Return Me._ORDEN
        End Get
        Set(ByVal value As System.Nullable(Of Int32))
            Me.ReportPropertyChanging("ORDEN")
            Me._ORDEN = StructuralObject.SetValidValue(value, "ORDEN")
            Me.ReportPropertyChanged("ORDEN")
        End Set
    End Property
    Private _ORDEN As System.Nullable(Of Int32)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property IDSERVICIOADSCRITO() As System.Nullable(Of Int32)
        Get
            Return Me._IDSERVICIOADSCRITO
        End Get
        Set(ByVal value As System.Nullable(Of Int32))
            Me.ReportPropertyChanging("IDSERVICIOADSCRITO")
            Me._IDSERVICIOADSCRITO = StructuralObject.SetValidValue(value, "IDSERVICIOADSCRITO")
            Me.ReportPropertyChanged("IDSERVICIOADSCRITO")
        End Set
    End Property
    Private _IDSERVICIOADSCRITO As System.Nullable(Of Int32)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property IDSUBUNIDADADMINISTRATIVA() As System.Nullable(Of Int32)
        Get
            Return Me._IDSUBUNIDADADMINISTRATIVA
        End Get
        Set(ByVal value As System.Nullable(Of Int32))
            Me.ReportPropertyChanging("IDSUBUNIDADADMINISTRATIVA")
            Me._IDSUBUNIDADADMINISTRATIVA = StructuralObject.SetValidValue(value, "IDSUBUNIDADADMINISTRATIVA")
            Me.ReportPropertyChanged("IDSUBUNIDADADMINISTRATIVA")
        End Set
    End Property
    Private _IDSUBUNIDADADMINISTRATIVA As System.Nullable(Of Int32)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property IDUNIDADADMINISTRATIVA() As System.Nullable(Of Int32)
        Get
            Return Me._IDUNIDADADMINISTRATIVA
        End Get
        Set(ByVal value As System.Nullable(Of Int32))
            Me.ReportPropertyChanging("IDUNIDADADMINISTRATIVA")
            Me._IDUNIDADADMINISTRATIVA = StructuralObject.SetValidValue(value, "IDUNIDADADMINISTRATIVA")
            Me.ReportPropertyChanged("IDUNIDADADMINISTRATIVA")
        End Set
    End Property
    Private _IDUNIDADADMINISTRATIVA As System.Nullable(Of Int32)

    #End Region
    #Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep navigation properties out of XML and SOAP output, while
    ''' DataMember still includes them in data contract serialization. With IsReference on the
    ''' class, that serialization can carry the related graph without duplication.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PUESTOS_FK3", "DOTACION")> _
    Public Property DOTACION1() As DOTACION
        Get
            ' GetRelatedReference finds the end of association Model.PUESTOS_FK3 whose role is
            ' DOTACION. Value returns the related entity, or Nothing when no related entity is
            ' loaded or attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DOTACION)("Model.PUESTOS_FK3", "DOTACION").Value
        End Get
        Set(ByVal value As DOTACION)
            ' Setting Value changes the relationship, not a scalar column. Passing Nothing removes
            ' the current association on this end.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DOTACION)("Model.PUESTOS_FK3", "DOTACION").Value = value
        End Set
    End Property

    ''' <summary>
    ''' The Reference property exposes the EntityReference itself, so callers can call Load or
    ''' inspect the EntityKey. Browsable(False) hides it from designer property grids.
    ''' </summary>
    <Browsable(False)> _
    <DataMember()> _
    Public Property DOTACION1Reference() As EntityReference(Of DOTACION)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DOTACION)("Model.PUESTOS_FK3", "DOTACION")
        End Get
        Set(ByVal value As EntityReference(Of DOTACION))
            ' A Nothing value is ignored so that deserialization, or a caller passing nothing,
            ' cannot wipe the existing reference. A non-null value is attached through
            ' InitializeRelatedReference under the same association and role names as the getter.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DOTACION)("Model.PUESTOS_FK3", "DOTACION", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern for the Model.PUESTOS_FK6 association with role OCUPACION. The association name
    ''' and role string must match the EdmRelationshipNavigationProperty attribute, or the lookup
    ''' fails at run time.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PUESTOS_FK6", "OCUPACION")> _
    Public Property OCUPACION() As OCUPACION
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OCUPACION)("Model.PUESTOS_FK6", "OCUPACION").Value
        End Get
        Set(ByVal value As OCUPACION)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OCUPACION)("Model.PUESTOS_FK6", "OCUPACION").Value = value
        End Set
    End Property

    <Browsable(False)> _
    <DataMember()> _
    Public Property OCUPACIONReference() As EntityReference(Of OCUPACION)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OCUPACION)("Model.PUESTOS_FK6", "OCUPACION")
        End Get
        Set(ByVal value As EntityReference(Of OCUPACION))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of OCUPACION)("Model.PUESTOS_FK6", "OCUPACION", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' PERSONAS and PERSONAS1 below both point to the PERSONAS entity type through separate
    ''' associations, FK4 and FK5. Each keeps its own reference, and setting one does not affect the
    ''' other.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PUESTOS_FK4", "PERSONAS")> _
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PUESTOS_FK4", "PERSONAS").Value
        End Get
        Set(ByVal value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PUESTOS_FK4", "PERSONAS").Value = value
        End Set
    End Property

    <Browsable(False)> _
    <DataMember()> _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PUESTOS_FK4", "PERSONAS")
        End Get
        Set(ByVal value As EntityReference(Of PERSONAS))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.PUESTOS_FK4", "PERSONAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The second link to PERSONAS uses association Model.PUESTOS_FK5. It shares only the target
    ''' type and role name with the property above, not the relationship.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PUESTOS_FK5", "PERSONAS")> _
    Public Property PERSONAS1() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PUESTOS_FK5", "PERSONAS").Value
        End Get
        Set(ByVal value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PUESTOS_FK5", "PERSONAS").Value = value
        End Set
    End Property

    <Browsable(False)> _
    <DataMember()> _
    Public Property PERSONAS1Reference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PUESTOS_FK5", "PERSONAS")
        End Get
        Set(ByVal value As EntityReference(Of PERSONAS))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.PUESTOS_FK5", "PERSONAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reference to the related RPT entity through Model.PUESTOS_FK1. It follows the same get, set
    ''' and initialize rules as DOTACION1.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PUESTOS_FK1", "RPT")> _
    Public Property RPT() As RPT
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RPT)("Model.PUESTOS_FK1", "RPT").Value
        End Get
        Set(ByVal value As RPT)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RPT)("Model.PUESTOS_FK1", "RPT").Value = value
        End Set
    End Property

    <Browsable(False)> _
    <DataMember()> _
    Public Property RPTReference() As EntityReference(Of RPT)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RPT)("Model.PUESTOS_FK1", "RPT")
        End Get
        Set(ByVal value As EntityReference(Of RPT))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RPT)("Model.PUESTOS_FK1", "RPT", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reference to RPT_DESCRIP through Model.PUESTOS_FK2. The role name uses the same underscore
    ''' spelling as the type name.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PUESTOS_FK2", "RPT_DESCRIP")> _
    Public Property RPT_DESCRIP() As RPT_DESCRIP
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RPT_DESCRIP)("Model.PUESTOS_FK2", "RPT_DESCRIP").Value
        End Get
        Set(ByVal value As RPT_DESCRIP)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RPT_DESCRIP)("Model.PUESTOS_FK2", "RPT_DESCRIP").Value = value
        End Set
    End Property

    <Browsable(False)> _
    <DataMember()> _
    Public Property RPT_DESCRIPReference() As EntityReference(Of RPT_DESCRIP)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RPT_DESCRIP)("Model.PUESTOS_FK2", "RPT_DESCRIP")
        End Get
        Set(ByVal value As EntityReference(Of RPT_DESCRIP))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RPT_DESCRIP)("Model.PUESTOS_FK2", "RPT_DESCRIP", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reference to SERVICIOS through Model.PUESTOS_FK7. Reading it when the reference is not
    ''' loaded returns Nothing rather than querying.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PUESTOS_FK7", "SERVICIOS")> _
    Public Property SERVICIOS() As SERVICIOS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SERVICIOS)("Model.PUESTOS_FK7", "SERVICIOS").Value
        End Get
        Set(ByVal value As SERVICIOS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SERVICIOS)("Model.PUESTOS_FK7", "SERVICIOS").Value = value
        End Set
    End Property

    <Browsable(False)> _
    <DataMember()> _
    Public Property SERVICIOSReference() As EntityReference(Of SERVICIOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SERVICIOS)("Model.PUESTOS_FK7", "SERVICIOS")
        End Get
        Set(ByVal value As EntityReference(Of SERVICIOS))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SERVICIOS)("Model.PUESTOS_FK7", "SERVICIOS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reference to UNIDADADMINISTRATIVA through Model.PUESTOS_FK8. The scalar
    ''' IDUNIDADADMINISTRATIVA is a separate property, and this class does not synchronise the two.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PUESTOS_FK8", "UNIDADADMINISTRATIVA")> _
    Public Property UNIDADADMINISTRATIVA() As UNIDADADMINISTRATIVA
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of UNIDADADMINISTRATIVA)("Model.PUESTOS_FK8", "UNIDADADMINISTRATIVA").Value
        End Get
        Set(ByVal value As UNIDADADMINISTRATIVA)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of UNIDADADMINISTRATIVA)("Model.PUESTOS_FK8", "UNIDADADMINISTRATIVA").Value = value
        End Set
    End Property

    <Browsable(False)> _
    <DataMember()> _
    Public Property UNIDADADMINISTRATIVAReference() As EntityReference(Of UNIDADADMINISTRATIVA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of UNIDADADMINISTRATIVA)("Model.PUESTOS_FK8", "UNIDADADMINISTRATIVA")
        End Get
        Set(ByVal value As EntityReference(Of UNIDADADMINISTRATIVA))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of UNIDADADMINISTRATIVA)("Model.PUESTOS_FK8", "UNIDADADMINISTRATIVA", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reference to SUBUNIDADADMINISTRATIVA through Model.PUESTOS_FK9. Its Reference companion
    ''' below follows the same rule of ignoring a Nothing value.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PUESTOS_FK9", "SUBUNIDADADMINISTRATIVA")> _
    Public Property SUBUNIDADADMINISTRATIVA() As SUBUNIDADADMINISTRATIVA
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SUBUNIDADADMINISTRATIVA)("Model.PUESTOS_FK9", "SUBUNIDADADMINISTRATIVA").Value
        End Get
        Set(ByVal value As SUBUNIDADADMINISTRATIVA)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SUBUNIDADADMINISTRATIVA)("Model.PUESTOS_FK9", "SUBUNIDADADMINISTRATIVA").Value = value
        End Set
    End Property

    <Browsable(False)> _
    <DataMember()> _
    Public Property SUBUNIDADADMINISTRATIVAReference() As EntityReference(Of SUBUNIDADADMINISTRATIVA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SUBUNIDADADMINISTRATIVA)("Model.PUESTOS_FK9", "SUBUNIDADADMINISTRATIVA")
        End Get
        Set(ByVal value As EntityReference(Of SUBUNIDADADMINISTRATIVA))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SUBUNIDADADMINISTRATIVA)("Model.PUESTOS_FK9", "SUBUNIDADADMINISTRATIVA", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the only collection navigation on the entity. It holds many VIDA_ADMINISTRATIVA
    ''' entities on the other end of association Model.VIDA_ADMINISTRATIVA_FK_2.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "VIDA_ADMINISTRATIVA_FK_2", "VIDA_ADMINISTRATIVA")> _
    Public Property VIDA_ADMINISTRATIVA() As EntityCollection(Of VIDA_ADMINISTRATIVA)
        Get
            ' GetRelatedCollection returns the EntityCollection that the RelationshipManager keeps
            ' for this association and role. Items are added to or removed from that collection
            ' rather than assigned through the setter.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_2", "VIDA_ADMINISTRATIVA")
        End Get
        Set(ByVal value As EntityCollection(Of VIDA_ADMINISTRATIVA))
            ' As with the references, a Nothing value is skipped. A non-null collection is handed
            ' to InitializeRelatedCollection, which is how a deserialized collection is attached
            ' back to this entity.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_2", "VIDA_ADMINISTRATIVA", value)
            End If
        End Set
    End Property

    #End Region

End Class
