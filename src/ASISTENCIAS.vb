' Maps one row of the Model.ASISTENCIAS entity as an Entity Framework EntityObject. Each scalar
' property keeps a private field and wraps every write in
' ReportPropertyChanging/ReportPropertyChanged so the change tracker sees it. Navigation
' properties read and attach related entities through the RelationshipManager under the named
' associations. Times are stored as Decimal tick counts in the *_D fields and HORASRECUPERABLES.
' The TimeSpan properties at the end of the class convert those ticks, and the *STRING properties
' convert the TimeSpans to and from text, so a write to a string property flows down to the stored
' Decimal. Derived values come from FECHAOCURRENCIA and the related state rows, and
' RellenaUAsistencia fills the unmapped _TMP properties of a whole list from the database.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports tsl5.Extensiones

''' <summary>
''' With IsReference set, DataContractSerializer writes each object once and refers back to it by
''' id, which lets the self-referencing ASISTENCIAS_FK_03 association and the two-way navigation
''' properties serialize without looping. That serializer writes only members marked DataMember, so
''' the business-rules properties, the TimeSpan wrappers and the _TMP values are left out of its
''' output.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="Model", Name:="ASISTENCIAS")>
<DataContractAttribute(IsReference:=True)>
Public Class ASISTENCIAS
    Inherits EntityObject

    ''' <summary>
    ''' The entity key field; EF identifies and attaches this object by this value, and it is not
    ''' nullable.
    ''' </summary>
    Private _IDASISTENCIA As Integer
    Private _IDPERSONA As Nullable(Of Integer)
    Private _FECHA As Nullable(Of DateTime)
    Private _IDINCIDENCIACONTROLHORARIO As Nullable(Of Integer)
    Private _FECHAOCURRENCIA As Nullable(Of DateTime)
    Private _FECHACOMPENSACION As Nullable(Of DateTime)
    Private _FECHAFINTARDE As Nullable(Of DateTime)
    ''' <summary>
    ''' The *_D fields do not hold hours as plain numbers: the TimeSpan properties at the end of the
    ''' class store TimeSpan.Ticks here (100 ns units), so 1 hour is 36,000,000,000 and 08:30 is
    ''' 306,000,000,000.
    ''' </summary>
    Private _HORASCOMPENSACION_D As Nullable(Of Decimal)
    Private _HORAINCIDENCIA_D As Nullable(Of Decimal)
    Private _HORAINICIOMAÑANA_D As Nullable(Of Decimal)
    Private _HORAFINMAÑANA_D As Nullable(Of Decimal)
    Private _HORAINICIOMAÑANAEXTRA_D As Nullable(Of Decimal)
    Private _HORAFINMAÑANAEXTRA_D As Nullable(Of Decimal)
    Private _HORASTRABAJADASMAÑANA_D As Nullable(Of Decimal)
    Private _HORASTRABAJADASMAÑANAEXTRA_D As Nullable(Of Decimal)
    Private _HORAINICIOTARDE_D As Nullable(Of Decimal)
    Private _HORAFINTARDE_D As Nullable(Of Decimal)
    Private _HORAINICIOTARDEEXTRA_D As Nullable(Of Decimal)
    Private _HORAFINTARDEEXTRA_D As Nullable(Of Decimal)
    Private _HORASTRABAJADASTARDE_D As Nullable(Of Decimal)
    Private _HORASTRABAJADASTARDEEXTRAS_D As Nullable(Of Decimal)
    ''' <summary>
    ''' The two String fields are declared nullable in the model, and their setters pass True to
    ''' SetValidValue so that Nothing is accepted.
    ''' </summary>
    Private _OBSERVACIONES As String
    Private _EXPEDIENTEECO As String
    ''' <summary>
    ''' Uses the same tick encoding as the *_D fields even though the name has no suffix; it is read
    ''' and written as a TimeSpan through HORASRECUPERABLESTS.
    ''' </summary>
    Private _HORASRECUPERABLES As Nullable(Of Decimal)
    Private _FECHAOCURRENCIAFIN As Nullable(Of DateTime)
    Private _NUMERODEDIAS As Nullable(Of Integer)
    ''' <summary>
    ''' Apart from the key, this is the only non-nullable scalar, which is why CreateASISTENCIAS
    ''' takes it; VerFichero decides its text from this flag alone.
    ''' </summary>
    Private _ADJUNTO As Boolean
    Private _IDASISTENCIARELACIONADA As Nullable(Of Integer)
    Private _IDOPCIONSELECCIONADA As Nullable(Of Integer)
    Private _NUMEROELEMENTOS As Nullable(Of Integer)

    ''' <summary>
    ''' The factory sets exactly the two non-nullable properties and leaves every other property at
    ''' Nothing. Because the key setter skips reporting when the value matches the field,
    ''' CreateASISTENCIAS(0, False) reports no change for IDASISTENCIA (the field already starts at
    ''' 0), while ADJUNTO is reported on every call.
    ''' </summary>
    Public Shared Function CreateASISTENCIAS(iDASISTENCIA As Integer, aDJUNTO As Boolean) As ASISTENCIAS
        Dim e As ASISTENCIAS = New ASISTENCIAS
        e.IDASISTENCIA = iDASISTENCIA
        e.ADJUNTO = aDJUNTO
        Return e
    End Function

    ''' <summary>
    ''' EntityKeyProperty:=True marks this as the key EF uses for identity and for attaching;
    ''' IsNullable:=False matches the Integer type.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDASISTENCIA() As Integer
        Get
            Return _IDASISTENCIA
        End Get
        Set(value As Integer)
            ' This is the only setter that compares before reporting. EF does not let the key of
            ' an entity it already tracks change, so assigning the same key again has to pass
            ' through silently, and only a real difference reaches the change tracker.
            If (_IDASISTENCIA <> value) Then
                ReportPropertyChanging("IDASISTENCIA")
                _IDASISTENCIA = StructuralObject.SetValidValue(value, "IDASISTENCIA")
                ReportPropertyChanged("IDASISTENCIA")
            End If
        End Set
    End Property

    ''' <summary>
    ''' EdmScalarProperty binds the property to the model column of the same name, and
    ''' IsNullable:=True lets SetValidValue take Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDPERSONA() As Nullable(Of Integer)
        Get
            Return _IDPERSONA
        End Get
        Set(value As Nullable(Of Integer))
            ' Unlike the key setter, nullable setters call ReportPropertyChanging and
            ' ReportPropertyChanged on every assignment, including when the new value equals the
            ' old one.
            ReportPropertyChanging("IDPERSONA")
            _IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            ReportPropertyChanged("IDPERSONA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHA() As Nullable(Of DateTime)
        Get
            Return _FECHA
        End Get
        Set(value As Nullable(Of DateTime))
            ' FECHA is separate from FECHAOCURRENCIA: every derived date value in the
            ' business-rules region reads FECHAOCURRENCIA, never FECHA.
            ReportPropertyChanging("FECHA")
            _FECHA = StructuralObject.SetValidValue(value, "FECHA")
            ReportPropertyChanged("FECHA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDINCIDENCIACONTROLHORARIO() As Nullable(Of Integer)
        Get
            Return _IDINCIDENCIACONTROLHORARIO
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDINCIDENCIACONTROLHORARIO")
            _IDINCIDENCIACONTROLHORARIO = StructuralObject.SetValidValue(value, "IDINCIDENCIACONTROLHORARIO")
            ReportPropertyChanged("IDINCIDENCIACONTROLHORARIO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAOCURRENCIA() As Nullable(Of DateTime)
        Get
            ' FECHAOCURRENCIA feeds AÑOOCURRENCIA, NOMBREMES, MES, DIA and SABDOMFIES, so changing
            ' how it is set changes all of them.
            Return _FECHAOCURRENCIA
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("FECHAOCURRENCIA")
            _FECHAOCURRENCIA = StructuralObject.SetValidValue(value, "FECHAOCURRENCIA")
            ReportPropertyChanged("FECHAOCURRENCIA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHACOMPENSACION() As Nullable(Of DateTime)
        Get
            Return _FECHACOMPENSACION
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("FECHACOMPENSACION")
            _FECHACOMPENSACION = StructuralObject.SetValidValue(value, "FECHACOMPENSACION")
            ReportPropertyChanged("FECHACOMPENSACION")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAFINTARDE() As Nullable(Of DateTime)
        Get
            Return _FECHAFINTARDE
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("FECHAFINTARDE")
            _FECHAFINTARDE = StructuralObject.SetValidValue(value, "FECHAFINTARDE")
            ReportPropertyChanged("FECHAFINTARDE")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORASCOMPENSACION_D() As Nullable(Of Decimal)
        Get
            Return _HORASCOMPENSACION_D
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORASCOMPENSACION_D")
            _HORASCOMPENSACION_D = StructuralObject.SetValidValue(value, "HORASCOMPENSACION_D")
            ReportPropertyChanged("HORASCOMPENSACION_D")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORAINCIDENCIA_D() As Nullable(Of Decimal)
        Get
            Return _HORAINCIDENCIA_D
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORAINCIDENCIA_D")
            _HORAINCIDENCIA_D = StructuralObject.SetValidValue(value, "HORAINCIDENCIA_D")
            ReportPropertyChanged("HORAINCIDENCIA_D")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORAINICIOMAÑANA_D() As Nullable(Of Decimal)
        Get
            Return _HORAINICIOMAÑANA_D
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORAINICIOMAÑANA_D")
            _HORAINICIOMAÑANA_D = StructuralObject.SetValidValue(value, "HORAINICIOMAÑANA_D")
            ReportPropertyChanged("HORAINICIOMAÑANA_D")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORAFINMAÑANA_D() As Nullable(Of Decimal)
        Get
            Return _HORAFINMAÑANA_D
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORAFINMAÑANA_D")
            _HORAFINMAÑANA_D = StructuralObject.SetValidValue(value, "HORAFINMAÑANA_D")
            ReportPropertyChanged("HORAFINMAÑANA_D")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORAINICIOMAÑANAEXTRA_D() As Nullable(Of Decimal)
        Get
            Return _HORAINICIOMAÑANAEXTRA_D
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORAINICIOMAÑANAEXTRA_D")
            _HORAINICIOMAÑANAEXTRA_D = StructuralObject.SetValidValue(value, "HORAINICIOMAÑANAEXTRA_D")
            ReportPropertyChanged("HORAINICIOMAÑANAEXTRA_D")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORAFINMAÑANAEXTRA_D() As Nullable(Of Decimal)
        Get
            Return _HORAFINMAÑANAEXTRA_D
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORAFINMAÑANAEXTRA_D")
            _HORAFINMAÑANAEXTRA_D = StructuralObject.SetValidValue(value, "HORAFINMAÑANAEXTRA_D")
            ReportPropertyChanged("HORAFINMAÑANAEXTRA_D")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORASTRABAJADASMAÑANA_D() As Nullable(Of Decimal)
        Get
            Return _HORASTRABAJADASMAÑANA_D
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORASTRABAJADASMAÑANA_D")
            _HORASTRABAJADASMAÑANA_D = StructuralObject.SetValidValue(value, "HORASTRABAJADASMAÑANA_D")
            ReportPropertyChanged("HORASTRABAJADASMAÑANA_D")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORASTRABAJADASMAÑANAEXTRA_D() As Nullable(Of Decimal)
        Get
            Return _HORASTRABAJADASMAÑANAEXTRA_D
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORASTRABAJADASMAÑANAEXTRA_D")
            _HORASTRABAJADASMAÑANAEXTRA_D = StructuralObject.SetValidValue(value, "HORASTRABAJADASMAÑANAEXTRA_D")
            ReportPropertyChanged("HORASTRABAJADASMAÑANAEXTRA_D")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORAINICIOTARDE_D() As Nullable(Of Decimal)
        Get
            Return _HORAINICIOTARDE_D
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORAINICIOTARDE_D")
            _HORAINICIOTARDE_D = StructuralObject.SetValidValue(value, "HORAINICIOTARDE_D")
            ReportPropertyChanged("HORAINICIOTARDE_D")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORAFINTARDE_D() As Nullable(Of Decimal)
        Get
            Return _HORAFINTARDE_D
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORAFINTARDE_D")
            _HORAFINTARDE_D = StructuralObject.SetValidValue(value, "HORAFINTARDE_D")
            ReportPropertyChanged("HORAFINTARDE_D")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORAINICIOTARDEEXTRA_D() As Nullable(Of Decimal)
        Get
            Return _HORAINICIOTARDEEXTRA_D
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORAINICIOTARDEEXTRA_D")
            _HORAINICIOTARDEEXTRA_D = StructuralObject.SetValidValue(value, "HORAINICIOTARDEEXTRA_D")
            ReportPropertyChanged("HORAINICIOTARDEEXTRA_D")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORAFINTARDEEXTRA_D() As Nullable(Of Decimal)
        Get
            Return _HORAFINTARDEEXTRA_D
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORAFINTARDEEXTRA_D")
            _HORAFINTARDEEXTRA_D = StructuralObject.SetValidValue(value, "HORAFINTARDEEXTRA_D")
            ReportPropertyChanged("HORAFINTARDEEXTRA_D")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORASTRABAJADASTARDE_D() As Nullable(Of Decimal)
        Get
            Return _HORASTRABAJADASTARDE_D
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORASTRABAJADASTARDE_D")
            _HORASTRABAJADASTARDE_D = StructuralObject.SetValidValue(value, "HORASTRABAJADASTARDE_D")
            ReportPropertyChanged("HORASTRABAJADASTARDE_D")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORASTRABAJADASTARDEEXTRAS_D() As Nullable(Of Decimal)
        Get
            Return _HORASTRABAJADASTARDEEXTRAS_D
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORASTRABAJADASTARDEEXTRAS_D")
            _HORASTRABAJADASTARDEEXTRAS_D = StructuralObject.SetValidValue(value, "HORASTRABAJADASTARDEEXTRAS_D")
            ReportPropertyChanged("HORASTRABAJADASTARDEEXTRAS_D")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property OBSERVACIONES() As String
        Get
            Return _OBSERVACIONES
        End Get
        Set(value As String)
            ReportPropertyChanging("OBSERVACIONES")
            ' The True argument is isNullable. With False, SetValidValue would throw a
            ' ConstraintException when given Nothing.
            _OBSERVACIONES = StructuralObject.SetValidValue(value, True, "OBSERVACIONES")
            ReportPropertyChanged("OBSERVACIONES")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EXPEDIENTEECO() As String
        Get
            Return _EXPEDIENTEECO
        End Get
        Set(value As String)
            ReportPropertyChanging("EXPEDIENTEECO")
            ' Follows the same nullable-string rule as OBSERVACIONES: Nothing is stored as
            ' Nothing, not converted to an empty string.
            _EXPEDIENTEECO = StructuralObject.SetValidValue(value, True, "EXPEDIENTEECO")
            ReportPropertyChanged("EXPEDIENTEECO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORASRECUPERABLES() As Nullable(Of Decimal)
        Get
            Return _HORASRECUPERABLES
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORASRECUPERABLES")
            ' The stored number is a tick count written by HORASRECUPERABLESTS, not a count of
            ' hours.
            _HORASRECUPERABLES = StructuralObject.SetValidValue(value, "HORASRECUPERABLES")
            ReportPropertyChanged("HORASRECUPERABLES")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAOCURRENCIAFIN() As Nullable(Of DateTime)
        Get
            Return _FECHAOCURRENCIAFIN
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("FECHAOCURRENCIAFIN")
            _FECHAOCURRENCIAFIN = StructuralObject.SetValidValue(value, "FECHAOCURRENCIAFIN")
            ReportPropertyChanged("FECHAOCURRENCIAFIN")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NUMERODEDIAS() As Nullable(Of Integer)
        Get
            Return _NUMERODEDIAS
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("NUMERODEDIAS")
            _NUMERODEDIAS = StructuralObject.SetValidValue(value, "NUMERODEDIAS")
            ReportPropertyChanged("NUMERODEDIAS")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ADJUNTO() As Boolean
        Get
            Return _ADJUNTO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ADJUNTO")
            ' The Boolean overload of SetValidValue has no null case to check, because the column
            ' is non-nullable.
            _ADJUNTO = StructuralObject.SetValidValue(value, "ADJUNTO")
            ReportPropertyChanged("ADJUNTO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDASISTENCIARELACIONADA() As Nullable(Of Integer)
        Get
            Return _IDASISTENCIARELACIONADA
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDASISTENCIARELACIONADA")
            _IDASISTENCIARELACIONADA = StructuralObject.SetValidValue(value, "IDASISTENCIARELACIONADA")
            ReportPropertyChanged("IDASISTENCIARELACIONADA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDOPCIONSELECCIONADA() As Nullable(Of Integer)
        Get
            Return _IDOPCIONSELECCIONADA
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDOPCIONSELECCIONADA")
            _IDOPCIONSELECCIONADA = StructuralObject.SetValidValue(value, "IDOPCIONSELECCIONADA")
            ReportPropertyChanged("IDOPCIONSELECCIONADA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NUMEROELEMENTOS() As Nullable(Of Integer)
        Get
            Return _NUMEROELEMENTOS
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("NUMEROELEMENTOS")
            _NUMEROELEMENTOS = StructuralObject.SetValidValue(value, "NUMEROELEMENTOS")
            ReportPropertyChanged("NUMEROELEMENTOS")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore stop XmlSerializer and SOAP formatting from walking into the
    ''' related entity, while DataMember still includes it for DataContractSerializer.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationProperty("Model", "ASISTENCIAS_FK_01", "INCIDENCIASCONTROLHORARIO")>
    Public Property INCIDENCIASCONTROLHORARIO() As INCIDENCIASCONTROLHORARIO
        Get
            ' Reads the Value of the EntityReference for the INCIDENCIASCONTROLHORARIO end of
            ' ASISTENCIAS_FK_01, and gives Nothing when no related entity is present.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of INCIDENCIASCONTROLHORARIO)("Model.ASISTENCIAS_FK_01", "INCIDENCIASCONTROLHORARIO").Value
        End Get
        Set(value As INCIDENCIASCONTROLHORARIO)
            ' Assigning an entity replaces the current related one, and assigning Nothing removes
            ' the relationship.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of INCIDENCIASCONTROLHORARIO)("Model.ASISTENCIAS_FK_01", "INCIDENCIASCONTROLHORARIO").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property INCIDENCIASCONTROLHORARIOReference() As EntityReference(Of INCIDENCIASCONTROLHORARIO)
        Get
            ' Exposes the EntityReference itself, so callers can Load it, test IsLoaded or read
            ' its EntityKey without going through Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of INCIDENCIASCONTROLHORARIO)("Model.ASISTENCIAS_FK_01", "INCIDENCIASCONTROLHORARIO")
        End Get
        Set(value As EntityReference(Of INCIDENCIASCONTROLHORARIO))
            ' A Nothing reference is ignored, so clearing the relation has to go through the
            ' INCIDENCIASCONTROLHORARIO property. A non-Nothing value is attached with
            ' InitializeRelatedReference, which is how a deserialized reference object gets wired
            ' back in.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of INCIDENCIASCONTROLHORARIO)("Model.ASISTENCIAS_FK_01", "INCIDENCIASCONTROLHORARIO", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationProperty("Model", "ASISTENCIAS_FK_02", "PERSONAS")>
    Public Property PERSONAS() As PERSONAS
        Get
            ' Uses the same reference pattern as FK_01, for the PERSONAS end of ASISTENCIAS_FK_02.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ASISTENCIAS_FK_02", "PERSONAS").Value
        End Get
        Set(value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ASISTENCIAS_FK_02", "PERSONAS").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ASISTENCIAS_FK_02", "PERSONAS")
        End Get
        Set(value As EntityReference(Of PERSONAS))
            ' Ignores Nothing, as the other Reference setters do; clear PERSONAS through its own
            ' property.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.ASISTENCIAS_FK_02", "PERSONAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ASISTENCIAS_FK_03 links this entity type to itself. For a record X, X.ASISTENCIAS1 holds
    ''' every record whose ASISTENCIAS2 is X.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationProperty("Model", "ASISTENCIAS_FK_03", "ASISTENCIAS1")>
    Public Property ASISTENCIAS1() As EntityCollection(Of ASISTENCIAS)
        Get
            ' Returns the live EntityCollection rather than a copy, so Add and Remove on it change
            ' the relationships themselves.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ASISTENCIAS)("Model.ASISTENCIAS_FK_03", "ASISTENCIAS1")
        End Get
        Set(value As EntityCollection(Of ASISTENCIAS))
            ' Only attaches a supplied collection; Nothing is ignored, so callers empty the
            ' relation by removing items instead.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ASISTENCIAS)("Model.ASISTENCIAS_FK_03", "ASISTENCIAS1", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationProperty("Model", "ASISTENCIAS_FK_03", "ASISTENCIAS")>
    Public Property ASISTENCIAS2() As ASISTENCIAS
        Get
            ' The role name "ASISTENCIAS", not "ASISTENCIAS1", selects the single end of the
            ' self-association.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ASISTENCIAS)("Model.ASISTENCIAS_FK_03", "ASISTENCIAS").Value
        End Get
        Set(value As ASISTENCIAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ASISTENCIAS)("Model.ASISTENCIAS_FK_03", "ASISTENCIAS").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ASISTENCIAS2Reference() As EntityReference(Of ASISTENCIAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ASISTENCIAS)("Model.ASISTENCIAS_FK_03", "ASISTENCIAS")
        End Get
        Set(value As EntityReference(Of ASISTENCIAS))
            ' Ignores Nothing in the same way as the other Reference setters.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ASISTENCIAS)("Model.ASISTENCIAS_FK_03", "ASISTENCIAS", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationProperty("Model", "ASISTENCIAS_FK_04", "ENUMERACIONES")>
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            ' Uses the same reference pattern for the ENUMERACIONES end of ASISTENCIAS_FK_04.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ASISTENCIAS_FK_04", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ASISTENCIAS_FK_04", "ENUMERACIONES").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ASISTENCIAS_FK_04", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.ASISTENCIAS_FK_04", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationProperty("Model", "ESTADOSASISTENCIA_FK1", "ESTADOSASISTENCIA")>
    Public Property ESTADOSASISTENCIA() As EntityCollection(Of ESTADOSASISTENCIA)
        Get
            ' These are the state rows of this record, the collection that ESTADOACTUAL sorts to
            ' pick the current state.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ESTADOSASISTENCIA)("Model.ESTADOSASISTENCIA_FK1", "ESTADOSASISTENCIA")
        End Get
        Set(value As EntityCollection(Of ESTADOSASISTENCIA))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ESTADOSASISTENCIA)("Model.ESTADOSASISTENCIA_FK1", "ESTADOSASISTENCIA", value)
            End If
        End Set
    End Property

    #Region "Reglas de Negocio"

    Public ReadOnly Property ESTADOACTUAL As String
        Get

            ' Sorts in memory by FECHAHORA and then by IDESTADOASISTENCIA, and takes Last, so ties
            ' on FECHAHORA go to the higher id. A state whose FECHAHORA is Nothing sorts before
            ' dated ones. Last throws InvalidOperationException on an empty collection, and the
            ' winning row's TIPOSESTADOSASISTENCIA must be available or the read fails.
            Return Me.ESTADOSASISTENCIA.OrderBy(Function(x) x.FECHAHORA).ThenBy(Function(x) x.IDESTADOASISTENCIA).Last.TIPOSESTADOSASISTENCIA.ESTADO


        End Get
    End Property

    Public ReadOnly Property AÑOOCURRENCIA As Integer
        Get
            ' Returns 0 rather than Nothing when there is no occurrence date, so any code that
            ' groups by year sees undated records under 0.
            If Me.FECHAOCURRENCIA.HasValue Then

                Return Me.FECHAOCURRENCIA.Value.Year
            Else
                Return 0

            End If
        End Get
    End Property

    Public ReadOnly Property NOMBREMES As String
        Get
            If Me.FECHAOCURRENCIA.HasValue Then
                Dim o As String
                ' The two-digit prefix makes plain string sorting follow calendar order:
                ' "09-Septiembre" sorts before "10-Octubre", whereas bare names would put "Abril"
                ' first. An occurrence in March gives "03-Marzo".
                Select Case Me.FECHAOCURRENCIA.Value.Month
                    Case 1
                        o = "01-Enero"
                    Case 2
                        o = "02-Febrero"
                    Case 3
                        o = "03-Marzo"
                    Case 4
                        o = "04-Abril"
                    Case 5
                        o = "05-Mayo"
                    Case 6
                        o = "06-Junio"
                    Case 7
                        o = "07-Julio"
                    Case 8
                        o = "08-Agosto"
                    Case 9
                        o = "09-Septiembre"
                    Case 10
                        o = "10-Octubre"
                    Case 11
                        o = "11-Noviembre"
                    Case 12
                        o = "12-Diciembre"
                    Case Else
                        o = ""

                End Select
                Return o
            Else
                ' With no date this returns Nothing, unlike MES and AÑOOCURRENCIA, which return 0.
                Return Nothing

            End If
        End Get
    End Property

    Public ReadOnly Property MES As Integer
        Get
            ' Gives the month number, 1 to 12, matching the prefix used by NOMBREMES, or 0 when
            ' there is no date.
            If Me.FECHAOCURRENCIA.HasValue Then

                Return Me.FECHAOCURRENCIA.Value.Month
            Else
                Return 0

            End If
        End Get
    End Property

    Public ReadOnly Property DIA As Nullable(Of DateTime)
        Get
            If Me.FECHAOCURRENCIA.HasValue Then

                ' Dropping the time part lets two occurrences on the same day at 09:00 and at
                ' 17:30 compare equal.
                Return Me.FECHAOCURRENCIA.Value.Date
            Else
                Return Nothing

            End If
        End Get
    End Property

    ''' <summary>
    ''' Each *STRING property chains text, then HoraStringATimeSpan, then the TimeSpan property,
    ''' then the Decimal ticks in the *_D property, whose setter reports the tracked change. The
    ''' text format is whatever the tsl5.Extensiones methods define.
    ''' </summary>
    Public Property HORASCOMPENSACIONSTRING As String
        Get
            Return HORASCOMPENSACION.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORASCOMPENSACION = value.HoraStringATimeSpan
            ' OnPropertyChanged only raises PropertyChanged for the string name; the tracked
            ' change was already reported under the *_D name, and nothing is raised under the
            ' TimeSpan property's name.
            OnPropertyChanged("HORASCOMPENSACIONSTRING")
        End Set
    End Property


    ''' <summary>
    ''' Text view of HORASTRABAJADASMAÑANA; a write ends in HORASTRABAJADASMAÑANA_D.
    ''' </summary>
    Public Property HORASTRABAJADASMAÑANASTRING As String
        Get
            Return HORASTRABAJADASMAÑANA.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORASTRABAJADASMAÑANA = value.HoraStringATimeSpan
            OnPropertyChanged("HORASTRABAJADASMAÑANASTRING")
        End Set
    End Property

    ''' <summary>
    ''' Text view of the extra morning worked time; a write ends in HORASTRABAJADASMAÑANAEXTRA_D.
    ''' </summary>
    Public Property HORASTRABAJADASMAÑANAEXTRASTRING As String
        Get
            Return HORASTRABAJADASMAÑANAEXTRA.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORASTRABAJADASMAÑANAEXTRA = value.HoraStringATimeSpan
            OnPropertyChanged("HORASTRABAJADASMAÑANAEXTRASTRING")
        End Set
    End Property

    ''' <summary>
    ''' Text view of the afternoon worked time, stored in HORASTRABAJADASTARDE_D.
    ''' </summary>
    Public Property HORASTRABAJADASTARDESTRING As String
        Get
            Return HORASTRABAJADASTARDE.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORASTRABAJADASTARDE = value.HoraStringATimeSpan
            OnPropertyChanged("HORASTRABAJADASTARDESTRING")
        End Set
    End Property

    ''' <summary>
    ''' Goes through HORASRECUPERABLESTS, so the ticks land in HORASRECUPERABLES, which has no _D
    ''' suffix.
    ''' </summary>
    Public Property HORASRECUPERABLESSTRING As String
        Get
            Return HORASRECUPERABLESTS.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORASRECUPERABLESTS = value.HoraStringATimeSpan
            OnPropertyChanged("HORASRECUPERABLESSTRING")
        End Set
    End Property

    ''' <summary>
    ''' The backing TimeSpan property here is named HORASTRABAJADASTARDEEXTRAS, with a trailing S,
    ''' unlike the morning counterpart.
    ''' </summary>
    Public Property HORASTRABAJADASTARDEEXTRASTRING As String
        Get
            Return HORASTRABAJADASTARDEEXTRAS.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORASTRABAJADASTARDEEXTRAS = value.HoraStringATimeSpan
            OnPropertyChanged("HORASTRABAJADASTARDEEXTRASTRING")
        End Set
    End Property
    ''' <summary>
    ''' Text view of HORAINCIDENCIA, stored in HORAINCIDENCIA_D.
    ''' </summary>
    Public Property HORAINCIDENCIASTRING As String
        Get
            Return HORAINCIDENCIA.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORAINCIDENCIA = value.HoraStringATimeSpan
            OnPropertyChanged("HORAINCIDENCIASTRING")
        End Set
    End Property


    ''' <summary>
    ''' Text view of the morning start time, stored as ticks in HORAINICIOMAÑANA_D.
    ''' </summary>
    Public Property HORAINICIOMAÑANASTRING As String
        Get
            Return HORAINICIOMAÑANA.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORAINICIOMAÑANA = value.HoraStringATimeSpan
            OnPropertyChanged("HORAINICIOMAÑANASTRING")
        End Set
    End Property

    ''' <summary>
    ''' Text view of the extra morning start, stored in HORAINICIOMAÑANAEXTRA_D.
    ''' </summary>
    Public Property HORAINICIOMAÑANAEXTRASTRING As String
        Get
            Return HORAINICIOMAÑANAEXTRA.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORAINICIOMAÑANAEXTRA = value.HoraStringATimeSpan
            OnPropertyChanged("HORAINICIOMAÑANAEXTRASTRING")
        End Set
    End Property


    ''' <summary>
    ''' Text view of the afternoon start, stored in HORAINICIOTARDE_D.
    ''' </summary>
    Public Property HORAINICIOTARDESTRING As String
        Get
            Return HORAINICIOTARDE.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORAINICIOTARDE = value.HoraStringATimeSpan
            OnPropertyChanged("HORAINICIOTARDESTRING")
        End Set
    End Property

    ''' <summary>
    ''' Text view of the extra afternoon start, stored in HORAINICIOTARDEEXTRA_D.
    ''' </summary>
    Public Property HORAINICIOTARDEEXTRASTRING As String
        Get
            Return HORAINICIOTARDEEXTRA.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORAINICIOTARDEEXTRA = value.HoraStringATimeSpan
            OnPropertyChanged("HORAINICIOTARDEEXTRASTRING")
        End Set
    End Property


    ''' <summary>
    ''' Text view of the morning end time, stored in HORAFINMAÑANA_D.
    ''' </summary>
    Public Property HORAFINMAÑANASTRING As String
        Get
            Return HORAFINMAÑANA.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORAFINMAÑANA = value.HoraStringATimeSpan
            OnPropertyChanged("HORAFINMAÑANASTRING")
        End Set
    End Property

    ''' <summary>
    ''' Text view of the extra morning end, stored in HORAFINMAÑANAEXTRA_D.
    ''' </summary>
    Public Property HORAFINMAÑANAEXTRASTRING As String
        Get
            Return HORAFINMAÑANAEXTRA.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORAFINMAÑANAEXTRA = value.HoraStringATimeSpan
            OnPropertyChanged("HORAFINMAÑANAEXTRASTRING")
        End Set
    End Property


    ''' <summary>
    ''' Text view of the afternoon end time, stored in HORAFINTARDE_D; it is separate from the
    ''' FECHAFINTARDE date column.
    ''' </summary>
    Public Property HORAFINTARDESTRING As String
        Get
            Return HORAFINTARDE.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORAFINTARDE = value.HoraStringATimeSpan
            OnPropertyChanged("HORAFINTARDESTRING")
        End Set
    End Property

    ''' <summary>
    ''' Text view of the extra afternoon end, stored in HORAFINTARDEEXTRA_D.
    ''' </summary>
    Public Property HORAFINTARDEEXTRASTRING As String
        Get
            Return HORAFINTARDEEXTRA.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORAFINTARDEEXTRA = value.HoraStringATimeSpan
            OnPropertyChanged("HORAFINTARDEEXTRASTRING")
        End Set
    End Property


    ''' <summary>
    ''' True for a Saturday or Sunday, or for any day that has a FIESTAS row with an equal FECHA.
    ''' For example, a Saturday gives True whatever FIESTAS holds, and a Wednesday gives True only
    ''' if it is listed there.
    ''' </summary>
    Public ReadOnly Property SABDOMFIES As Boolean
        Get

            ' Every read opens its own parlamentoEntities, separate from any context that tracks
            ' this entity, runs the count query and disposes the context on leaving the Using
            ' block.
            Using entidades As New parlamentoEntities

                ' FECHAOCURRENCIA must have a value, because .Value throws otherwise. Or evaluates
                ' both sides, so the FIESTAS count runs even on weekends. The holiday match compares
                ' only the date part of the occurrence, so an occurrence at 09:00 equals a FECHA
                ' stored at midnight.
                Dim dia As DateTime = Me.FECHAOCURRENCIA.Value.Date
                Return ((Me.FECHAOCURRENCIA.Value.DayOfWeek = DayOfWeek.Sunday) Or (Me.FECHAOCURRENCIA.Value.DayOfWeek = DayOfWeek.Saturday)) Or (entidades.FIESTAS.Where(Function(x) x.FECHA = dia).Count > 0)
            End Using

        End Get
    End Property

    ''' <summary>
    ''' These three properties have no EdmScalarProperty or DataMember attribute, so they are not
    ''' persisted, not change-tracked and not in the data contract; RellenaUAsistencia fills them.
    ''' </summary>
    Public Property UltimoEstado_TMP As Integer?
    Public Property DescripcionUltimoEstado_TMP As String
    Public Property FechaHoraUltimoEstado_TMP As Nullable(Of DateTime)


    ''' <summary>
    ''' Fills the _TMP properties for each record in lAsistencias from the database's state rows.
    ''' Passing Nothing for the list throws at the Select; an empty list skips the loop entirely.
    ''' </summary>
    Public Shared Sub RellenaUAsistencia(bd As parlamentoEntities, lAsistencias As List(Of ASISTENCIAS))

        ' Loads every state type once, so descriptions are matched in memory instead of being
        ' fetched per record.
        Dim lTiposEstado As List(Of TIPOSESTADOSASISTENCIA) = bd.TIPOSESTADOSASISTENCIA.ToList()
        ' Collects the keys so the state query is limited to these records through Contains;
        ' duplicate records in the list just repeat an id.
        Dim lIds As List(Of Integer) = lAsistencias.Select(Function(y) y.IDASISTENCIA).ToList
        ' lEstados is a query, not a list: it runs when enumerated, which here means once per loop
        ' iteration, and it projects only the three columns needed.
        Dim lEstados = bd.ESTADOSASISTENCIA.Where(Function(x) lIds.Contains(x.IDASISTENCIA)).Select(Function(x) New With {.IDASISTENCIA = x.IDASISTENCIA, .IDESTADO = x.IDESTADO, .FECHAHORA = x.FECHAHORA})


        For Each oAsistencia In lAsistencias
            ' Takes the newest state by FECHAHORA for this record. There is no secondary order, so
            ' on equal FECHAHORA the database decides which row comes first, whereas ESTADOACTUAL
            ' breaks such ties by IDESTADOASISTENCIA.
            Dim uEstado = lEstados.Where(Function(x) x.IDASISTENCIA = oAsistencia.IDASISTENCIA). _
            OrderByDescending(Function(x) x.FECHAHORA.Value).FirstOrDefault

            If Not uEstado Is Nothing Then
                oAsistencia.UltimoEstado_TMP = uEstado.IDESTADO
                oAsistencia.FechaHoraUltimoEstado_TMP = uEstado.FECHAHORA
                ' Matches IDESTADO against IDTIPOESTADOASISTENCIA. .Value throws if IDESTADO is
                ' Nothing, and First throws InvalidOperationException if no type has that id.
                oAsistencia.DescripcionUltimoEstado_TMP = lTiposEstado.First(Function(x) x.IDTIPOESTADOASISTENCIA = uEstado.IDESTADO.Value).ESTADO
            Else
                ' A record with no states gets Nothing for its id and date but "" for its
                ' description, so text bound to the description shows blank.
                oAsistencia.UltimoEstado_TMP = Nothing
                oAsistencia.FechaHoraUltimoEstado_TMP = Nothing
                oAsistencia.DescripcionUltimoEstado_TMP = ""
            End If

        Next

    End Sub
    ''' <summary>
    ''' Holds file bytes in memory only, since it has no model attribute. The setter raises
    ''' PropertyChanged under the name ContieneFichero rather than Ficherotmp, so bindings to
    ''' Ficherotmp itself are not notified.
    ''' </summary>
    Public Property Ficherotmp As Byte()

        Get
            Return _FicheroTmp
        End Get
        Set(value As Byte())
            _FicheroTmp = value
            OnPropertyChanged("ContieneFichero")
        End Set
    End Property

    ''' <summary>
    ''' A plain in-memory flag whose setter raises no notification.
    ''' </summary>
    Public Property FicheroEliminadoTmp As Boolean
        Get
            Return _FicheroEliminadoTmp
        End Get
        Set(value As Boolean)
            _FicheroEliminadoTmp = value
        End Set
    End Property


    Private _FicheroTmp As Byte()
    Private _FicheroEliminadoTmp As Boolean
    ''' <summary>
    ''' Reads only the persisted ADJUNTO flag, so a file held in Ficherotmp but not yet saved does
    ''' not change this text.
    ''' </summary>
    Public ReadOnly Property VerFichero As String
        Get
            If Me.ADJUNTO Then
                Return "Ver fichero"
            Else
                Return ""

            End If
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Exposes HORASCOMPENSACION_D as a TimeSpan. For example, 1 h 30 min is stored as
    ''' 54,000,000,000 ticks.
    ''' </summary>
    Public Property HORASCOMPENSACION() As Nullable(Of TimeSpan)
        Get
            If Me.HORASCOMPENSACION_D.HasValue Then

                ' Convert.ToInt64 rounds a fractional Decimal to the nearest whole tick (ties to
                ' even) and throws OverflowException beyond the Int64 range.
                Return New TimeSpan(Convert.ToInt64(Me.HORASCOMPENSACION_D.Value))
            Else
                Return Nothing

            End If
        End Get
        Set(value As Nullable(Of TimeSpan))

            If value.HasValue Then
                ' New Decimal(Long) is exact, so any TimeSpan round-trips unchanged; the write
                ' goes through HORASCOMPENSACION_D's setter and is change-tracked there.
                Me.HORASCOMPENSACION_D = New Decimal(value.Value.Ticks)
            Else
                ' Assigning Nothing clears the stored column instead of writing zero ticks.
                Me.HORASCOMPENSACION_D = Nothing
            End If

        End Set
    End Property


    ''' <summary>
    ''' Uses the same tick conversion for HORAINCIDENCIA_D; a TimeSpan of 00:15 is stored as
    ''' 9,000,000,000.
    ''' </summary>
    Public Property HORAINCIDENCIA() As Nullable(Of TimeSpan)
        Get
            If Me.HORAINCIDENCIA_D.HasValue Then

                Return New TimeSpan(Convert.ToInt64(Me.HORAINCIDENCIA_D.Value))
            Else
                Return Nothing

            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                Me.HORAINCIDENCIA_D = New Decimal(value.Value.Ticks)
            Else
                Me.HORAINCIDENCIA_D = Nothing
            End If

        End Set
    End Property

    ''' <summary>
    ''' Tick wrapper for the morning start; a start at 08:00 is stored as 288,000,000,000.
    ''' </summary>
    Public Property HORAINICIOMAÑANA() As Nullable(Of TimeSpan)
        Get
            If Me.HORAINICIOMAÑANA_D.HasValue Then

                Return New TimeSpan(Convert.ToInt64(Me.HORAINICIOMAÑANA_D.Value))
            Else
                Return Nothing

            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                Me.HORAINICIOMAÑANA_D = New Decimal(value.Value.Ticks)
            Else
                Me.HORAINICIOMAÑANA_D = Nothing
            End If

        End Set
    End Property


    ''' <summary>
    ''' Tick wrapper for the morning end; reading a stored value gives back the exact TimeSpan that
    ''' was written.
    ''' </summary>
    Public Property HORAFINMAÑANA() As Nullable(Of TimeSpan)
        Get
            If Me.HORAFINMAÑANA_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(Me.HORAFINMAÑANA_D.Value))
            Else
                Return Nothing

            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                Me.HORAFINMAÑANA_D = New Decimal(value.Value.Ticks)
            Else
                Me.HORAFINMAÑANA_D = Nothing
            End If

        End Set
    End Property


    ''' <summary>
    ''' Tick wrapper for HORAINICIOMAÑANAEXTRA_D; Nothing in either direction maps to Nothing.
    ''' </summary>
    Public Property HORAINICIOMAÑANAEXTRA() As Nullable(Of TimeSpan)
        Get
            If Me.HORAINICIOMAÑANAEXTRA_D.HasValue Then

                Return New TimeSpan(Convert.ToInt64(Me.HORAINICIOMAÑANAEXTRA_D.Value))
            Else
                Return Nothing

            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                Me.HORAINICIOMAÑANAEXTRA_D = New Decimal(value.Value.Ticks)
            Else
                Me.HORAINICIOMAÑANAEXTRA_D = Nothing
            End If

        End Set
    End Property


    ''' <summary>
    ''' Tick wrapper for HORAFINMAÑANAEXTRA_D.
    ''' </summary>
    Public Property HORAFINMAÑANAEXTRA() As Nullable(Of TimeSpan)
        Get
            If Me.HORAFINMAÑANAEXTRA_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(Me.HORAFINMAÑANAEXTRA_D.Value))
            Else
                Return Nothing

            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                Me.HORAFINMAÑANAEXTRA_D = New Decimal(value.Value.Ticks)
            Else
                Me.HORAFINMAÑANAEXTRA_D = Nothing
            End If

        End Set
    End Property


    ''' <summary>
    ''' Tick wrapper for the morning worked time; a duration of 4 h is stored as 144,000,000,000.
    ''' </summary>
    Public Property HORASTRABAJADASMAÑANA() As Nullable(Of TimeSpan)
        Get
            If Me.HORASTRABAJADASMAÑANA_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(Me.HORASTRABAJADASMAÑANA_D.Value))
            Else
                Return Nothing

            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                Me.HORASTRABAJADASMAÑANA_D = New Decimal(value.Value.Ticks)
            Else
                Me.HORASTRABAJADASMAÑANA_D = Nothing
            End If

        End Set
    End Property


    ''' <summary>
    ''' Tick wrapper for HORASTRABAJADASMAÑANAEXTRA_D.
    ''' </summary>
    Public Property HORASTRABAJADASMAÑANAEXTRA() As Nullable(Of TimeSpan)
        Get
            If Me.HORASTRABAJADASMAÑANAEXTRA_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(Me.HORASTRABAJADASMAÑANAEXTRA_D.Value))
            Else
                Return Nothing

            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                Me.HORASTRABAJADASMAÑANAEXTRA_D = New Decimal(value.Value.Ticks)
            Else
                Me.HORASTRABAJADASMAÑANAEXTRA_D = Nothing
            End If

        End Set
    End Property


    ''' <summary>
    ''' Tick wrapper for the afternoon start; a TimeSpan of 15:00 is stored as 540,000,000,000.
    ''' </summary>
    Public Property HORAINICIOTARDE() As Nullable(Of TimeSpan)
        Get
            If Me.HORAINICIOTARDE_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(Me.HORAINICIOTARDE_D.Value))
            Else
                Return Nothing

            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                Me.HORAINICIOTARDE_D = New Decimal(value.Value.Ticks)
            Else
                Me.HORAINICIOTARDE_D = Nothing
            End If

        End Set
    End Property


    ''' <summary>
    ''' Tick wrapper for HORAFINTARDE_D.
    ''' </summary>
    Public Property HORAFINTARDE() As Nullable(Of TimeSpan)
        Get
            If Me.HORAFINTARDE_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(Me.HORAFINTARDE_D.Value))
            Else
                Return Nothing

            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                Me.HORAFINTARDE_D = New Decimal(value.Value.Ticks)
            Else
                Me.HORAFINTARDE_D = Nothing
            End If

        End Set
    End Property


    ''' <summary>
    ''' Tick wrapper for HORAINICIOTARDEEXTRA_D.
    ''' </summary>
    Public Property HORAINICIOTARDEEXTRA() As Nullable(Of TimeSpan)
        Get
            If Me.HORAINICIOTARDEEXTRA_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(Me.HORAINICIOTARDEEXTRA_D.Value))
            Else
                Return Nothing

            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                Me.HORAINICIOTARDEEXTRA_D = New Decimal(value.Value.Ticks)
            Else
                Me.HORAINICIOTARDEEXTRA_D = Nothing
            End If

        End Set
    End Property


    ''' <summary>
    ''' Tick wrapper for HORAFINTARDEEXTRA_D.
    ''' </summary>
    Public Property HORAFINTARDEEXTRA() As Nullable(Of TimeSpan)
        Get
            If Me.HORAFINTARDEEXTRA_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(Me.HORAFINTARDEEXTRA_D.Value))
            Else
                Return Nothing

            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                Me.HORAFINTARDEEXTRA_D = New Decimal(value.Value.Ticks)
            Else
                Me.HORAFINTARDEEXTRA_D = Nothing
            End If

        End Set
    End Property


    ''' <summary>
    ''' Tick wrapper for the afternoon worked time; a negative TimeSpan passes through as negative
    ''' ticks.
    ''' </summary>
    Public Property HORASTRABAJADASTARDE() As Nullable(Of TimeSpan)
        Get
            If Me.HORASTRABAJADASTARDE_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(Me.HORASTRABAJADASTARDE_D.Value))
            Else
                Return Nothing

            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                Me.HORASTRABAJADASTARDE_D = New Decimal(value.Value.Ticks)
            Else
                Me.HORASTRABAJADASTARDE_D = Nothing
            End If

        End Set
    End Property


    ''' <summary>
    ''' Tick wrapper for HORASTRABAJADASTARDEEXTRAS_D, the field whose name ends in EXTRAS.
    ''' </summary>
    Public Property HORASTRABAJADASTARDEEXTRAS() As Nullable(Of TimeSpan)
        Get
            If Me.HORASTRABAJADASTARDEEXTRAS_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(Me.HORASTRABAJADASTARDEEXTRAS_D.Value))
            Else
                Return Nothing

            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                Me.HORASTRABAJADASTARDEEXTRAS_D = New Decimal(value.Value.Ticks)
            Else
                Me.HORASTRABAJADASTARDEEXTRAS_D = Nothing
            End If

        End Set
    End Property


    ''' <summary>
    ''' Wraps HORASRECUPERABLES with the same tick encoding even though that column lacks the _D
    ''' suffix; HORASRECUPERABLESSTRING writes through here.
    ''' </summary>
    Public Property HORASRECUPERABLESTS() As Nullable(Of TimeSpan)
        Get
            If Me.HORASRECUPERABLES.HasValue Then
                Return New TimeSpan(Convert.ToInt64(Me.HORASRECUPERABLES.Value))
            Else
                Return Nothing

            End If
        End Get
        Set(value As Nullable(Of TimeSpan))
            If value.HasValue Then
                Me.HORASRECUPERABLES = New Decimal(value.Value.Ticks)
            Else
                Me.HORASRECUPERABLES = Nothing
            End If

        End Set
    End Property

End Class
