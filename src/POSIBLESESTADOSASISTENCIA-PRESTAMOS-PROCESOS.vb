' Maps three entity types of the Entity Framework model namespace Model onto classes derived from
' EntityObject, so an ObjectContext can track, load and save them. Each scalar property keeps its
' value in a private backing field. Every write goes through ReportPropertyChanging, then
' StructuralObject.SetValidValue, then ReportPropertyChanged, and that sequence is how the context
' learns of the edit. Navigation properties hold no field of their own: each one asks the entity's
' RelationshipManager for the end named by an association string and a role string, so those
' strings must match the model exactly. The shared Create functions fill the key and other
' non-nullable members, and leave nullable ones as Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Serializable plus DataContract with IsReference True let a graph of these entities serialize
''' while preserving object references, so an entity reached twice through navigation properties is
''' written once rather than duplicated or looped.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="POSIBLESESTADOSASISTENCIA")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class POSIBLESESTADOSASISTENCIA
    Inherits EntityObject
    
    ''' <summary>
    ''' Returns an instance not attached to any context, with only the key set;
    ''' IDTIPOESTADOASISTENCIA and IDESTADOSIGUIENTE stay Nothing and both navigation ends stay
    ''' empty until assigned.
    ''' </summary>
    Public Shared Function CreatePOSIBLESESTADOSASISTENCIA(iDPOSIBLEESTADOASISTENCIA As Integer) As POSIBLESESTADOSASISTENCIA
        Dim entidad As New POSIBLESESTADOSASISTENCIA()
        entidad.IDPOSIBLEESTADOASISTENCIA = iDPOSIBLEESTADOASISTENCIA
        Return entidad
    End Function


    ''' <summary>
    ''' Entity key. The setter compares before reporting: if the field holds 7, assigning 7 does
    ''' nothing and raises no notifications, while assigning 8 runs the Changing, store, Changed
    ''' sequence. The change tracker refuses key edits on an entity it tracks in a state other than
    ''' Added, so set the key before attaching, for example through the Create function.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDPOSIBLEESTADOASISTENCIA() As Integer
        Get
            Return Me._IDPOSIBLEESTADOASISTENCIA
        End Get
        Set(value As Integer)
            If (Me._IDPOSIBLEESTADOASISTENCIA <> value) Then
                Me.ReportPropertyChanging("IDPOSIBLEESTADOASISTENCIA")
                ' For a non-nullable Integer, SetValidValue returns the value unchanged, since an
                ' Integer cannot be Nothing.
                Me._IDPOSIBLEESTADOASISTENCIA = StructuralObject.SetValidValue(value, "IDPOSIBLEESTADOASISTENCIA")
                Me.ReportPropertyChanged("IDPOSIBLEESTADOASISTENCIA")
            End If
        End Set
    End Property
    Private _IDPOSIBLEESTADOASISTENCIA As Integer

    ''' <summary>
    ''' Nullable column. Unlike the key setter there is no equality check, so reassigning the
    ''' current value, or Nothing over Nothing, still raises both notifications.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDTIPOESTADOASISTENCIA() As Nullable(Of Integer)
        Get
            Return Me._IDTIPOESTADOASISTENCIA
        End Get
        Set(value As Nullable(Of Integer))
            ' ReportPropertyChanging must run before the field is written and
            ' ReportPropertyChanged after it. For an attached entity the tracker rejects a Changed
            ' report that has no matching Changing report, so keep the pair together and in this
            ' order.
            Me.ReportPropertyChanging("IDTIPOESTADOASISTENCIA")
            Me._IDTIPOESTADOASISTENCIA = StructuralObject.SetValidValue(value, "IDTIPOESTADOASISTENCIA")
            Me.ReportPropertyChanged("IDTIPOESTADOASISTENCIA")
        End Set
    End Property
    Private _IDTIPOESTADOASISTENCIA As Nullable(Of Integer)

    ''' <summary>
    ''' Same write pattern as IDTIPOESTADOASISTENCIA. Nothing in this class ties either nullable
    ''' integer to either navigation property below.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDESTADOSIGUIENTE() As Nullable(Of Integer)
        Get
            Return Me._IDESTADOSIGUIENTE
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("IDESTADOSIGUIENTE")
            Me._IDESTADOSIGUIENTE = StructuralObject.SetValidValue(value, "IDESTADOSIGUIENTE")
            Me.ReportPropertyChanged("IDESTADOSIGUIENTE")
        End Set
    End Property
    Private _IDESTADOSIGUIENTE As Nullable(Of Integer)

    ''' <summary>
    ''' First of two navigation properties to TIPOSESTADOSASISTENCIA, over association
    ''' POSIBLESESTADOSASISTENCIA_FK1. The getter returns the reference's Value, which is Nothing
    ''' while no related entity is loaded or attached. XmlIgnore and SoapIgnore leave it out of XML
    ''' and SOAP serialization, and DataMember keeps it in data-contract serialization.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "POSIBLESESTADOSASISTENCIA_FK1", "TIPOSESTADOSASISTENCIA")>
    Public Property TIPOSESTADOSASISTENCIA() As TIPOSESTADOSASISTENCIA
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSESTADOSASISTENCIA)("Model.POSIBLESESTADOSASISTENCIA_FK1", "TIPOSESTADOSASISTENCIA").Value
        End Get
        Set(value As TIPOSESTADOSASISTENCIA)
            ' Assigning sets the relationship through the reference instead of a field, so the
            ' context sees the two entities as linked; assigning Nothing clears the link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSESTADOSASISTENCIA)("Model.POSIBLESESTADOSASISTENCIA_FK1", "TIPOSESTADOSASISTENCIA").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself, whose Load, IsLoaded and EntityKey members let callers
    ''' load or key the relationship without going through Value. Browsable False hides it from
    ''' designer property grids.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property TIPOSESTADOSASISTENCIAReference() As EntityReference(Of TIPOSESTADOSASISTENCIA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSESTADOSASISTENCIA)("Model.POSIBLESESTADOSASISTENCIA_FK1", "TIPOSESTADOSASISTENCIA")
        End Get
        Set(value As EntityReference(Of TIPOSESTADOSASISTENCIA))
            ' A Nothing argument is ignored rather than clearing anything. A non-null reference is
            ' handed to InitializeRelatedReference, which adopts an existing reference object,
            ' such as one rebuilt by deserialization, as this end.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TIPOSESTADOSASISTENCIA)("Model.POSIBLESESTADOSASISTENCIA_FK1", "TIPOSESTADOSASISTENCIA", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Second navigation to the same entity type, over the distinct association
    ''' POSIBLESESTADOSASISTENCIA_FK2, so this property and TIPOSESTADOSASISTENCIA can point at two
    ''' different rows. The association string selects the end; the 1 suffix only keeps the property
    ''' names apart.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "POSIBLESESTADOSASISTENCIA_FK2", "TIPOSESTADOSASISTENCIA")>
    Public Property TIPOSESTADOSASISTENCIA1() As TIPOSESTADOSASISTENCIA
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSESTADOSASISTENCIA)("Model.POSIBLESESTADOSASISTENCIA_FK2", "TIPOSESTADOSASISTENCIA").Value
        End Get
        Set(value As TIPOSESTADOSASISTENCIA)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSESTADOSASISTENCIA)("Model.POSIBLESESTADOSASISTENCIA_FK2", "TIPOSESTADOSASISTENCIA").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property TIPOSESTADOSASISTENCIA1Reference() As EntityReference(Of TIPOSESTADOSASISTENCIA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSESTADOSASISTENCIA)("Model.POSIBLESESTADOSASISTENCIA_FK2", "TIPOSESTADOSASISTENCIA")
        End Get
        Set(value As EntityReference(Of TIPOSESTADOSASISTENCIA))
            ' Same Nothing guard as TIPOSESTADOSASISTENCIAReference, applied to the FK2
            ' association.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TIPOSESTADOSASISTENCIA)("Model.POSIBLESESTADOSASISTENCIA_FK2", "TIPOSESTADOSASISTENCIA", value)
            End If
        End Set
    End Property

