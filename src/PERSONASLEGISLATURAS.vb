' Entity Framework entity of the Model namespace recording a person's term in a legislature: the
' key, nullable links to a person, a political party and a legislature, start and end dates,
' percentage and amount figures for party and person, and an optional bank account string. Scalar
' setters share one sequence: the partial Changing hook, ReportPropertyChanging, storage through
' StructuralObject.SetValidValue, ReportPropertyChanged, then the partial Changed hook. Related
' LEGISLATURAS, PARTIDOSPOLITICOS and PERSONAS objects are not held in fields; each pair of
' navigation and Reference properties reads and writes the one EntityReference that the inherited
' RelationshipManager keeps for its relationship name.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="PERSONASLEGISLATURAS")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class PERSONASLEGISLATURAS
    Inherits EntityObject
    
    '''<summary>
    '''Create a new PERSONASLEGISLATURAS object.
    '''</summary>
    '''<param name="iDPERSONASLEGISLATURA">Initial value of the IDPERSONASLEGISLATURA property.</param>
    Public Shared Function CreatePERSONASLEGISLATURAS(ByVal iDPERSONASLEGISLATURA As Global.System.Int32) As PERSONASLEGISLATURAS
        ' Only the key is required, so every other scalar and each reference starts as Nothing.
        ' The assignment goes through the setter, and a key of 0 matches the field's default, so
        ' in that case no change is reported.
        Dim newPersonasLegislaturas As New PERSONASLEGISLATURAS
        newPersonasLegislaturas.IDPERSONASLEGISLATURA = iDPERSONASLEGISLATURA
        Return newPersonasLegislaturas
    End Function
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property IDPERSONASLEGISLATURA() As Global.System.Int32
        Get
            Return Me._IDPERSONASLEGISLATURA
        End Get
        Set
            ' The key is the only property that compares before reporting; assigning the same key
            ' to an attached entity is therefore a no-op, while any real key change reaches
            ' ReportPropertyChanging, which Entity Framework rejects for a tracked entity.
            If (Me._IDPERSONASLEGISLATURA <> value) Then
                Me.OnIDPERSONASLEGISLATURAChanging(value)
                Me.ReportPropertyChanging("IDPERSONASLEGISLATURA")
                ' SetValidValue returns the integer unchanged; it sits between the two reports so
                ' that observers of the Changed notification see the new value.
                Me._IDPERSONASLEGISLATURA = StructuralObject.SetValidValue(value, "IDPERSONASLEGISLATURA")
                Me.ReportPropertyChanged("IDPERSONASLEGISLATURA")
                Me.OnIDPERSONASLEGISLATURAChanged
            End If
        End Set
    End Property
    Private _IDPERSONASLEGISLATURA As Global.System.Int32
    Partial Private Sub OnIDPERSONASLEGISLATURAChanging(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnIDPERSONASLEGISLATURAChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IDPERSONA() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDPERSONA
        End Get
        Set
            ' No equality guard: writing the current IDPERSONA again still reports a change and
            ' runs both hooks, which can mark a tracked entity modified.
            Me.OnIDPERSONAChanging(value)
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
            Me.OnIDPERSONAChanged
        End Set
    End Property
    Private _IDPERSONA As Global.System.Nullable(Of Global.System.Int32)
    Partial Private Sub OnIDPERSONAChanging(ByVal value As Global.System.Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnIDPERSONAChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IDPARTIDOPOLITICO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDPARTIDOPOLITICO
        End Get
        Set
            ' IDPARTIDOPOLITICO accepts Nothing, and the class makes no check that it refers to an
            ' existing party.
            Me.OnIDPARTIDOPOLITICOChanging(value)
            Me.ReportPropertyChanging("IDPARTIDOPOLITICO")
            Me._IDPARTIDOPOLITICO = StructuralObject.SetValidValue(value, "IDPARTIDOPOLITICO")
            Me.ReportPropertyChanged("IDPARTIDOPOLITICO")
            Me.OnIDPARTIDOPOLITICOChanged
        End Set
    End Property
    Private _IDPARTIDOPOLITICO As Global.System.Nullable(Of Global.System.Int32)
    Partial Private Sub OnIDPARTIDOPOLITICOChanging(ByVal value As Global.System.Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnIDPARTIDOPOLITICOChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property FECHAINICIO() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHAINICIO
        End Get
        Set
            ' FECHAINICIO and FECHAFIN are set independently, so this class never checks that the
            ' start precedes the end; both may be Nothing.
            Me.OnFECHAINICIOChanging(value)
            Me.ReportPropertyChanging("FECHAINICIO")
            Me._FECHAINICIO = StructuralObject.SetValidValue(value, "FECHAINICIO")
            Me.ReportPropertyChanged("FECHAINICIO")
            Me.OnFECHAINICIOChanged
        End Set
    End Property
    Private _FECHAINICIO As Global.System.Nullable(Of Global.System.DateTime)
    Partial Private Sub OnFECHAINICIOChanging(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnFECHAINICIOChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property FECHAFIN() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHAFIN
        End Get
        Set
            Me.OnFECHAFINChanging(value)
            Me.ReportPropertyChanging("FECHAFIN")
            Me._FECHAFIN = StructuralObject.SetValidValue(value, "FECHAFIN")
            Me.ReportPropertyChanged("FECHAFIN")
            Me.OnFECHAFINChanged
        End Set
    End Property
    Private _FECHAFIN As Global.System.Nullable(Of Global.System.DateTime)
    Partial Private Sub OnFECHAFINChanging(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnFECHAFINChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IDLEGISLATURA() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDLEGISLATURA
        End Get
        Set
            ' IDLEGISLATURA is a separate scalar from the LEGISLATURAS navigation property below;
            ' this setter only stores the number and reports it.
            Me.OnIDLEGISLATURAChanging(value)
            Me.ReportPropertyChanging("IDLEGISLATURA")
            Me._IDLEGISLATURA = StructuralObject.SetValidValue(value, "IDLEGISLATURA")
            Me.ReportPropertyChanged("IDLEGISLATURA")
            Me.OnIDLEGISLATURAChanged
        End Set
    End Property
    Private _IDLEGISLATURA As Global.System.Nullable(Of Global.System.Int32)
    Partial Private Sub OnIDLEGISLATURAChanging(ByVal value As Global.System.Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnIDLEGISLATURAChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property PORCENTAJEAPARTIDO() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._PORCENTAJEAPARTIDO
        End Get
        Set
            ' Percentages are stored as given, with no range check in this class; for example 150
            ' or -5 would be kept exactly as assigned.
            Me.OnPORCENTAJEAPARTIDOChanging(value)
            Me.ReportPropertyChanging("PORCENTAJEAPARTIDO")
            Me._PORCENTAJEAPARTIDO = StructuralObject.SetValidValue(value, "PORCENTAJEAPARTIDO")
            Me.ReportPropertyChanged("PORCENTAJEAPARTIDO")
            Me.OnPORCENTAJEAPARTIDOChanged
        End Set
    End Property
    Private _PORCENTAJEAPARTIDO As Global.System.Nullable(Of Global.System.Decimal)
    Partial Private Sub OnPORCENTAJEAPARTIDOChanging(ByVal value As Global.System.Nullable(Of Global.System.Decimal))
    End Sub
    Partial Private Sub OnPORCENTAJEAPARTIDOChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property PORCENTAJEAPERSONA() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._PORCENTAJEAPERSONA
        End Get
        Set
            ' Same pattern as the party percentage, with its own pair of hooks, so logic attached
            ' to one figure does not fire for the other.
            Me.OnPORCENTAJEAPERSONAChanging(value)
            Me.ReportPropertyChanging("PORCENTAJEAPERSONA")
            Me._PORCENTAJEAPERSONA = StructuralObject.SetValidValue(value, "PORCENTAJEAPERSONA")
            Me.ReportPropertyChanged("PORCENTAJEAPERSONA")
            Me.OnPORCENTAJEAPERSONAChanged
        End Set
    End Property
    Private _PORCENTAJEAPERSONA As Global.System.Nullable(Of Global.System.Decimal)
    Partial Private Sub OnPORCENTAJEAPERSONAChanging(ByVal value As Global.System.Nullable(Of Global.System.Decimal))
    End Sub
    Partial Private Sub OnPORCENTAJEAPERSONAChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CANTIDADAPARTIDO() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._CANTIDADAPARTIDO
        End Get
        Set
            ' Amounts are nullable decimals with no sign or scale enforced here; Nothing is kept
            ' distinct from 0.
            Me.OnCANTIDADAPARTIDOChanging(value)
            Me.ReportPropertyChanging("CANTIDADAPARTIDO")
            Me._CANTIDADAPARTIDO = StructuralObject.SetValidValue(value, "CANTIDADAPARTIDO")
            Me.ReportPropertyChanged("CANTIDADAPARTIDO")
            Me.OnCANTIDADAPARTIDOChanged
        End Set
    End Property
    Private _CANTIDADAPARTIDO As Global.System.Nullable(Of Global.System.Decimal)
    Partial Private Sub OnCANTIDADAPARTIDOChanging(ByVal value As Global.System.Nullable(Of Global.System.Decimal))
    End Sub
    Partial Private Sub OnCANTIDADAPARTIDOChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CANTIDADAPERSONA() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._CANTIDADAPERSONA
        End Get
        Set
            ' Changing this amount reports only CANTIDADAPERSONA; nothing here recomputes it from
            ' CANTIDADAPARTIDO or the percentages.
            Me.OnCANTIDADAPERSONAChanging(value)
            Me.ReportPropertyChanging("CANTIDADAPERSONA")
            Me._CANTIDADAPERSONA = StructuralObject.SetValidValue(value, "CANTIDADAPERSONA")
            Me.ReportPropertyChanged("CANTIDADAPERSONA")
            Me.OnCANTIDADAPERSONAChanged
        End Set
    End Property
    Private _CANTIDADAPERSONA As Global.System.Nullable(Of Global.System.Decimal)
    Partial Private Sub OnCANTIDADAPERSONAChanging(ByVal value As Global.System.Nullable(Of Global.System.Decimal))
    End Sub
    Partial Private Sub OnCANTIDADAPERSONAChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CUENTABANCARIA() As Global.System.String
        Get
            Return Me._CUENTABANCARIA
        End Get
        Set
            ' The Changing hook sees the raw incoming string before SetValidValue stores it, so it
            ' can inspect or log the value ahead of the change report.
            Me.OnCUENTABANCARIAChanging(value)
            Me.ReportPropertyChanging("CUENTABANCARIA")
            ' The true argument declares the string nullable, so SetValidValue accepts Nothing
            ' instead of throwing; the content and format of the string are not checked.
            Me._CUENTABANCARIA = StructuralObject.SetValidValue(value, true, "CUENTABANCARIA")
            Me.ReportPropertyChanged("CUENTABANCARIA")
            Me.OnCUENTABANCARIAChanged
        End Set
    End Property
    Private _CUENTABANCARIA As Global.System.String
    Partial Private Sub OnCUENTABANCARIAChanging(ByVal value As Global.System.String)
    End Sub
    Partial Private Sub OnCUENTABANCARIAChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONASLEGISLATURAS_FK_01", "LEGISLATURAS")>  _
    Public Property LEGISLATURAS() As LEGISLATURAS
        Get
            ' Reads the Value of the tracked reference, which is Nothing when no related
            ' legislature is set or when it has not been loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LEGISLATURAS)("Model.PERSONASLEGISLATURAS_FK_01", "LEGISLATURAS").Value
        End Get
        Set
            ' Writing Value through the same reference that the getter reads keeps both sides in
            ' step; assigning Nothing removes the relationship.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LEGISLATURAS)("Model.PERSONASLEGISLATURAS_FK_01", "LEGISLATURAS").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property LEGISLATURASReference() As EntityReference(Of LEGISLATURAS)
        Get
            ' Exposes the reference object itself, so callers can load, attach or inspect it; it
            ' is hidden from designer property grids by the Browsable attribute.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LEGISLATURAS)("Model.PERSONASLEGISLATURAS_FK_01", "LEGISLATURAS")
        End Get
        Set
            ' A Nothing value is ignored; any other value goes to InitializeRelatedReference,
            ' which wires a supplied reference into an entity that does not yet hold one, as after
            ' deserialization.
            If (Not (value) is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of LEGISLATURAS)("Model.PERSONASLEGISLATURAS_FK_01", "LEGISLATURAS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONASLEGISLATURAS_FK_02", "PARTIDOSPOLITICOS")>  _
    Public Property PARTIDOSPOLITICOS() As PARTIDOSPOLITICOS
        Get
            ' Uses the PERSONASLEGISLATURAS_FK_02 relationship; the role name passed must match
            ' the one in the Model metadata, or the manager cannot find the reference.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PARTIDOSPOLITICOS)("Model.PERSONASLEGISLATURAS_FK_02", "PARTIDOSPOLITICOS").Value
        End Get
        Set
            ' Setting Value changes the relationship, not the IDPARTIDOPOLITICO scalar stored in
            ' this class.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PARTIDOSPOLITICOS)("Model.PERSONASLEGISLATURAS_FK_02", "PARTIDOSPOLITICOS").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PARTIDOSPOLITICOSReference() As EntityReference(Of PARTIDOSPOLITICOS)
        Get
            ' Returns the same reference the PARTIDOSPOLITICOS property reads, so reading or
            ' writing Value through either property has the same effect.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PARTIDOSPOLITICOS)("Model.PERSONASLEGISLATURAS_FK_02", "PARTIDOSPOLITICOS")
        End Get
        Set
            ' Passing Nothing leaves the current reference untouched instead of clearing it; clear
            ' a relationship by setting PARTIDOSPOLITICOS to Nothing instead.
            If (Not (value) is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PARTIDOSPOLITICOS)("Model.PERSONASLEGISLATURAS_FK_02", "PARTIDOSPOLITICOS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONASLEGISLATURAS_FK_03", "PERSONAS")>  _
    Public Property PERSONAS() As PERSONAS
        Get
            ' The person reference uses relationship PERSONASLEGISLATURAS_FK_03; a Nothing result
            ' can mean either no related person or one that has not been loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PERSONASLEGISLATURAS_FK_03", "PERSONAS").Value
        End Get
        Set
            ' Assigning a PERSONAS object relates it through the RelationshipManager, and
            ' assigning Nothing removes the relationship.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PERSONASLEGISLATURAS_FK_03", "PERSONAS").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            ' The reference object returned here can be used to load the related person explicitly
            ' before PERSONAS is read.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PERSONASLEGISLATURAS_FK_03", "PERSONAS")
        End Get
        Set
            ' As with the other Reference setters, Nothing is skipped, so deserializing an object
            ' without this member keeps the reference the manager already holds.
            If (Not (value) is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.PERSONASLEGISLATURAS_FK_03", "PERSONAS", value)
            End If
        End Set
    End Property
End Class
