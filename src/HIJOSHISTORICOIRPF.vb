''' <summary>
''' An Entity Framework EntityObject mapped to the Model entity type HIJOSHISTORICOIRPF,
''' serializable as a data contract that preserves object references. The factory sets only the key.
''' Each scalar setter surrounds its field write with ReportPropertyChanging and
''' ReportPropertyChanged, so an attached context's change tracker records the edit, and passes the
''' value through StructuralObject.SetValidValue. Two single-valued navigation properties reach
''' related ENUMERACIONES and HISTORICOIRPF entities through the RelationshipManager, under the
''' associations HIJOSHISTORICOIRPF_FK_01 and HIJOSHISTORICOIRPF_FK_02. DICAPACIDAD reads and writes
''' the same ENUMERACIONES relationship.
''' </summary>
<System.Serializable()> _
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="HIJOSHISTORICOIRPF")> _
<System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class HIJOSHISTORICOIRPF
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new HIJOSHISTORICOIRPF object.
    ''' </summary>
    ''' <param name="iDHIJOSHISTORICOIRPF">Initial value of the IDHIJOSHISTORICOIRPF property.</param>
    Public Shared Function CreateHIJOSHISTORICOIRPF(iDHIJOSHISTORICOIRPF As Integer) As HIJOSHISTORICOIRPF
        ' Only the key is assigned here. Every nullable scalar stays Nothing, NOMBRE and SEXO stay
        ' Nothing, and both references start empty until a caller sets them.
        Dim entity As New HIJOSHISTORICOIRPF()
        entity.IDHIJOSHISTORICOIRPF = iDHIJOSHISTORICOIRPF
        Return entity
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' This is the sole entity key member and is declared non-nullable, so it is the value the
    ''' context uses to identify this object once attached.
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property IDHIJOSHISTORICOIRPF() As Integer
        Get
            Return _IDHIJOSHISTORICOIRPF
        End Get
        Set(value As Integer)
            ' Only the key setter compares before writing. Assigning 5 when the field already
            ' holds 5 raises no notifications and leaves the property unmodified, whereas every
            ' other setter below reports a change even for an identical value.
            If _IDHIJOSHISTORICOIRPF <> value Then
                ReportPropertyChanging("IDHIJOSHISTORICOIRPF")
                ' The non-nullable Integer overload has no null case to reject, so the value is
                ' stored as given.
                _IDHIJOSHISTORICOIRPF = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDHIJOSHISTORICOIRPF")
                ReportPropertyChanged("IDHIJOSHISTORICOIRPF")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Holds 0 until the factory or the setter assigns a key.
    ''' </summary>
    Private _IDHIJOSHISTORICOIRPF As Integer

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property NOMBRE() As String
        Get
            Return _NOMBRE
        End Get
        Set(value As String)
            ' There is no equality check here, so re-assigning the current name still raises both
            ' notifications, and the change tracker counts it as an edit of NOMBRE.
            ReportPropertyChanging("NOMBRE")
            ' The True argument marks the column as nullable, so Nothing is accepted and stored
            ' rather than rejected as a constraint violation.
            _NOMBRE = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "NOMBRE")
            ReportPropertyChanged("NOMBRE")
        End Set
    End Property
    Private _NOMBRE As String

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SEXO() As String
        Get
            Return _SEXO
        End Get
        Set(value As String)
            ReportPropertyChanging("SEXO")
            ' SEXO follows the same rule as NOMBRE: nullable string, no equality check, and every
            ' assignment is reported.
            _SEXO = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "SEXO")
            ReportPropertyChanged("SEXO")
        End Set
    End Property
    Private _SEXO As String

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FECHANACIMIENTO() As System.Nullable(Of Date)
        Get
            Return _FECHANACIMIENTO
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("FECHANACIMIENTO")
            ' The Nullable(Of Date) overload accepts Nothing, so an unknown date is stored as
            ' Nothing rather than as a default date.
            _FECHANACIMIENTO = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FECHANACIMIENTO")
            ReportPropertyChanged("FECHANACIMIENTO")
        End Set
    End Property
    Private _FECHANACIMIENTO As System.Nullable(Of Date)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FECHAADOPCION() As System.Nullable(Of Date)
        Get
            Return _FECHAADOPCION
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("FECHAADOPCION")
            ' This has the same nullable-date handling as FECHANACIMIENTO and is independent of
            ' it; nothing here orders or compares the two dates.
            _FECHAADOPCION = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FECHAADOPCION")
            ReportPropertyChanged("FECHAADOPCION")
        End Set
    End Property
    Private _FECHAADOPCION As System.Nullable(Of Date)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ENTEROIRPF() As System.Nullable(Of Boolean)
        Get
            Return _ENTEROIRPF
        End Get
        Set(value As System.Nullable(Of Boolean))
            ReportPropertyChanging("ENTEROIRPF")
            ' As a Nullable(Of Boolean), ENTEROIRPF has three states: True, False and Nothing.
            ' Readers must treat Nothing separately from False.
            _ENTEROIRPF = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "ENTEROIRPF")
            ReportPropertyChanged("ENTEROIRPF")
        End Set
    End Property
    Private _ENTEROIRPF As System.Nullable(Of Boolean)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property IDDISCAPACIDAD() As System.Nullable(Of Integer)
        Get
            Return _IDDISCAPACIDAD
        End Get
        Set(value As System.Nullable(Of Integer))
            ReportPropertyChanging("IDDISCAPACIDAD")
            ' This setter only stores the integer. It raises its own notifications and makes no
            ' direct call to the FK_01 relationship that ENUMERACIONES and DICAPACIDAD use.
            _IDDISCAPACIDAD = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDDISCAPACIDAD")
            ReportPropertyChanged("IDDISCAPACIDAD")
        End Set
    End Property
    Private _IDDISCAPACIDAD As System.Nullable(Of Integer)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property MOVILIDADREDUCIDA() As System.Nullable(Of Boolean)
        Get
            Return _MOVILIDADREDUCIDA
        End Get
        Set(value As System.Nullable(Of Boolean))
            ReportPropertyChanging("MOVILIDADREDUCIDA")
            ' MOVILIDADREDUCIDA is another three-state flag, so Nothing stays distinct from False.
            _MOVILIDADREDUCIDA = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "MOVILIDADREDUCIDA")
            ReportPropertyChanged("MOVILIDADREDUCIDA")
        End Set
    End Property
    Private _MOVILIDADREDUCIDA As System.Nullable(Of Boolean)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property IDHISTORICOIRPF() As System.Nullable(Of Integer)
        Get
            Return _IDHISTORICOIRPF
        End Get
        Set(value As System.Nullable(Of Integer))
            ReportPropertyChanging("IDHISTORICOIRPF")
            ' Like IDDISCAPACIDAD, this setter stores the integer directly and does not touch the
            ' HISTORICOIRPF navigation reference.
            _IDHISTORICOIRPF = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDHISTORICOIRPF")
            ReportPropertyChanged("IDHISTORICOIRPF")
        End Set
    End Property
    Private _IDHISTORICOIRPF As System.Nullable(Of Integer)