End Class

''' <summary>
''' Besides its scalar columns, this entity exposes one collection end, AMORTIZACIONESPRESTAMOS, and
''' two single ends, NOMINAS and PERSONAS.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="PRESTAMOS")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class PRESTAMOS
    Inherits EntityObject
    
    ''' <summary>
    ''' Fills the key, both dates, IMPORTE, MESES, AMORTIZACION and SALDO, and each assignment
    ''' raises its own change notifications; IDPERSONA and IDNOMINAINICIO remain Nothing. No
    ''' relation between the arguments is checked. For example, FECHAFIN earlier than FECHAINICIO,
    ''' MESES of 0, or SALDO larger than IMPORTE are all stored as given.
    ''' </summary>
    Public Shared Function CreatePRESTAMOS(iDPRESTAMO As Integer, fECHAINICIO As Date, fECHAFIN As Date, iMPORTE As Decimal, mESES As Integer, aMORTIZACION As Decimal, sALDO As Decimal) As PRESTAMOS
        Dim entidad As New PRESTAMOS()
        entidad.IDPRESTAMO = iDPRESTAMO
        entidad.FECHAINICIO = fECHAINICIO
        entidad.FECHAFIN = fECHAFIN
        entidad.IMPORTE = iMPORTE
        entidad.MESES = mESES
        entidad.AMORTIZACION = aMORTIZACION
        entidad.SALDO = sALDO
        Return entidad
    End Function


    ''' <summary>
    ''' Same compare-then-report guard as the other key setters, with the same rule that a tracked,
    ''' non-Added entity cannot change its key.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDPRESTAMO() As Integer
        Get
            Return Me._IDPRESTAMO
        End Get
        Set(value As Integer)
            If (Me._IDPRESTAMO <> value) Then
                Me.ReportPropertyChanging("IDPRESTAMO")
                Me._IDPRESTAMO = StructuralObject.SetValidValue(value, "IDPRESTAMO")
                Me.ReportPropertyChanged("IDPRESTAMO")
            End If
        End Set
    End Property
    Private _IDPRESTAMO As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDPERSONA() As Nullable(Of Integer)
        Get
            Return Me._IDPERSONA
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Nullable(Of Integer)

    ''' <summary>
    ''' Date is a value type, so assigning Nothing in Visual Basic stores the type's default value
    ''' instead of a null, and SetValidValue accepts it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FECHAINICIO() As Date
        Get
            Return Me._FECHAINICIO
        End Get
        Set(value As Date)
            Me.ReportPropertyChanging("FECHAINICIO")
            Me._FECHAINICIO = StructuralObject.SetValidValue(value, "FECHAINICIO")
            Me.ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property
    Private _FECHAINICIO As Date

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FECHAFIN() As Date
        Get
            Return Me._FECHAFIN
        End Get
        Set(value As Date)
            Me.ReportPropertyChanging("FECHAFIN")
            Me._FECHAFIN = StructuralObject.SetValidValue(value, "FECHAFIN")
            Me.ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
    Private _FECHAFIN As Date

    ''' <summary>
    ''' This setter imposes no precision, scale or sign on the Decimal; the value is stored exactly
    ''' as passed.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IMPORTE() As Decimal
        Get
            Return Me._IMPORTE
        End Get
        Set(value As Decimal)
            Me.ReportPropertyChanging("IMPORTE")
            Me._IMPORTE = StructuralObject.SetValidValue(value, "IMPORTE")
            Me.ReportPropertyChanged("IMPORTE")
        End Set
    End Property
    Private _IMPORTE As Decimal

    ''' <summary>
    ''' No range check is applied here, so zero or negative counts are stored as given.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property MESES() As Integer
        Get
            Return Me._MESES
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("MESES")
            Me._MESES = StructuralObject.SetValidValue(value, "MESES")
            Me.ReportPropertyChanged("MESES")
        End Set
    End Property
    Private _MESES As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AMORTIZACION() As Decimal
        Get
            Return Me._AMORTIZACION
        End Get
        Set(value As Decimal)
            Me.ReportPropertyChanging("AMORTIZACION")
            Me._AMORTIZACION = StructuralObject.SetValidValue(value, "AMORTIZACION")
            Me.ReportPropertyChanged("AMORTIZACION")
        End Set
    End Property
    Private _AMORTIZACION As Decimal

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property SALDO() As Decimal
        Get
            Return Me._SALDO
        End Get
        Set(value As Decimal)
            Me.ReportPropertyChanging("SALDO")
            Me._SALDO = StructuralObject.SetValidValue(value, "SALDO")
            Me.ReportPropertyChanged("SALDO")
        End Set
    End Property
    Private _SALDO As Decimal

    ''' <summary>
    ''' Nullable scalar. This class does not tie it to the NOMINAS navigation property below.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDNOMINAINICIO() As Nullable(Of Integer)
        Get
            Return Me._IDNOMINAINICIO
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("IDNOMINAINICIO")
            Me._IDNOMINAINICIO = StructuralObject.SetValidValue(value, "IDNOMINAINICIO")
            Me.ReportPropertyChanged("IDNOMINAINICIO")
        End Set
    End Property
    Private _IDNOMINAINICIO As Nullable(Of Integer)

    ''' <summary>
    ''' Collection end of association AMORTIZACIONESPRESTAMOS_FK_01. The getter returns the
    ''' EntityCollection held by the RelationshipManager, so Add and Remove on it change
    ''' relationships directly. It is empty until related rows are loaded or added.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "AMORTIZACIONESPRESTAMOS_FK_01", "AMORTIZACIONESPRESTAMOS")>
    Public Property AMORTIZACIONESPRESTAMOS() As EntityCollection(Of AMORTIZACIONESPRESTAMOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AMORTIZACIONESPRESTAMOS)("Model.AMORTIZACIONESPRESTAMOS_FK_01", "AMORTIZACIONESPRESTAMOS")
        End Get
        Set(value As EntityCollection(Of AMORTIZACIONESPRESTAMOS))
            ' A Nothing argument is ignored. A non-null collection goes to
            ' InitializeRelatedCollection, which makes that collection object the one this end
            ' returns; this is the path used when a collection arrives through deserialization.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AMORTIZACIONESPRESTAMOS)("Model.AMORTIZACIONESPRESTAMOS_FK_01", "AMORTIZACIONESPRESTAMOS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Single end of PRESTAMOS_FK_01. The getter yields Nothing until the related entity is loaded
    ''' or attached.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "PRESTAMOS_FK_01", "NOMINAS")>
    Public Property NOMINAS() As NOMINAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.PRESTAMOS_FK_01", "NOMINAS").Value
        End Get
        Set(value As NOMINAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.PRESTAMOS_FK_01", "NOMINAS").Value = value
        End Set
    End Property

    ''' <summary>
    ''' The reference object for PRESTAMOS_FK_01, used to load or key the NOMINAS end explicitly. It
    ''' is hidden from property grids like the other Reference properties.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property NOMINASReference() As EntityReference(Of NOMINAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.PRESTAMOS_FK_01", "NOMINAS")
        End Get
        Set(value As EntityReference(Of NOMINAS))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINAS)("Model.PRESTAMOS_FK_01", "NOMINAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Single end of PRESTAMOS_FK_02. Reading PERSONAS and reading PERSONASReference.Value give the
    ''' same entity, because both ask the RelationshipManager for the same association and role.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "PRESTAMOS_FK_02", "PERSONAS")>
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PRESTAMOS_FK_02", "PERSONAS").Value
        End Get
        Set(value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PRESTAMOS_FK_02", "PERSONAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PRESTAMOS_FK_02", "PERSONAS")
        End Get
        Set(value As EntityReference(Of PERSONAS))
            ' Same Nothing guard as the other Reference setters; passing Nothing leaves the
            ' current reference untouched.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.PRESTAMOS_FK_02", "PERSONAS", value)
            End If
        End Set
    End Property

End Class

''' <summary>
''' Holds a key, three nullable strings, four nullable integers and four single navigation ends over
''' associations PROCESOS_FK1 to PROCESOS_FK4.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="PROCESOS")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class PROCESOS
    Inherits EntityObject
    
    ''' <summary>
    ''' Only the key is set; the strings, nullable integers and navigation ends all start empty.
    ''' </summary>
    Public Shared Function CreatePROCESOS(iDPROCESOS As Integer) As PROCESOS
        Dim entidad As New PROCESOS()
        entidad.IDPROCESOS = iDPROCESOS
        Return entidad
    End Function


    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDPROCESOS() As Integer
        Get
            Return Me._IDPROCESOS
        End Get
        Set(value As Integer)
            If (Me._IDPROCESOS <> value) Then
                Me.ReportPropertyChanging("IDPROCESOS")
                Me._IDPROCESOS = StructuralObject.SetValidValue(value, "IDPROCESOS")
                Me.ReportPropertyChanged("IDPROCESOS")
            End If
        End Set
    End Property
    Private _IDPROCESOS As Integer

    ''' <summary>
    ''' The True passed to SetValidValue marks the string as nullable, so Nothing is stored rather
    ''' than rejected; with False the framework would raise a constraint error on Nothing. An empty
    ''' string is stored as given.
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
    ''' Same nullable-string handling as DESCRIPCION, and no length limit is applied by this setter.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ACCION() As String
        Get
            Return Me._ACCION
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ACCION")
            Me._ACCION = StructuralObject.SetValidValue(value, True, "ACCION")
            Me.ReportPropertyChanged("ACCION")
        End Set
    End Property
    Private _ACCION As String

    ''' <summary>
    ''' Nothing in this class ties IDTIPO or IDSUBTIPO to either ENUMERACIONES end, or IDPERMISO and
    ''' IDFICHERO to PERMISOS and FICHEROS.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDTIPO() As Nullable(Of Integer)
        Get
            Return Me._IDTIPO
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("IDTIPO")
            Me._IDTIPO = StructuralObject.SetValidValue(value, "IDTIPO")
            Me.ReportPropertyChanged("IDTIPO")
        End Set
    End Property
    Private _IDTIPO As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDSUBTIPO() As Nullable(Of Integer)
        Get
            Return Me._IDSUBTIPO
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("IDSUBTIPO")
            Me._IDSUBTIPO = StructuralObject.SetValidValue(value, "IDSUBTIPO")
            Me.ReportPropertyChanged("IDSUBTIPO")
        End Set
    End Property
    Private _IDSUBTIPO As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDPERMISO() As Nullable(Of Integer)
        Get
            Return Me._IDPERMISO
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("IDPERMISO")
            Me._IDPERMISO = StructuralObject.SetValidValue(value, "IDPERMISO")
            Me.ReportPropertyChanged("IDPERMISO")
        End Set
    End Property
    Private _IDPERMISO As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDFICHERO() As Nullable(Of Integer)
        Get
            Return Me._IDFICHERO
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("IDFICHERO")
            Me._IDFICHERO = StructuralObject.SetValidValue(value, "IDFICHERO")
            Me.ReportPropertyChanged("IDFICHERO")
        End Set
    End Property
    Private _IDFICHERO As Nullable(Of Integer)

    ''' <summary>
    ''' Nullable string written through the same Changing, SetValidValue with True, Changed sequence
    ''' as DESCRIPCION.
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
    ''' First of two ends to ENUMERACIONES, over PROCESOS_FK1. Together with ENUMERACIONES1 over
    ''' PROCESOS_FK2, this lets one PROCESOS row link to two different ENUMERACIONES rows.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "PROCESOS_FK1", "ENUMERACIONES")>
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PROCESOS_FK1", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PROCESOS_FK1", "ENUMERACIONES").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PROCESOS_FK1", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PROCESOS_FK1", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes the PROCESOS_FK2 end. Exchanging its association string with the one in
    ''' ENUMERACIONES would swap the two links without any compile-time error.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "PROCESOS_FK2", "ENUMERACIONES")>
    Public Property ENUMERACIONES1() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PROCESOS_FK2", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PROCESOS_FK2", "ENUMERACIONES").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ENUMERACIONES1Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PROCESOS_FK2", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PROCESOS_FK2", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses association PROCESOS_FK4, declared before PROCESOS_FK3. Declaration order has no
    ''' effect; only the association and role strings choose the end.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "PROCESOS_FK4", "FICHEROS")>
    Public Property FICHEROS() As FICHEROS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.PROCESOS_FK4", "FICHEROS").Value
        End Get
        Set(value As FICHEROS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.PROCESOS_FK4", "FICHEROS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property FICHEROSReference() As EntityReference(Of FICHEROS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.PROCESOS_FK4", "FICHEROS")
        End Get
        Set(value As EntityReference(Of FICHEROS))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FICHEROS)("Model.PROCESOS_FK4", "FICHEROS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Single end of PROCESOS_FK3. A misspelt association or role string here would surface only at
    ''' run time, when the RelationshipManager looks it up.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "PROCESOS_FK3", "PERMISOS")>
    Public Property PERMISOS() As PERMISOS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERMISOS)("Model.PROCESOS_FK3", "PERMISOS").Value
        End Get
        Set(value As PERMISOS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERMISOS)("Model.PROCESOS_FK3", "PERMISOS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property PERMISOSReference() As EntityReference(Of PERMISOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERMISOS)("Model.PROCESOS_FK3", "PERMISOS")
        End Get
        Set(value As EntityReference(Of PERMISOS))
            ' Same Nothing guard as the other Reference setters. A non-null reference is adopted
            ' as the PROCESOS_FK3 end through InitializeRelatedReference.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERMISOS)("Model.PROCESOS_FK3", "PERMISOS", value)
            End If
        End Set
    End Property

End Class
