' Maps the PUESTOSTRABAJO entity of conceptual model Model onto an Entity Framework EntityObject,
' so Object Services can track its changes and relationships. Each scalar setter calls an optional
' Changing hook, reports the change to the tracker, stores the value through
' StructuralObject.SetValidValue, reports completion and then calls a Changed hook, in that order.
' Navigation properties keep no fields; they read and write six associations through the
' RelationshipManager, using association and role names that must match the model. The shared
' factory fills the key and LIQUIDAPAGA and leaves every other column at Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.EntityClient
Imports System.ComponentModel

<Serializable()> _
<EdmEntityType(NamespaceName:="Model", Name:="PUESTOSTRABAJO")> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class PUESTOSTRABAJO
    Inherits EntityObject
    #Region " Factory Method "

    ''' <summary>
    ''' Builds a new, untracked instance holding only the values the model requires: the key and
    ''' LIQUIDAPAGA, the single non-key column declared IsNullable:=False. Every other column stays
    ''' Nothing until it is set, and the instance is not tracked until it is added to a context.
    ''' </summary>
    Public Shared Function CreatePUESTOSTRABAJO(ByVal iDPUESTOSTRABAJO As Integer, ByVal lIQUIDAPAGA As Boolean) As PUESTOSTRABAJO
        Dim e As PUESTOSTRABAJO = New PUESTOSTRABAJO()
        ' Goes through the property setter, so hooks and notifications run; with iDPUESTOSTRABAJO
        ' = 0 the setter's inequality test against the field's default of 0 is False and nothing
        ' is raised, while 5 runs the full change sequence.
        e.IDPUESTOSTRABAJO = iDPUESTOSTRABAJO
        ' The LIQUIDAPAGA setter has no inequality test, so even passing False, the field's
        ' default, raises both change notifications.
        e.LIQUIDAPAGA = lIQUIDAPAGA
        Return e
    End Function

    #End Region

    #Region " Primitive Properties "

    ''' <summary>
    ''' Marked as the entity key and non-nullable, so Object Services builds this entity's EntityKey
    ''' from it; DataMember includes it in DataContract serialization.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMember()> _
    Public Property IDPUESTOSTRABAJO() As Integer
        Get
            Return _IDPUESTOSTRABAJO
        End Get
        Set(ByVal value As Integer)
            ' Assigning the value already held is a no-op, so no hook runs and nothing reaches the
            ' change tracker; only a real change to the key goes on to ReportPropertyChanging,
            ' where Object Services checks changes to the key members of an attached entity.
            If _IDPUESTOSTRABAJO <> value Then
                OnIDPUESTOSTRABAJOChanging(value)
                ' The changing report comes before the field is written and the changed report
                ' after it, so the tracker can capture the old value as the original before it is
                ' overwritten.
                ReportPropertyChanging("IDPUESTOSTRABAJO")
                ' For an Integer, SetValidValue returns the value as given, so any Int32 is
                ' accepted.
                _IDPUESTOSTRABAJO = StructuralObject.SetValidValue(value, "IDPUESTOSTRABAJO")
                ReportPropertyChanged("IDPUESTOSTRABAJO")
                OnIDPUESTOSTRABAJOChanged()
            End If
        End Set
    End Property
    Private _IDPUESTOSTRABAJO As Integer
    Private Partial Sub OnIDPUESTOSTRABAJOChanging(ByVal value As Integer)
    End Sub
    Private Partial Sub OnIDPUESTOSTRABAJOChanged()
    End Sub

    ''' <summary>
    ''' Nullable column; unlike the key setter, this one has no equality guard, so assigning the
    ''' current value, including Nothing over Nothing, still runs both hooks and both notifications.
    ''' The same holds for every non-key scalar property below.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property IDPERSONA() As Nullable(Of Integer)
        Get
            Return _IDPERSONA
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Hook called with the incoming value before anything changes; it does nothing unless
            ' another part of this partial class gives it a body.
            OnIDPERSONAChanging(value)
            ReportPropertyChanging("IDPERSONA")
            _IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            ReportPropertyChanged("IDPERSONA")
            ' Runs last, after both the field and the tracker hold the new value, so an
            ' implementation here sees the updated IDPERSONA.
            OnIDPERSONAChanged()
        End Set
    End Property
    Private _IDPERSONA As Nullable(Of Integer)
    Private Partial Sub OnIDPERSONAChanging(ByVal value As Nullable(Of Integer))
    End Sub
    Private Partial Sub OnIDPERSONAChanged()
    End Sub

    ''' <summary>
    ''' Nothing in this class ties FECHAINICIO to FECHAFIN; either date may be Nothing, or later
    ''' than the other.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property FECHAINICIO() As Nullable(Of Date)
        Get
            Return _FECHAINICIO
        End Get
        Set(ByVal value As Nullable(Of Date))
            OnFECHAINICIOChanging(value)
            ReportPropertyChanging("FECHAINICIO")
            _FECHAINICIO = StructuralObject.SetValidValue(value, "FECHAINICIO")
            ReportPropertyChanged("FECHAINICIO")
            OnFECHAINICIOChanged()
        End Set
    End Property
    Private _FECHAINICIO As Nullable(Of Date)
    Private Partial Sub OnFECHAINICIOChanging(ByVal value As Nullable(Of Date))
    End Sub
    Private Partial Sub OnFECHAINICIOChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property FECHAFIN() As Nullable(Of Date)
        Get
            Return _FECHAFIN
        End Get
        Set(ByVal value As Nullable(Of Date))
            OnFECHAFINChanging(value)
            ReportPropertyChanging("FECHAFIN")
            _FECHAFIN = StructuralObject.SetValidValue(value, "FECHAFIN")
            ReportPropertyChanged("FECHAFIN")
            OnFECHAFINChanged()
        End Set
    End Property
    Private _FECHAFIN As Nullable(Of Date)
    Private Partial Sub OnFECHAFINChanging(ByVal value As Nullable(Of Date))
    End Sub
    Private Partial Sub OnFECHAFINChanged()
    End Sub

    ''' <summary>
    ''' String column marked nullable; the setter passes True to SetValidValue, which lets Nothing
    ''' through instead of raising the ConstraintException it raises for a non-nullable string.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property NIVEL() As String
        Get
            Return _NIVEL
        End Get
        Set(ByVal value As String)
            OnNIVELChanging(value)
            ReportPropertyChanging("NIVEL")
            _NIVEL = StructuralObject.SetValidValue(value, True, "NIVEL")
            ReportPropertyChanged("NIVEL")
            OnNIVELChanged()
        End Set
    End Property
    Private _NIVEL As String
    Private Partial Sub OnNIVELChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnNIVELChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property EPIGRAFE() As String
        Get
            Return _EPIGRAFE
        End Get
        Set(ByVal value As String)
            OnEPIGRAFEChanging(value)
            ReportPropertyChanging("EPIGRAFE")
            _EPIGRAFE = StructuralObject.SetValidValue(value, True, "EPIGRAFE")
            ReportPropertyChanged("EPIGRAFE")
            OnEPIGRAFEChanged()
        End Set
    End Property
    Private _EPIGRAFE As String
    Private Partial Sub OnEPIGRAFEChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnEPIGRAFEChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property GRUPOTARIFA() As String
        Get
            Return _GRUPOTARIFA
        End Get
        Set(ByVal value As String)
            OnGRUPOTARIFAChanging(value)
            ReportPropertyChanging("GRUPOTARIFA")
            _GRUPOTARIFA = StructuralObject.SetValidValue(value, True, "GRUPOTARIFA")
            ReportPropertyChanged("GRUPOTARIFA")
            OnGRUPOTARIFAChanged()
        End Set
    End Property
    Private _GRUPOTARIFA As String
    Private Partial Sub OnGRUPOTARIFAChanging(ByVal value As String)
    End Sub
    Private Partial Sub OnGRUPOTARIFAChanged()
    End Sub

    ''' <summary>
    ''' Nullable identifier column stored as given; SetValidValue passes any Integer or Nothing
    ''' through unchanged.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property IDTIPO() As Nullable(Of Integer)
        Get
            Return _IDTIPO
        End Get
        Set(ByVal value As Nullable(Of Integer))
            OnIDTIPOChanging(value)
            ReportPropertyChanging("IDTIPO")
            _IDTIPO = StructuralObject.SetValidValue(value, "IDTIPO")
            ReportPropertyChanged("IDTIPO")
            OnIDTIPOChanged()
        End Set
    End Property
    Private _IDTIPO As Nullable(Of Integer)
    Private Partial Sub OnIDTIPOChanging(ByVal value As Nullable(Of Integer))
    End Sub
    Private Partial Sub OnIDTIPOChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property IDTIPOPUESTOTRABAJO() As Nullable(Of Integer)
        Get
            Return _IDTIPOPUESTOTRABAJO
        End Get
        Set(ByVal value As Nullable(Of Integer))
            OnIDTIPOPUESTOTRABAJOChanging(value)
            ReportPropertyChanging("IDTIPOPUESTOTRABAJO")
            _IDTIPOPUESTOTRABAJO = StructuralObject.SetValidValue(value, "IDTIPOPUESTOTRABAJO")
            ReportPropertyChanged("IDTIPOPUESTOTRABAJO")
            OnIDTIPOPUESTOTRABAJOChanged()
        End Set
    End Property
    Private _IDTIPOPUESTOTRABAJO As Nullable(Of Integer)
    Private Partial Sub OnIDTIPOPUESTOTRABAJOChanging(ByVal value As Nullable(Of Integer))
    End Sub
    Private Partial Sub OnIDTIPOPUESTOTRABAJOChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property IDOCUPACION() As Nullable(Of Integer)
        Get
            Return _IDOCUPACION
        End Get
        Set(ByVal value As Nullable(Of Integer))
            OnIDOCUPACIONChanging(value)
            ReportPropertyChanging("IDOCUPACION")
            _IDOCUPACION = StructuralObject.SetValidValue(value, "IDOCUPACION")
            ReportPropertyChanged("IDOCUPACION")
            OnIDOCUPACIONChanged()
        End Set
    End Property
    Private _IDOCUPACION As Nullable(Of Integer)
    Private Partial Sub OnIDOCUPACIONChanging(ByVal value As Nullable(Of Integer))
    End Sub
    Private Partial Sub OnIDOCUPACIONChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property IDGRUPOFUNCIONARIO() As Nullable(Of Integer)
        Get
            Return _IDGRUPOFUNCIONARIO
        End Get
        Set(ByVal value As Nullable(Of Integer))
            OnIDGRUPOFUNCIONARIOChanging(value)
            ReportPropertyChanging("IDGRUPOFUNCIONARIO")
            _IDGRUPOFUNCIONARIO = StructuralObject.SetValidValue(value, "IDGRUPOFUNCIONARIO")
            ReportPropertyChanged("IDGRUPOFUNCIONARIO")
            OnIDGRUPOFUNCIONARIOChanged()
        End Set
    End Property
    Private _IDGRUPOFUNCIONARIO As Nullable(Of Integer)
    Private Partial Sub OnIDGRUPOFUNCIONARIOChanging(ByVal value As Nullable(Of Integer))
    End Sub
    Private Partial Sub OnIDGRUPOFUNCIONARIOChanged()
    End Sub

    ''' <summary>
    ''' The only non-key scalar declared IsNullable:=False; as a Boolean it can never hold Nothing,
    ''' and the factory sets it explicitly.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property LIQUIDAPAGA() As Boolean
        Get
            Return _LIQUIDAPAGA
        End Get
        Set(ByVal value As Boolean)
            OnLIQUIDAPAGAChanging(value)
            ReportPropertyChanging("LIQUIDAPAGA")
            _LIQUIDAPAGA = StructuralObject.SetValidValue(value, "LIQUIDAPAGA")
            ReportPropertyChanged("LIQUIDAPAGA")
            OnLIQUIDAPAGAChanged()
        End Set
    End Property
    Private _LIQUIDAPAGA As Boolean
    Private Partial Sub OnLIQUIDAPAGAChanging(ByVal value As Boolean)
    End Sub
    Private Partial Sub OnLIQUIDAPAGAChanged()
    End Sub

    #End Region

    #Region " Navigation Properties "

    ''' <summary>
    ''' Collection side of association CONCEPTOSPUESTOSDETRABAJ_FK_02. XmlIgnore and SoapIgnore keep
    ''' it out of XML and SOAP serialization, while DataMember keeps it in DataContract
    ''' serialization, where IsReference:=True on this class lets back-references serialize once
    ''' instead of looping.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "CONCEPTOSPUESTOSDETRABAJ_FK_02", "CONCEPTOSPUESTOSDETRABAJO")> _
    Public Property CONCEPTOSPUESTOSDETRABAJO() As EntityCollection(Of CONCEPTOSPUESTOSDETRABAJO)
        Get
            ' Returns the EntityCollection the RelationshipManager keeps for this association and
            ' role; it holds only what has been loaded or attached, not every matching row in the
            ' database.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CONCEPTOSPUESTOSDETRABAJO)("Model.CONCEPTOSPUESTOSDETRABAJ_FK_02", "CONCEPTOSPUESTOSDETRABAJO")
        End Get
        Set(ByVal value As EntityCollection(Of CONCEPTOSPUESTOSDETRABAJO))
            ' A Nothing assignment is ignored and leaves the current collection in place; a
            ' non-null one is handed to InitializeRelatedCollection, which lets a deserializer
            ' restore the collection.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CONCEPTOSPUESTOSDETRABAJO)("Model.CONCEPTOSPUESTOSDETRABAJ_FK_02", "CONCEPTOSPUESTOSDETRABAJO", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reference side of association PUESTOSTRABAJO_FK_01; the association and role strings below
    ''' must match the model exactly, or the RelationshipManager lookup fails.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PUESTOSTRABAJO_FK_01", "ENUMERACIONES")> _
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            ' Reads Value from the EntityReference, which is Nothing while no related
            ' ENUMERACIONES is loaded or attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PUESTOSTRABAJO_FK_01", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            ' Writing Value replaces the related entity, and assigning Nothing removes the
            ' relationship.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PUESTOSTRABAJO_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself, so callers can Load it or read its EntityKey without
    ''' fetching the entity; Browsable(False) hides it from property grids.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PUESTOSTRABAJO_FK_01", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            ' Nothing is ignored; a non-null reference is passed to InitializeRelatedReference so
            ' that a deserialized reference can be attached to this entity.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PUESTOSTRABAJO_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A second, separate association to ENUMERACIONES, PUESTOSTRABAJO_FK_05. It uses the same role
    ''' name as FK_01, but the association name keeps the two apart, so ENUMERACIONES and
    ''' ENUMERACIONES1 can point to different rows.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PUESTOSTRABAJO_FK_05", "ENUMERACIONES")> _
    Public Property ENUMERACIONES1() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PUESTOSTRABAJO_FK_05", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PUESTOSTRABAJO_FK_05", "ENUMERACIONES").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property ENUMERACIONES1Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PUESTOSTRABAJO_FK_05", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PUESTOSTRABAJO_FK_05", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reference to the related PERSONAS through PUESTOSTRABAJO_FK_02; like the other references,
    ''' it is Nothing until that row is loaded or attached.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PUESTOSTRABAJO_FK_02", "PERSONAS")> _
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PUESTOSTRABAJO_FK_02", "PERSONAS").Value
        End Get
        Set(ByVal value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PUESTOSTRABAJO_FK_02", "PERSONAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PUESTOSTRABAJO_FK_02", "PERSONAS")
        End Get
        Set(ByVal value As EntityReference(Of PERSONAS))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.PUESTOSTRABAJO_FK_02", "PERSONAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' TIPOSOCUPACIONES here and TIPOSPUESTOSTRABAJO below follow the same reference pattern, over
    ''' associations FK_03 and FK_04.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PUESTOSTRABAJO_FK_03", "TIPOSOCUPACIONES")> _
    Public Property TIPOSOCUPACIONES() As TIPOSOCUPACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSOCUPACIONES)("Model.PUESTOSTRABAJO_FK_03", "TIPOSOCUPACIONES").Value
        End Get
        Set(ByVal value As TIPOSOCUPACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSOCUPACIONES)("Model.PUESTOSTRABAJO_FK_03", "TIPOSOCUPACIONES").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property TIPOSOCUPACIONESReference() As EntityReference(Of TIPOSOCUPACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSOCUPACIONES)("Model.PUESTOSTRABAJO_FK_03", "TIPOSOCUPACIONES")
        End Get
        Set(ByVal value As EntityReference(Of TIPOSOCUPACIONES))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TIPOSOCUPACIONES)("Model.PUESTOSTRABAJO_FK_03", "TIPOSOCUPACIONES", value)
            End If
        End Set
    End Property

    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PUESTOSTRABAJO_FK_04", "TIPOSPUESTOSTRABAJO")> _
    Public Property TIPOSPUESTOSTRABAJO() As TIPOSPUESTOSTRABAJO
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSPUESTOSTRABAJO)("Model.PUESTOSTRABAJO_FK_04", "TIPOSPUESTOSTRABAJO").Value
        End Get
        Set(ByVal value As TIPOSPUESTOSTRABAJO)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSPUESTOSTRABAJO)("Model.PUESTOSTRABAJO_FK_04", "TIPOSPUESTOSTRABAJO").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property TIPOSPUESTOSTRABAJOReference() As EntityReference(Of TIPOSPUESTOSTRABAJO)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSPUESTOSTRABAJO)("Model.PUESTOSTRABAJO_FK_04", "TIPOSPUESTOSTRABAJO")
        End Get
        Set(ByVal value As EntityReference(Of TIPOSPUESTOSTRABAJO))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TIPOSPUESTOSTRABAJO)("Model.PUESTOSTRABAJO_FK_04", "TIPOSPUESTOSTRABAJO", value)
            End If
        End Set
    End Property

    '/*Panel Manual Zone*/'  
    Public Property TIPOPERSONA As ENUMERACIONES
        Set(v As ENUMERACIONES)
            ' Writes the same FK_01 reference as ENUMERACIONES, so setting TIPOPERSONA and reading
            ' ENUMERACIONES, or the reverse, gives the same object; assigning Nothing removes that
            ' relationship.
            ENUMERACIONES = v
        End Set
        Get
            ' Carries no Edm or DataMember attribute, so neither the model nor DataContract
            ' serialization sees this name; it only forwards to ENUMERACIONES.
            Return ENUMERACIONES
        End Get
    End Property

#End Region

End Class