#End Region
#Region "Navigation Properties"

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    <System.Xml.Serialization.SoapIgnoreAttribute()> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    <System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "HIJOSHISTORICOIRPF_FK_01", "ENUMERACIONES")> _
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            ' Value is Nothing when no related ENUMERACIONES entity is attached or loaded for this
            ' association, so callers must check for Nothing.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HIJOSHISTORICOIRPF_FK_01", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            ' Assigning an entity links it through HIJOSHISTORICOIRPF_FK_01, and assigning Nothing
            ' clears the link. Both go through the relationship manager rather than a field.
            CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HIJOSHISTORICOIRPF_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ENUMERACIONESReference() As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
        Get
            ' The getter returns the EntityReference itself rather than the entity. Callers can
            ' use it to load the related row or inspect its key without going through Value.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HIJOSHISTORICOIRPF_FK_01", "ENUMERACIONES")
        End Get
        Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES))
            ' Nothing is ignored, so the current reference stays in place. A non-null reference is
            ' wired into this entity's relationship manager, which is how a data-contract
            ' deserializer that sets this member reattaches the relationship.
            If value IsNot Nothing Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.HIJOSHISTORICOIRPF_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    <System.Xml.Serialization.SoapIgnoreAttribute()> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    <System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "HIJOSHISTORICOIRPF_FK_02", "HISTORICOIRPF")> _
    Public Property HISTORICOIRPF() As HISTORICOIRPF
        Get
            ' This works like ENUMERACIONES but uses HIJOSHISTORICOIRPF_FK_02, and returns Nothing
            ' when no HISTORICOIRPF is attached or loaded.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HISTORICOIRPF)("Model.HIJOSHISTORICOIRPF_FK_02", "HISTORICOIRPF").Value
        End Get
        Set(value As HISTORICOIRPF)
            ' Setting Nothing removes the FK_02 link, and setting an entity replaces whatever link
            ' was there.
            CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HISTORICOIRPF)("Model.HIJOSHISTORICOIRPF_FK_02", "HISTORICOIRPF").Value = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property HISTORICOIRPFReference() As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of HISTORICOIRPF)
        Get
            ' This exposes the FK_02 EntityReference so callers can load or inspect the related
            ' HISTORICOIRPF without reading Value.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HISTORICOIRPF)("Model.HIJOSHISTORICOIRPF_FK_02", "HISTORICOIRPF")
        End Get
        Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of HISTORICOIRPF))
            ' A Nothing reference is skipped, matching the ENUMERACIONES reference setter, so an
            ' existing FK_02 reference is never cleared through this path.
            If value IsNot Nothing Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of HISTORICOIRPF)("Model.HIJOSHISTORICOIRPF_FK_02", "HISTORICOIRPF", value)
            End If
        End Set
    End Property

#End Region

    ''' <summary>
    ''' DICAPACIDAD carries no EDM or DataMember attribute, so the model does not map it and
    ''' data-contract serialization does not write it. It only forwards to ENUMERACIONES, so a value
    ''' set here is read back through ENUMERACIONES and vice versa, and its notifications are those
    ''' of the FK_01 relationship.
    ''' </summary>
    Public Property DICAPACIDAD() As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES
        End Get
        Set(ByVal value As ENUMERACIONES)
            Me.ENUMERACIONES = value
        End Set
    End Property
End Class
