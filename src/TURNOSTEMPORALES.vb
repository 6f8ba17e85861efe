' Maps the Model.TURNOSTEMPORALES entity. It holds an integer key, three nullable integer
' identifiers, a nullable start and end date, and single-valued links to ENUMERACIONES, HORARIOS
' and HORARIOSPERSONAS. Scalar setters report the change before and after writing the field, which
' keeps the ObjectContext tracker and PropertyChanged listeners in step. Navigation properties
' resolve through the RelationshipManager by association name on every call. TURNO gives the
' ENUMERACIONES link a second name, and that name lies outside both the model mapping and the data
' contract.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.ComponentModel

''' <summary>
''' The EdmEntityType name must match the conceptual model entity so the ObjectContext can
''' materialize rows into this class.
''' </summary>
<Serializable()> _
<EdmEntityType(NamespaceName:="Model", Name:="TURNOSTEMPORALES")> _
<DataContract(IsReference:=True)> _
Public Class TURNOSTEMPORALES
    Inherits EntityObject

    #Region " Factory Method "
    '''<summary>
    '''Create a new TURNOSTEMPORALES object.
    '''</summary>
    '''<param name="iDTURNOTEMPORAL">Initial value of the IDTURNOTEMPORAL property.</param>
    Public Shared Function CreateTURNOSTEMPORALES(iDTURNOTEMPORAL As Integer) As TURNOSTEMPORALES
        ' Only the key is required here; identifiers, dates and links stay Nothing until set.
        Dim nuevoTurno As New TURNOSTEMPORALES()
        nuevoTurno.IDTURNOTEMPORAL = iDTURNOTEMPORAL
        Return nuevoTurno
    End Function
    #End Region

    #Region " Primitive Properties "
    '''<summary>
    '''There are no comments for Property IDTURNOTEMPORAL in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty := True, IsNullable := False)> _
    <DataMember()> _
    Public Property IDTURNOTEMPORAL() As Integer
        Get
            Return Me._IDTURNOTEMPORAL
        End Get
        Set(ByVal value As Integer)
            ' Equal values return early, so re-assigning the key of a tracked object raises no
            ' notification; only a real change reaches the tracker.
            If Me._IDTURNOTEMPORAL <> value Then
                Me.ReportPropertyChanging("IDTURNOTEMPORAL")
                Me._IDTURNOTEMPORAL = StructuralObject.SetValidValue(value, "IDTURNOTEMPORAL")
                Me.ReportPropertyChanged("IDTURNOTEMPORAL")
            End If
        End Set
    End Property
    Private _IDTURNOTEMPORAL As Integer
    '''<summary>
    '''There are no comments for Property IDHORARIOPERSONA in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property IDHORARIOPERSONA() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDHORARIOPERSONA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' Nothing in this class ties this identifier to the HORARIOSPERSONAS navigation; the
            ' scalar and the link are set independently.
            Me.ReportPropertyChanging("IDHORARIOPERSONA")
            Me._IDHORARIOPERSONA = StructuralObject.SetValidValue(value, "IDHORARIOPERSONA")
            Me.ReportPropertyChanged("IDHORARIOPERSONA")
        End Set
    End Property
    Private _IDHORARIOPERSONA As Global.System.Nullable(Of Integer)
    '''<summary>
    '''There are no comments for Property IDHORARIO in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property IDHORARIO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDHORARIO
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("IDHORARIO")
            Me._IDHORARIO = StructuralObject.SetValidValue(value, "IDHORARIO")
            Me.ReportPropertyChanged("IDHORARIO")
        End Set
    End Property
    Private _IDHORARIO As Global.System.Nullable(Of Integer)
    '''<summary>
    '''There are no comments for Property IDTURNO in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property IDTURNO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDTURNO
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("IDTURNO")
            Me._IDTURNO = StructuralObject.SetValidValue(value, "IDTURNO")
            Me.ReportPropertyChanged("IDTURNO")
        End Set
    End Property
    Private _IDTURNO As Global.System.Nullable(Of Integer)
    '''<summary>
    '''There are no comments for Property FECHAINICIO in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property FECHAINICIO() As Global.System.Nullable(Of Date)
        Get
            Return Me._FECHAINICIO
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ' Nothing is accepted. The setter does not compare the value with FECHAFIN, so this
            ' class does not enforce any order between the two dates.
            Me.ReportPropertyChanging("FECHAINICIO")
            Me._FECHAINICIO = StructuralObject.SetValidValue(value, "FECHAINICIO")
            Me.ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property
    Private _FECHAINICIO As Global.System.Nullable(Of Date)
    '''<summary>
    '''There are no comments for Property FECHAFIN in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property FECHAFIN() As Global.System.Nullable(Of Date)
        Get
            Return Me._FECHAFIN
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ' Nothing is a valid value, and any date is stored as given.
            Me.ReportPropertyChanging("FECHAFIN")
            Me._FECHAFIN = StructuralObject.SetValidValue(value, "FECHAFIN")
            Me.ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
    Private _FECHAFIN As Global.System.Nullable(Of Date)
    #End Region

    #Region " Navigation Properties "
    '''<summary>
    '''There are no comments for ENUMERACIONES in the schema.
    '''</summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "TURNOSTEMPORALES_FK_01", "ENUMERACIONES")> _
    Public Property ENUMERACIONES As ENUMERACIONES
        Get
            ' The association Model.TURNOSTEMPORALES_FK_01 and role ENUMERACIONES must match the
            ' attribute above and the model, or the RelationshipManager cannot find the reference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TURNOSTEMPORALES_FK_01", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            ' Assigning an entity links it through the association. Assigning Nothing removes the
            ' link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TURNOSTEMPORALES_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Returns the EntityReference object itself rather than the related entity, giving access to
    ''' loading state and EntityKey for the ENUMERACIONES link. It is serialized as a data member
    ''' but hidden from designers.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property ENUMERACIONESReference As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TURNOSTEMPORALES_FK_01", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            ' Nothing is ignored, so a deserialized Nothing keeps the reference the
            ' RelationshipManager already owns instead of clearing it.
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.TURNOSTEMPORALES_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    '''<summary>
    '''There are no comments for HORARIOS in the schema.
    '''</summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "TURNOSTEMPORALES_FK_02", "HORARIOS")> _
    Public Property HORARIOS As HORARIOS
        Get
            ' Resolves like ENUMERACIONES but over Model.TURNOSTEMPORALES_FK_02. XmlIgnore and
            ' SoapIgnore keep the related entity out of XML and SOAP output, while DataMember
            ' keeps it in data contract output.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORARIOS)("Model.TURNOSTEMPORALES_FK_02", "HORARIOS").Value
        End Get
        Set(ByVal value As HORARIOS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORARIOS)("Model.TURNOSTEMPORALES_FK_02", "HORARIOS").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property HORARIOSReference As EntityReference(Of HORARIOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORARIOS)("Model.TURNOSTEMPORALES_FK_02", "HORARIOS")
        End Get
        Set(ByVal value As EntityReference(Of HORARIOS))
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of HORARIOS)("Model.TURNOSTEMPORALES_FK_02", "HORARIOS", value)
            End If
        End Set
    End Property
    '''<summary>
    '''There are no comments for HORARIOSPERSONAS in the schema.
    '''</summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "TURNOSTEMPORALES_FK_03", "HORARIOSPERSONAS")> _
    Public Property HORARIOSPERSONAS As HORARIOSPERSONAS
        Get
            ' Uses Model.TURNOSTEMPORALES_FK_03; the getter yields the related HORARIOSPERSONAS or
            ' Nothing when the reference holds none.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORARIOSPERSONAS)("Model.TURNOSTEMPORALES_FK_03", "HORARIOSPERSONAS").Value
        End Get
        Set(ByVal value As HORARIOSPERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORARIOSPERSONAS)("Model.TURNOSTEMPORALES_FK_03", "HORARIOSPERSONAS").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property HORARIOSPERSONASReference As EntityReference(Of HORARIOSPERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORARIOSPERSONAS)("Model.TURNOSTEMPORALES_FK_03", "HORARIOSPERSONAS")
        End Get
        Set(ByVal value As EntityReference(Of HORARIOSPERSONAS))
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of HORARIOSPERSONAS)("Model.TURNOSTEMPORALES_FK_03", "HORARIOSPERSONAS", value)
            End If
        End Set
    End Property
    #End Region

    ''' <summary>
    ''' Both accessors delegate to ENUMERACIONES, so reads and writes go through the same
    ''' RelationshipManager reference, and no PropertyChanged is raised for the name TURNO itself.
    ''' It carries no EdmRelationshipNavigationProperty or DataMember attribute, so both the model
    ''' mapping and the data contract serializer ignore it.
    ''' </summary>
    Public Property TURNO As ENUMERACIONES
        Get 
            Return Me.ENUMERACIONES
        End Get
        Set(value As ENUMERACIONES)
            Me.ENUMERACIONES = value
        End Set
    End Property
End Class
