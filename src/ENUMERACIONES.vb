Option Strict Off

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' Entity type Model.ENUMERACIONES, tracked through EntityObject. IsReference:=true makes
''' DataContract serialization write each instance once and refer to it afterwards. Without it,
''' a graph that reaches the same value twice, or loops back through a navigation property,
''' would be duplicated or would fail to serialize.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="ENUMERACIONES"),  _
 Serializable,  _
 DataContractAttribute(IsReference:=true)>  _
Public Class ENUMERACIONES
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new ENUMERACIONES object.
    '''</summary>
    '''<param name="iDENUMERACION">Initial value of the IDENUMERACION property.</param>
    '''<param name="oCULTO">Initial value of the OCULTO property.</param>
    Public Overloads Shared Function CreateENUMERACIONES(ByVal iDENUMERACION As Integer, ByVal oCULTO As Boolean) As ENUMERACIONES
        ' The factory sets only the two members the model marks as not nullable: the key and
        ' OCULTO. Every other scalar starts as Nothing and no relationship is set. The object
        ' belongs to no context, so it has to be added to one before it can be saved.
        Dim enumeracion As ENUMERACIONES = New ENUMERACIONES
        ' With iDENUMERACION = 0 the key setter sees no change from the field's default of 0,
        ' so nothing is reported and the field stays 0.
        enumeracion.IDENUMERACION = iDENUMERACION
        ' The OCULTO setter has no equality check, so this line always reports a change, even
        ' when oCULTO is False and the field already holds False.
        enumeracion.OCULTO = oCULTO
        ' The returned object is not tracked yet: it has no EntityKey and its EntityState is
        ' Detached. It becomes Added once it is put into a context. Every scalar the caller leaves
        ' unset keeps the value it had on creation: Nothing for the nullable members. Callers that
        ' need a group, a code or any value slot must assign it before saving.
        Return enumeracion
    End Function

    #End Region

    #Region "Primitive Properties"
    
    ''' <summary>
    ''' EntityKeyProperty:=true makes IDENUMERACION the entity key. Two instances with the same
    ''' IDENUMERACION cannot both be attached to one context.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDENUMERACION() As Integer
        Get
            ' Reads only the backing field and never touches a context. It works the same on a
            ' detached instance, and it returns 0 for an object made with a plain New that was
            ' never given a key.
            Return Me._IDENUMERACION
        End Get
        Set
            ' Only the key setter skips the change report when the value is unchanged. Object
            ' Services refuses a change to a key property of an entity that is attached to a
            ' context. Keeping this check means assigning the same key again stays a no-op
            ' instead of raising that error.
            If (Me._IDENUMERACION <> value) Then
                ' ReportPropertyChanging must run before the field is written, and
                ' ReportPropertyChanged after it. The change tracker captures the original
                ' value between the two calls. If the assignment is moved outside the pair,
                ' the original value is lost and the change is not seen on save.
                Me.ReportPropertyChanging("IDENUMERACION")
                ' For a non-nullable Integer there is nothing for SetValidValue to reject, so the
                ' value comes back as given. Any Integer, including 0 or a negative number,
                ' becomes the key.
                Me._IDENUMERACION = StructuralObject.SetValidValue(value, "IDENUMERACION")
                ' Runs only after the field already holds the new key, so a PropertyChanged
                ' handler that reads IDENUMERACION back sees the new value, not the old one.
                Me.ReportPropertyChanged("IDENUMERACION")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Holds 0 until the factory or the setter assigns a key.
    ''' </summary>
    Private _IDENUMERACION As Integer
    
    ''' <summary>
    ''' Nullable, so a value can exist with no group. Any query that filters or joins by group
    ''' has to allow for Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDGRUPOENUMERACION() As System.Nullable(Of Integer)
        Get
            ' Returns Nothing when no group id is stored. Test it with HasValue. In Visual Basic,
            ' with the field Nothing, IDGRUPOENUMERACION = 5 evaluates to Nothing rather than
            ' False, and an If treats that as False, so a not-equal branch written as an Else also
            ' runs for Nothing.
            Return Me._IDGRUPOENUMERACION
        End Get
        Set
            ' Unlike the key, this setter and every other scalar setter report a change on
            ' each assignment, even when the value is the same. Writing back an unchanged
            ' value therefore still marks the property as modified for the next save.
            Me.ReportPropertyChanging("IDGRUPOENUMERACION")
            ' The Nullable(Of Integer) overload lets Nothing through as Nothing. A number such as
            ' 7 is stored as 7, with no check here that a group with that id exists.
            Me._IDGRUPOENUMERACION = StructuralObject.SetValidValue(value, "IDGRUPOENUMERACION")
            ' Raised after the write, as in every scalar setter here. Each assignment is bracketed
            ' by exactly one Changing and one Changed report for this name.
            Me.ReportPropertyChanged("IDGRUPOENUMERACION")
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing because the factory does not set it. No code in this class reads or writes
    ''' it together with GRUPOSENUMERACIONESReference.
    ''' </summary>
    Private _IDGRUPOENUMERACION As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' IsNullable:=true here and the True passed to SetValidValue in the setter express the same
    ''' rule. If one is changed without the other, the model and the setter disagree about whether
    ''' Nothing is allowed.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CODIGO() As String
        Get
            ' May return Nothing as well as an empty string. A caller testing for a missing code
            ' has to handle both, for example with String.IsNullOrEmpty.
            Return Me._CODIGO
        End Get
        Set
            ' The name CODIGO is passed as a literal in both report calls and in SetValidValue.
            ' Renaming the property without changing all three makes the change reports name a
            ' member that no longer exists.
            Me.ReportPropertyChanging("CODIGO")
            ' The True argument tells SetValidValue the column is nullable, so Nothing is
            ' accepted. With False, SetValidValue would throw a ConstraintException on
            ' Nothing. No length or uniqueness check happens here, so duplicate or empty codes
            ' reach the store unchanged.
            Me._CODIGO = StructuralObject.SetValidValue(value, true, "CODIGO")
            ' Raised once the new text is stored, so a handler reading CODIGO here gets the value
            ' just assigned, even when it equals the previous one.
            Me.ReportPropertyChanged("CODIGO")
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing; the factory leaves it unset, so a code exists only if a caller or a load
    ''' puts one here.
    ''' </summary>
    Private _CODIGO As String
    
    ''' <summary>
    ''' DESCRIPCION is optional in the model. An instance built by the factory alone has no
    ''' description, so code that displays it needs its own fallback for Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DESCRIPCION() As String
        Get
            ' The text read back is exactly what was last assigned or loaded. Neither the getter
            ' nor the setter trims, changes case or supplies a default.
            Return Me._DESCRIPCION
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCION")
            ' Same rules as CODIGO: Nothing is accepted and the text is stored as given, with
            ' no length check in this class.
            Me._DESCRIPCION = StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String
    
    ''' <summary>
    ''' First of four short text slots with identical code; VALORALFABETICOLARGO is a fifth text
    ''' member. Nothing in this class gives any slot a meaning, so what each one holds is decided
    ''' entirely by the code that fills it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property VALORALFABETICO1() As String
        Get
            ' Returns the stored text or Nothing. Nothing is computed from the other value slots,
            ' so the slots never affect each other.
            Return Me._VALORALFABETICO1
        End Get
        Set
            ' PropertyChanging fires here, before the field changes. A handler on PropertyChanging
            ' that reads VALORALFABETICO1 sees the old text, while a handler on PropertyChanged
            ' sees the new text.
            Me.ReportPropertyChanging("VALORALFABETICO1")
            Me._VALORALFABETICO1 = StructuralObject.SetValidValue(value, true, "VALORALFABETICO1")
            Me.ReportPropertyChanged("VALORALFABETICO1")
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing.
    ''' </summary>
    Private _VALORALFABETICO1 As String
    
    ''' <summary>
    ''' Same shape as VALORALFABETICO1 but stored separately, so setting one slot leaves the other
    ''' exactly as it was.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property VALORALFABETICO2() As String
        Get
            Return Me._VALORALFABETICO2
        End Get
        Set
            Me.ReportPropertyChanging("VALORALFABETICO2")
            Me._VALORALFABETICO2 = StructuralObject.SetValidValue(value, true, "VALORALFABETICO2")
            Me.ReportPropertyChanged("VALORALFABETICO2")
        End Set
    End Property
    Private _VALORALFABETICO2 As String
    
    ''' <summary>
    ''' SetValidValue passes any Decimal, or Nothing, straight through. No range, precision or
    ''' scale check happens in this class, so any limit comes from the store column.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property VALORNUMERICO1() As System.Nullable(Of Decimal)
        Get
            ' Returns Nothing or the stored Decimal. Arithmetic with Nothing yields Nothing: with
            ' the field empty, VALORNUMERICO1 + 2 is Nothing, not 2. Totals therefore need
            ' GetValueOrDefault or must skip Nothing explicitly.
            Return Me._VALORNUMERICO1
        End Get
        Set
            Me.ReportPropertyChanging("VALORNUMERICO1")
            ' The Nullable(Of Decimal) overload passes the value through unchanged. For example,
            ' after assigning 1.23456 the getter returns 1.23456 until the row is saved and read
            ' again from the store.
            Me._VALORNUMERICO1 = StructuralObject.SetValidValue(value, "VALORNUMERICO1")
            Me.ReportPropertyChanged("VALORNUMERICO1")
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing, which is different from 0. A reader must decide whether an empty slot
    ''' counts as zero or is left out.
    ''' </summary>
    Private _VALORNUMERICO1 As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property VALORNUMERICO2() As System.Nullable(Of Decimal)
        Get
            Return Me._VALORNUMERICO2
        End Get
        Set
            Me.ReportPropertyChanging("VALORNUMERICO2")
            Me._VALORNUMERICO2 = StructuralObject.SetValidValue(value, "VALORNUMERICO2")
            Me.ReportPropertyChanged("VALORNUMERICO2")
        End Set
    End Property
    Private _VALORNUMERICO2 As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' Nothing is allowed. Code that sorts values by ORDEN has to decide where rows without an
    ''' order go. Equal ORDEN values are not prevented either, so a tie needs a second sort key
    ''' to give a stable order.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ORDEN() As System.Nullable(Of Integer)
        Get
            ' Example: given ORDEN values 2, Nothing and 1, an ascending LINQ to Objects OrderBy
            ' gives Nothing, 1, 2, because the default Nullable comparer ranks Nothing below any
            ' value. A query run by the store may place nulls elsewhere.
            Return Me._ORDEN
        End Get
        Set
            Me.ReportPropertyChanging("ORDEN")
            ' Any Integer is accepted, including 0 and negative numbers. No check here relates
            ' ORDEN to the values held by other rows.
            Me._ORDEN = StructuralObject.SetValidValue(value, "ORDEN")
            Me.ReportPropertyChanged("ORDEN")
        End Set
    End Property
    Private _ORDEN As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The only required scalar besides the key. A plain New leaves it False, so an instance
    ''' built without the factory still carries False unless the caller sets it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OCULTO() As Boolean
        Get
            Return Me._OCULTO
        End Get
        Set
            Me.ReportPropertyChanging("OCULTO")
            ' A Boolean has no invalid value, so True and False are stored exactly as given.
            Me._OCULTO = StructuralObject.SetValidValue(value, "OCULTO")
            Me.ReportPropertyChanged("OCULTO")
        End Set
    End Property
    ''' <summary>
    ''' Defaults to False, the same as calling the factory with oCULTO = False. On this member, an
    ''' instance from the factory with False and one made with New hold the same value.
    ''' </summary>
    Private _OCULTO As Boolean
    
    ''' <summary>
    ''' VALORALFABETICO3 and VALORALFABETICO4 follow the same rules as VALORALFABETICO1 and
    ''' VALORALFABETICO2: nullable, with no length check here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property VALORALFABETICO3() As String
        Get
            ' Read and written independently of VALORALFABETICO1 and VALORALFABETICO2; no code
            ' here keeps the text slots consistent with each other.
            Return Me._VALORALFABETICO3
        End Get
        Set
            Me.ReportPropertyChanging("VALORALFABETICO3")
            Me._VALORALFABETICO3 = StructuralObject.SetValidValue(value, true, "VALORALFABETICO3")
            Me.ReportPropertyChanged("VALORALFABETICO3")
        End Set
    End Property
    Private _VALORALFABETICO3 As String
    
    ''' <summary>
    ''' Every scalar carries DataMember with no Order. DataContractSerializer therefore writes these
    ''' members in alphabetical order, not in their order in the class, so moving a property in this
    ''' file does not change the serialized layout.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property VALORALFABETICO4() As String
        Get
            Return Me._VALORALFABETICO4
        End Get
        Set
            Me.ReportPropertyChanging("VALORALFABETICO4")
            Me._VALORALFABETICO4 = StructuralObject.SetValidValue(value, true, "VALORALFABETICO4")
            Me.ReportPropertyChanged("VALORALFABETICO4")
        End Set
    End Property
    Private _VALORALFABETICO4 As String
    
    ''' <summary>
    ''' Nullable like the other text values. This class enforces no length limit, so any cap on
    ''' this text is the store's.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property VALORALFABETICOLARGO() As String
        Get
            ' Returns the whole stored string. The getter does no truncation, so a long value read
            ' here is the full text last assigned or loaded.
            Return Me._VALORALFABETICOLARGO
        End Get
        Set
            Me.ReportPropertyChanging("VALORALFABETICOLARGO")
            ' Uses the same nullable overload as the shorter text members. A very long string is
            ' accepted here, and any failure over its length can only come later, when the row is
            ' saved.
            Me._VALORALFABETICOLARGO = StructuralObject.SetValidValue(value, true, "VALORALFABETICOLARGO")
            Me.ReportPropertyChanged("VALORALFABETICOLARGO")
        End Set
    End Property
    Private _VALORALFABETICOLARGO As String
    
    ''' <summary>
    ''' VALORNUMERICO3 and VALORNUMERICO4 behave like VALORNUMERICO1: Nothing or any Decimal is
    ''' accepted without checks.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property VALORNUMERICO3() As System.Nullable(Of Decimal)
        Get
            ' Independent of the other three numeric slots. Nothing here enforces a relation
            ' between them, such as one being larger than another.
            Return Me._VALORNUMERICO3
        End Get
        Set
            Me.ReportPropertyChanging("VALORNUMERICO3")
            Me._VALORNUMERICO3 = StructuralObject.SetValidValue(value, "VALORNUMERICO3")
            Me.ReportPropertyChanged("VALORNUMERICO3")
        End Set
    End Property
    Private _VALORNUMERICO3 As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property VALORNUMERICO4() As System.Nullable(Of Decimal)
        Get
            Return Me._VALORNUMERICO4
        End Get
        Set
            Me.ReportPropertyChanging("VALORNUMERICO4")
            Me._VALORNUMERICO4 = StructuralObject.SetValidValue(value, "VALORNUMERICO4")
            Me.ReportPropertyChanged("VALORNUMERICO4")
        End Set
    End Property
    Private _VALORNUMERICO4 As System.Nullable(Of Decimal)

    #End Region

    #Region "Navigation Properties"
    
    ''' <summary>
    ''' Each navigation property is a view over the RelationshipManager. It has no field of its
    ''' own, and its contents exist only in the context or in the object graph. The collection
    ''' holds only related rows that were loaded or added; an empty collection does not prove
    ''' that the store has none. XmlIgnore and SoapIgnore keep the collection out of XML and
    ''' SOAP output, while DataMember keeps it in DataContract output, where IsReference handles
    ''' the back references.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ASCENDIENTES_FK_01", "ASCENDIENTES")>  _
    Public Property ASCENDIENTES() As EntityCollection(Of ASCENDIENTES)
        Get
            ' EntityObject implements IEntityWithRelationships explicitly, so the cast is
            ' needed to reach RelationshipManager. GetRelatedCollection returns the same
            ' collection on every call for a given relationship and role. The name
            ' "Model.ASCENDIENTES_FK_01" must match the attribute above, with the Model prefix
            ' added. A mismatch still compiles but throws when the property is read.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ASCENDIENTES)("Model.ASCENDIENTES_FK_01", "ASCENDIENTES")
        End Get
        Set
            ' Assigning Nothing is ignored. It neither clears nor detaches the related rows;
            ' removing rows has to go through the collection itself. A non-Nothing value is
            ' handed to InitializeRelatedCollection, which is how deserialization puts the
            ' collection back onto this entity.
            If (Not (value) Is Nothing) Then
                ' Deserialization hands the received collection to this setter. If this
                ' RelationshipManager already holds a collection for the relationship and role,
                ' for example because the getter was read first, or if the instance is attached to
                ' a context, InitializeRelatedCollection throws InvalidOperationException.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ASCENDIENTES)("Model.ASCENDIENTES_FK_01", "ASCENDIENTES", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The relationship name ASCENDIENTESHISTORICOIRP_FK_01 and the role name
    ''' ASCENDIENTESHISTORICOIRPF differ. Both must stay exactly as spelled, in the attribute
    ''' and in both calls below.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ASCENDIENTESHISTORICOIRP_FK_01", "ASCENDIENTESHISTORICOIRPF")>  _
    Public Property ASCENDIENTESHISTORICOIRPF() As EntityCollection(Of ASCENDIENTESHISTORICOIRPF)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ASCENDIENTESHISTORICOIRPF)("Model.ASCENDIENTESHISTORICOIRP_FK_01", "ASCENDIENTESHISTORICOIRPF")
        End Get
        Set
            ' The guard rejects only Nothing. A newly created, empty EntityCollection passes it
            ' and becomes the collection for this relationship.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ASCENDIENTESHISTORICOIRPF)("Model.ASCENDIENTESHISTORICOIRP_FK_01", "ASCENDIENTESHISTORICOIRPF", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ASISTENCIAS_FK_04 is the only relationship this class uses to reach ASISTENCIAS.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ASISTENCIAS_FK_04", "ASISTENCIAS")>  _
    Public Property ASISTENCIAS() As EntityCollection(Of ASISTENCIAS)
        Get
            ' On an attached instance, calling Load on the returned collection fetches the rows
            ' linked through ASISTENCIAS_FK_04, and IsLoaded becomes True. On a detached instance,
            ' Load throws InvalidOperationException, and the collection holds only the rows added
            ' in memory.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ASISTENCIAS)("Model.ASISTENCIAS_FK_04", "ASISTENCIAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ASISTENCIAS)("Model.ASISTENCIAS_FK_04", "ASISTENCIAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' COMPLEMENTOSCARRERA_FK3 has no underscore between FK and the number, unlike the _FK_01 style
    ''' used elsewhere. The string must be written in this form in the attribute and in both calls.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "COMPLEMENTOSCARRERA_FK3", "COMPLEMENTOSCARRERA")>  _
    Public Property COMPLEMENTOSCARRERA() As EntityCollection(Of COMPLEMENTOSCARRERA)
        Get
            ' When this value is attached to a context, adding a detached COMPLEMENTOSCARRERA row
            ' to the returned collection makes the context track that row as Added, so SaveChanges
            ' inserts it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of COMPLEMENTOSCARRERA)("Model.COMPLEMENTOSCARRERA_FK3", "COMPLEMENTOSCARRERA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of COMPLEMENTOSCARRERA)("Model.COMPLEMENTOSCARRERA_FK3", "COMPLEMENTOSCARRERA", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' As with ASCENDIENTESHISTORICOIRPF, the relationship name CUENTASCOTIZACIONPATRONA_FK_01
    ''' is spelled differently from the role CUENTASCOTIZACIONPATRONAL, and each has to be kept
    ''' as it is.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "CUENTASCOTIZACIONPATRONA_FK_01", "CUENTASCOTIZACIONPATRONAL")>  _
    Public Property CUENTASCOTIZACIONPATRONAL() As EntityCollection(Of CUENTASCOTIZACIONPATRONAL)
        Get
            ' Remove on the returned collection breaks only the link between this value and the
            ' row. It does not delete the CUENTASCOTIZACIONPATRONAL row itself; deleting the row
            ' needs its own call on the context.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CUENTASCOTIZACIONPATRONAL)("Model.CUENTASCOTIZACIONPATRONA_FK_01", "CUENTASCOTIZACIONPATRONAL")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CUENTASCOTIZACIONPATRONAL)("Model.CUENTASCOTIZACIONPATRONA_FK_01", "CUENTASCOTIZACIONPATRONAL", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CURSOS_FK1 is the only relationship used here to reach CURSOS, and it uses the FKn spelling.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "CURSOS_FK1", "CURSOS")>  _
    Public Property CURSOS() As EntityCollection(Of CURSOS)
        Get
            ' With a single CURSOS collection, a CURSOS row reached from this value appears at
            ' most once. Rows reached through DEVENGOS or PERSONAS, by contrast, can appear
            ' several times.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CURSOS)("Model.CURSOS_FK1", "CURSOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CURSOS)("Model.CURSOS_FK1", "CURSOS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' First of five links to DEVENGOS, this one through DEVENGOS_FK_01. Each relationship
    ''' keeps its own collection. A DEVENGOS row that refers to this value through several
    ''' relationships appears in each matching collection, so summing across them counts it more
    ''' than once.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "DEVENGOS_FK_01", "DEVENGOS")>  _
    Public Property DEVENGOS() As EntityCollection(Of DEVENGOS)
        Get
            ' Example: a DEVENGOS row linked through DEVENGOS_FK_01 and DEVENGOS_FK_03 appears in
            ' DEVENGOS and in DEVENGOS2. To total rows across all five collections without
            ' counting it twice, combine them with Union before adding up.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DEVENGOS)("Model.DEVENGOS_FK_01", "DEVENGOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DEVENGOS)("Model.DEVENGOS_FK_01", "DEVENGOS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The property suffix counts properties, not foreign keys: DEVENGOS1 is DEVENGOS_FK_02.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "DEVENGOS_FK_02", "DEVENGOS")>  _
    Public Property DEVENGOS1() As EntityCollection(Of DEVENGOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DEVENGOS)("Model.DEVENGOS_FK_02", "DEVENGOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DEVENGOS)("Model.DEVENGOS_FK_02", "DEVENGOS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DEVENGOS2 is DEVENGOS_FK_03.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "DEVENGOS_FK_03", "DEVENGOS")>  _
    Public Property DEVENGOS2() As EntityCollection(Of DEVENGOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DEVENGOS)("Model.DEVENGOS_FK_03", "DEVENGOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DEVENGOS)("Model.DEVENGOS_FK_03", "DEVENGOS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DEVENGOS3 is DEVENGOS_FK_04.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "DEVENGOS_FK_04", "DEVENGOS")>  _
    Public Property DEVENGOS3() As EntityCollection(Of DEVENGOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DEVENGOS)("Model.DEVENGOS_FK_04", "DEVENGOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DEVENGOS)("Model.DEVENGOS_FK_04", "DEVENGOS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DEVENGOS4 is DEVENGOS_FK_05, the last of the five DEVENGOS links.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "DEVENGOS_FK_05", "DEVENGOS")>  _
    Public Property DEVENGOS4() As EntityCollection(Of DEVENGOS)
        Get
            ' The five DEVENGOS collections are separate related ends. Adding a row to DEVENGOS4
            ' does not add it to DEVENGOS or to any other of them, even for the same pair of
            ' objects.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DEVENGOS)("Model.DEVENGOS_FK_05", "DEVENGOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DEVENGOS)("Model.DEVENGOS_FK_05", "DEVENGOS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ENFERMEDADES_FK_01 is the only ENFERMEDADES relationship used in this class.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ENFERMEDADES_FK_01", "ENFERMEDADES")>  _
    Public Property ENFERMEDADES() As EntityCollection(Of ENFERMEDADES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ENFERMEDADES)("Model.ENFERMEDADES_FK_01", "ENFERMEDADES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ENFERMEDADES)("Model.ENFERMEDADES_FK_01", "ENFERMEDADES", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ENLACES_FK1 uses the FKn spelling without an underscore before the number and must be kept
    ''' as written.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ENLACES_FK1", "ENLACES")>  _
    Public Property ENLACES() As EntityCollection(Of ENLACES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ENLACES)("Model.ENLACES_FK1", "ENLACES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ENLACES)("Model.ENLACES_FK1", "ENLACES", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The only many-to-one link here: at most one group, through ENUMERACIONES_FK_01. Every
    ''' other navigation property is a collection.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ENUMERACIONES_FK_01", "GRUPOSENUMERACIONES")>  _
    Public Property GRUPOSENUMERACIONES() As GRUPOSENUMERACIONES
        Get
            ' Returns Nothing when no group is linked, and also when the group has not been
            ' loaded. GRUPOSENUMERACIONESReference.IsLoaded tells the two cases apart.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSENUMERACIONES)("Model.ENUMERACIONES_FK_01", "GRUPOSENUMERACIONES").Value
        End Get
        Set
            ' No Nothing guard here, unlike the collection setters. Assigning Nothing removes
            ' the link to the group.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSENUMERACIONES)("Model.ENUMERACIONES_FK_01", "GRUPOSENUMERACIONES").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Browsable(false) hides the reference from designer property grids. There is no
    ''' XmlIgnore, so XML serialization carries this reference, while the GRUPOSENUMERACIONES
    ''' property above is skipped. The reference can hold the group's EntityKey without the
    ''' group object being loaded.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property GRUPOSENUMERACIONESReference() As EntityReference(Of GRUPOSENUMERACIONES)
        Get
            ' Returns the same related end that the GRUPOSENUMERACIONES property reads through
            ' Value, so setting Value here or assigning the group property changes one and the
            ' same link. On an attached instance, Load fetches the group, and EntityKey gives the
            ' group's key without loading it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSENUMERACIONES)("Model.ENUMERACIONES_FK_01", "GRUPOSENUMERACIONES")
        End Get
        Set
            ' Assigning Nothing is ignored and leaves the current reference in place.
            If (Not (value) Is Nothing) Then
                ' Used to restore the reference after deserialization. Like
                ' InitializeRelatedCollection, InitializeRelatedReference throws
                ' InvalidOperationException if this relationship end already exists in the
                ' RelationshipManager or if the instance is attached to a context.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of GRUPOSENUMERACIONES)("Model.ENUMERACIONES_FK_01", "GRUPOSENUMERACIONES", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' EXCEPCIONESPERMISOS is reached through EXCEPCIONESPERMISOS_FK_02; there is no _FK_01
    ''' link from this entity.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "EXCEPCIONESPERMISOS_FK_02", "EXCEPCIONESPERMISOS")>  _
    Public Property EXCEPCIONESPERMISOS() As EntityCollection(Of EXCEPCIONESPERMISOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of EXCEPCIONESPERMISOS)("Model.EXCEPCIONESPERMISOS_FK_02", "EXCEPCIONESPERMISOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of EXCEPCIONESPERMISOS)("Model.EXCEPCIONESPERMISOS_FK_02", "EXCEPCIONESPERMISOS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' EXPEDIENTESPERSONAS_FK_01 is the only EXPEDIENTESPERSONAS relationship used here.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "EXPEDIENTESPERSONAS_FK_01", "EXPEDIENTESPERSONAS")>  _
    Public Property EXPEDIENTESPERSONAS() As EntityCollection(Of EXPEDIENTESPERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of EXPEDIENTESPERSONAS)("Model.EXPEDIENTESPERSONAS_FK_01", "EXPEDIENTESPERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of EXPEDIENTESPERSONAS)("Model.EXPEDIENTESPERSONAS_FK_01", "EXPEDIENTESPERSONAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' FAMILIA uses FAMILIA_FK_01, and FAMILIA1 uses FAMILIA_FK1. The two names differ only in
    ''' their suffix style and point to different relationships, so they must not be merged or
    ''' renamed to match.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "FAMILIA_FK_01", "FAMILIA")>  _
    Public Property FAMILIA() As EntityCollection(Of FAMILIA)
        Get
            ' Example: within one context, a FAMILIA row tied to this value through FAMILIA_FK_01
            ' and FAMILIA_FK1 appears in FAMILIA and in FAMILIA1 as the same tracked object. A
            ' change made through one collection is therefore visible through the other.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FAMILIA)("Model.FAMILIA_FK_01", "FAMILIA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FAMILIA)("Model.FAMILIA_FK_01", "FAMILIA", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' FAMILIA1 is FAMILIA_FK1, a separate relationship from FAMILIA_FK_01.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "FAMILIA_FK1", "FAMILIA")>  _
    Public Property FAMILIA1() As EntityCollection(Of FAMILIA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FAMILIA)("Model.FAMILIA_FK1", "FAMILIA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FAMILIA)("Model.FAMILIA_FK1", "FAMILIA", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' FICHEROS_FK_01 is the only FICHEROS relationship this class uses.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "FICHEROS_FK_01", "FICHEROS")>  _
    Public Property FICHEROS() As EntityCollection(Of FICHEROS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FICHEROS)("Model.FICHEROS_FK_01", "FICHEROS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FICHEROS)("Model.FICHEROS_FK_01", "FICHEROS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Reached through FORMACIONIMPARTIDA_FK1, spelled without an underscore before the 1.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "FORMACIONIMPARTIDA_FK1", "FORMACIONIMPARTIDA")>  _
    Public Property FORMACIONIMPARTIDA() As EntityCollection(Of FORMACIONIMPARTIDA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FORMACIONIMPARTIDA)("Model.FORMACIONIMPARTIDA_FK1", "FORMACIONIMPARTIDA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FORMACIONIMPARTIDA)("Model.FORMACIONIMPARTIDA_FK1", "FORMACIONIMPARTIDA", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' HIJOS_FK_01 is the only HIJOS relationship here. HIJOSHISTORICOIRPF below is a different
    ''' entity type, so a row in one collection can never appear in the other.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "HIJOS_FK_01", "HIJOS")>  _
    Public Property HIJOS() As EntityCollection(Of HIJOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HIJOS)("Model.HIJOS_FK_01", "HIJOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HIJOS)("Model.HIJOS_FK_01", "HIJOS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike ASCENDIENTESHISTORICOIRPF, this relationship name and its role use the same spelling,
    ''' HIJOSHISTORICOIRPF.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "HIJOSHISTORICOIRPF_FK_01", "HIJOSHISTORICOIRPF")>  _
    Public Property HIJOSHISTORICOIRPF() As EntityCollection(Of HIJOSHISTORICOIRPF)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HIJOSHISTORICOIRPF)("Model.HIJOSHISTORICOIRPF_FK_01", "HIJOSHISTORICOIRPF")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HIJOSHISTORICOIRPF)("Model.HIJOSHISTORICOIRPF_FK_01", "HIJOSHISTORICOIRPF", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' HISTORICOIRPF is reached through HISTORICOIRPF_FK_02 only.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "HISTORICOIRPF_FK_02", "HISTORICOIRPF")>  _
    Public Property HISTORICOIRPF() As EntityCollection(Of HISTORICOIRPF)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HISTORICOIRPF)("Model.HISTORICOIRPF_FK_02", "HISTORICOIRPF")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HISTORICOIRPF)("Model.HISTORICOIRPF_FK_02", "HISTORICOIRPF", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' First of two links to HORARIOSPERSONAS. A row referring to this value through both
    ''' relationships shows up in both collections.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "HORARIOSPERSONAS_FK_01", "HORARIOSPERSONAS")>  _
    Public Property HORARIOSPERSONAS() As EntityCollection(Of HORARIOSPERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HORARIOSPERSONAS)("Model.HORARIOSPERSONAS_FK_01", "HORARIOSPERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HORARIOSPERSONAS)("Model.HORARIOSPERSONAS_FK_01", "HORARIOSPERSONAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' HORARIOSPERSONAS1 is HORARIOSPERSONAS_FK_02.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "HORARIOSPERSONAS_FK_02", "HORARIOSPERSONAS")>  _
    Public Property HORARIOSPERSONAS1() As EntityCollection(Of HORARIOSPERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HORARIOSPERSONAS)("Model.HORARIOSPERSONAS_FK_02", "HORARIOSPERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HORARIOSPERSONAS)("Model.HORARIOSPERSONAS_FK_02", "HORARIOSPERSONAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' HORASMES_FK_01 is the only HORASMES relationship used by this class.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "HORASMES_FK_01", "HORASMES")>  _
    Public Property HORASMES() As EntityCollection(Of HORASMES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HORASMES)("Model.HORASMES_FK_01", "HORASMES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HORASMES)("Model.HORASMES_FK_01", "HORASMES", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' IDIOMAS uses IDIOMAS_FK1, and IDIOMAS1 uses IDIOMAS_FK2. Each is its own relationship
    ''' and collection.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "IDIOMAS_FK1", "IDIOMAS")>  _
    Public Property IDIOMAS() As EntityCollection(Of IDIOMAS)
        Get
            ' Example: adding an IDIOMAS row to IDIOMAS links it through IDIOMAS_FK1 only. For the
            ' same row to be linked through IDIOMAS_FK2 as well, it must also be added to
            ' IDIOMAS1.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of IDIOMAS)("Model.IDIOMAS_FK1", "IDIOMAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of IDIOMAS)("Model.IDIOMAS_FK1", "IDIOMAS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "IDIOMAS_FK2", "IDIOMAS")>  _
    Public Property IDIOMAS1() As EntityCollection(Of IDIOMAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of IDIOMAS)("Model.IDIOMAS_FK2", "IDIOMAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of IDIOMAS)("Model.IDIOMAS_FK2", "IDIOMAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The relationship names begin INCIDENCIASCONTROLHORARI_ while the role is
    ''' INCIDENCIASCONTROLHORARIO. Both spellings must stay as they are. This is the first of
    ''' three links, through _FK_01.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIASCONTROLHORARI_FK_01", "INCIDENCIASCONTROLHORARIO")>  _
    Public Property INCIDENCIASCONTROLHORARIO() As EntityCollection(Of INCIDENCIASCONTROLHORARIO)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of INCIDENCIASCONTROLHORARIO)("Model.INCIDENCIASCONTROLHORARI_FK_01", "INCIDENCIASCONTROLHORARIO")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of INCIDENCIASCONTROLHORARIO)("Model.INCIDENCIASCONTROLHORARI_FK_01", "INCIDENCIASCONTROLHORARIO", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' INCIDENCIASCONTROLHORARIO1 is INCIDENCIASCONTROLHORARI_FK_02.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIASCONTROLHORARI_FK_02", "INCIDENCIASCONTROLHORARIO")>  _
    Public Property INCIDENCIASCONTROLHORARIO1() As EntityCollection(Of INCIDENCIASCONTROLHORARIO)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of INCIDENCIASCONTROLHORARIO)("Model.INCIDENCIASCONTROLHORARI_FK_02", "INCIDENCIASCONTROLHORARIO")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of INCIDENCIASCONTROLHORARIO)("Model.INCIDENCIASCONTROLHORARI_FK_02", "INCIDENCIASCONTROLHORARIO", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' INCIDENCIASCONTROLHORARIO2 is INCIDENCIASCONTROLHORARI_FK_03.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIASCONTROLHORARI_FK_03", "INCIDENCIASCONTROLHORARIO")>  _
    Public Property INCIDENCIASCONTROLHORARIO2() As EntityCollection(Of INCIDENCIASCONTROLHORARIO)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of INCIDENCIASCONTROLHORARIO)("Model.INCIDENCIASCONTROLHORARI_FK_03", "INCIDENCIASCONTROLHORARIO")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of INCIDENCIASCONTROLHORARIO)("Model.INCIDENCIASCONTROLHORARI_FK_03", "INCIDENCIASCONTROLHORARIO", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' LINEASVIDAADMINISTRATIVA_FK1 is the only relationship to this type here. VIDA_ADMINISTRATIVA
    ''' at the end of the class is a different type with its own relationship.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "LINEASVIDAADMINISTRATIVA_FK1", "LINEASVIDAADMINISTRATIVA")>  _
    Public Property LINEASVIDAADMINISTRATIVA() As EntityCollection(Of LINEASVIDAADMINISTRATIVA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LINEASVIDAADMINISTRATIVA)("Model.LINEASVIDAADMINISTRATIVA_FK1", "LINEASVIDAADMINISTRATIVA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LINEASVIDAADMINISTRATIVA)("Model.LINEASVIDAADMINISTRATIVA_FK1", "LINEASVIDAADMINISTRATIVA", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' First of two links to NOMINAS, through NOMINAS_FK_01. A NOMINAS row may appear in both
    ''' collections.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "NOMINAS_FK_01", "NOMINAS")>  _
    Public Property NOMINAS() As EntityCollection(Of NOMINAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of NOMINAS)("Model.NOMINAS_FK_01", "NOMINAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of NOMINAS)("Model.NOMINAS_FK_01", "NOMINAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOMINAS1 is NOMINAS_FK_02.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "NOMINAS_FK_02", "NOMINAS")>  _
    Public Property NOMINAS1() As EntityCollection(Of NOMINAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of NOMINAS)("Model.NOMINAS_FK_02", "NOMINAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of NOMINAS)("Model.NOMINAS_FK_02", "NOMINAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' First of five links to NOMINATRABAJADORCABECERA. The relationships are _FK_01 to _FK_04,
    ''' then _FK_08 and _FK_09, so the property suffix cannot be used to derive the foreign key.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORCABECERA_FK_01", "NOMINATRABAJADORCABECERA")>  _
    Public Property NOMINATRABAJADORCABECERA() As EntityCollection(Of NOMINATRABAJADORCABECERA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK_01", "NOMINATRABAJADORCABECERA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK_01", "NOMINATRABAJADORCABECERA", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOMINATRABAJADORCABECERA1 is _FK_02.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORCABECERA_FK_02", "NOMINATRABAJADORCABECERA")>  _
    Public Property NOMINATRABAJADORCABECERA1() As EntityCollection(Of NOMINATRABAJADORCABECERA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK_02", "NOMINATRABAJADORCABECERA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK_02", "NOMINATRABAJADORCABECERA", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOMINATRABAJADORCABECERA2 is _FK_03.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORCABECERA_FK_03", "NOMINATRABAJADORCABECERA")>  _
    Public Property NOMINATRABAJADORCABECERA2() As EntityCollection(Of NOMINATRABAJADORCABECERA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK_03", "NOMINATRABAJADORCABECERA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK_03", "NOMINATRABAJADORCABECERA", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOMINATRABAJADORCABECERA3 is _FK_04.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORCABECERA_FK_04", "NOMINATRABAJADORCABECERA")>  _
    Public Property NOMINATRABAJADORCABECERA3() As EntityCollection(Of NOMINATRABAJADORCABECERA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK_04", "NOMINATRABAJADORCABECERA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK_04", "NOMINATRABAJADORCABECERA", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOMINATRABAJADORCABECERA4 is _FK_08, not _FK_05.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORCABECERA_FK_08", "NOMINATRABAJADORCABECERA")>  _
    Public Property NOMINATRABAJADORCABECERA4() As EntityCollection(Of NOMINATRABAJADORCABECERA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK_08", "NOMINATRABAJADORCABECERA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK_08", "NOMINATRABAJADORCABECERA", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOMINATRABAJADORCABECERA5 is _FK_09.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORCABECERA_FK_09", "NOMINATRABAJADORCABECERA")>  _
    Public Property NOMINATRABAJADORCABECERA5() As EntityCollection(Of NOMINATRABAJADORCABECERA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK_09", "NOMINATRABAJADORCABECERA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK_09", "NOMINATRABAJADORCABECERA", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' First of three links to PERIODOSSILTRA. They use _FK_02 to _FK_04, so PERIODOSSILTRA is
    ''' _FK_02, PERIODOSSILTRA1 is _FK_03 and PERIODOSSILTRA2 is _FK_04.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERIODOSSILTRA_FK_02", "PERIODOSSILTRA")>  _
    Public Property PERIODOSSILTRA() As EntityCollection(Of PERIODOSSILTRA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERIODOSSILTRA)("Model.PERIODOSSILTRA_FK_02", "PERIODOSSILTRA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERIODOSSILTRA)("Model.PERIODOSSILTRA_FK_02", "PERIODOSSILTRA", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERIODOSSILTRA_FK_03", "PERIODOSSILTRA")>  _
    Public Property PERIODOSSILTRA1() As EntityCollection(Of PERIODOSSILTRA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERIODOSSILTRA)("Model.PERIODOSSILTRA_FK_03", "PERIODOSSILTRA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERIODOSSILTRA)("Model.PERIODOSSILTRA_FK_03", "PERIODOSSILTRA", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERIODOSSILTRA_FK_04", "PERIODOSSILTRA")>  _
    Public Property PERIODOSSILTRA2() As EntityCollection(Of PERIODOSSILTRA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERIODOSSILTRA)("Model.PERIODOSSILTRA_FK_04", "PERIODOSSILTRA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERIODOSSILTRA)("Model.PERIODOSSILTRA_FK_04", "PERIODOSSILTRA", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' First of seventeen links to PERSONAS, one per relationship. The suffixes map as follows:
    ''' PERSONAS to _FK_02, PERSONAS1 to PERSONAS8 to _FK_03 through _FK_10, PERSONAS9 to
    ''' _FK_16, PERSONAS10 to _FK_18, PERSONAS11 to _FK_19, PERSONAS12 to _FK_21, PERSONAS13 to
    ''' _FK_22, PERSONAS14 to _FK_27, PERSONAS15 to _FK_28, and PERSONAS16 to PERSONAS_FK1. One
    ''' person row can appear in several of these collections.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_02", "PERSONAS")>  _
    Public Property PERSONAS() As EntityCollection(Of PERSONAS)
        Get
            ' Example: to list every person tied to this value by any relationship, load each of
            ' the seventeen collections and combine them with Union. Simply concatenating them
            ' lists a person once for each relationship that links them.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_02", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_02", "PERSONAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' From PERSONAS1 to PERSONAS8, the key number is the suffix plus two. For example, PERSONAS1
    ''' is _FK_03, PERSONAS5 is _FK_07, and PERSONAS8 is _FK_10.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_03", "PERSONAS")>  _
    Public Property PERSONAS1() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_03", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_03", "PERSONAS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_04", "PERSONAS")>  _
    Public Property PERSONAS2() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_04", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_04", "PERSONAS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_05", "PERSONAS")>  _
    Public Property PERSONAS3() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_05", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_05", "PERSONAS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_06", "PERSONAS")>  _
    Public Property PERSONAS4() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_06", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_06", "PERSONAS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_07", "PERSONAS")>  _
    Public Property PERSONAS5() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_07", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_07", "PERSONAS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_08", "PERSONAS")>  _
    Public Property PERSONAS6() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_08", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_08", "PERSONAS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_09", "PERSONAS")>  _
    Public Property PERSONAS7() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_09", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_09", "PERSONAS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_10", "PERSONAS")>  _
    Public Property PERSONAS8() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_10", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_10", "PERSONAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' From here on the suffix and the foreign key number drift apart: PERSONAS9 is
    ''' PERSONAS_FK_16.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_16", "PERSONAS")>  _
    Public Property PERSONAS9() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_16", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_16", "PERSONAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PERSONAS10 is PERSONAS_FK_18.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_18", "PERSONAS")>  _
    Public Property PERSONAS10() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_18", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_18", "PERSONAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PERSONAS11 is PERSONAS_FK_19.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_19", "PERSONAS")>  _
    Public Property PERSONAS11() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_19", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_19", "PERSONAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PERSONAS12 is PERSONAS_FK_21.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_21", "PERSONAS")>  _
    Public Property PERSONAS12() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_21", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_21", "PERSONAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PERSONAS13 is PERSONAS_FK_22.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_22", "PERSONAS")>  _
    Public Property PERSONAS13() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_22", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_22", "PERSONAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PERSONAS14 is PERSONAS_FK_27.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_27", "PERSONAS")>  _
    Public Property PERSONAS14() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_27", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_27", "PERSONAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PERSONAS15 is PERSONAS_FK_28.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_28", "PERSONAS")>  _
    Public Property PERSONAS15() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_28", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_28", "PERSONAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PERSONAS16 is PERSONAS_FK1, with no underscore before the number. It is a separate
    ''' relationship from PERSONAS_FK_01, which no property here uses.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK1", "PERSONAS")>  _
    Public Property PERSONAS16() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK1", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK1", "PERSONAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PLANTILLAS is PLANTILLAS_FK_02, and PLANTILLAS1 is PLANTILLAS_FK_04.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PLANTILLAS_FK_02", "PLANTILLAS")>  _
    Public Property PLANTILLAS() As EntityCollection(Of PLANTILLAS)
        Get
            ' The PLANTILLAS collections used here come only from PLANTILLAS_FK_02 and
            ' PLANTILLAS_FK_04. No property here uses a PLANTILLAS _FK_01 or _FK_03 relationship.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PLANTILLAS)("Model.PLANTILLAS_FK_02", "PLANTILLAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PLANTILLAS)("Model.PLANTILLAS_FK_02", "PLANTILLAS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PLANTILLAS_FK_04", "PLANTILLAS")>  _
    Public Property PLANTILLAS1() As EntityCollection(Of PLANTILLAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PLANTILLAS)("Model.PLANTILLAS_FK_04", "PLANTILLAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PLANTILLAS)("Model.PLANTILLAS_FK_04", "PLANTILLAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PROCESOS is PROCESOS_FK1, and PROCESOS1 is PROCESOS_FK2. A process row may appear in
    ''' both.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PROCESOS_FK1", "PROCESOS")>  _
    Public Property PROCESOS() As EntityCollection(Of PROCESOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PROCESOS)("Model.PROCESOS_FK1", "PROCESOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PROCESOS)("Model.PROCESOS_FK1", "PROCESOS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PROCESOS_FK2", "PROCESOS")>  _
    Public Property PROCESOS1() As EntityCollection(Of PROCESOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PROCESOS)("Model.PROCESOS_FK2", "PROCESOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PROCESOS)("Model.PROCESOS_FK2", "PROCESOS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PUESTOSTRABAJO is PUESTOSTRABAJO_FK_01, and PUESTOSTRABAJO1 is PUESTOSTRABAJO_FK_05.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PUESTOSTRABAJO_FK_01", "PUESTOSTRABAJO")>  _
    Public Property PUESTOSTRABAJO() As EntityCollection(Of PUESTOSTRABAJO)
        Get
            ' This class reaches PUESTOSTRABAJO only through _FK_01 and _FK_05, so the suffix of
            ' PUESTOSTRABAJO1 cannot be used to work out its key number.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PUESTOSTRABAJO)("Model.PUESTOSTRABAJO_FK_01", "PUESTOSTRABAJO")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PUESTOSTRABAJO)("Model.PUESTOSTRABAJO_FK_01", "PUESTOSTRABAJO", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PUESTOSTRABAJO_FK_05", "PUESTOSTRABAJO")>  _
    Public Property PUESTOSTRABAJO1() As EntityCollection(Of PUESTOSTRABAJO)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PUESTOSTRABAJO)("Model.PUESTOSTRABAJO_FK_05", "PUESTOSTRABAJO")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PUESTOSTRABAJO)("Model.PUESTOSTRABAJO_FK_05", "PUESTOSTRABAJO", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ROLESDEPARTAMENTOSCH_FK2 is the only relationship to this type here, written in the FKn
    ''' spelling.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ROLESDEPARTAMENTOSCH_FK2", "ROLESDEPARTAMENTOSCH")>  _
    Public Property ROLESDEPARTAMENTOSCH() As EntityCollection(Of ROLESDEPARTAMENTOSCH)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ROLESDEPARTAMENTOSCH)("Model.ROLESDEPARTAMENTOSCH_FK2", "ROLESDEPARTAMENTOSCH")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ROLESDEPARTAMENTOSCH)("Model.ROLESDEPARTAMENTOSCH_FK2", "ROLESDEPARTAMENTOSCH", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' RPT_DESCRIP is reached through RPT_DESCRIP_FK_9, with a single digit. The name must be
    ''' kept exactly.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK_9", "RPT_DESCRIP")>  _
    Public Property RPT_DESCRIP() As EntityCollection(Of RPT_DESCRIP)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK_9", "RPT_DESCRIP")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK_9", "RPT_DESCRIP", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' RPT and RPT_DESCRIP are separate entity types with separate relationships. RPT_FK1 feeds
    ''' only this collection, and RPT_DESCRIP_FK_9 feeds only the one above.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "RPT_FK1", "RPT")>  _
    Public Property RPT() As EntityCollection(Of RPT)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RPT)("Model.RPT_FK1", "RPT")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RPT)("Model.RPT_FK1", "RPT", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SALAS_FK1 is the only SALAS relationship used in this class.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "SALAS_FK1", "SALAS")>  _
    Public Property SALAS() As EntityCollection(Of SALAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SALAS)("Model.SALAS_FK1", "SALAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SALAS)("Model.SALAS_FK1", "SALAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SESIONES is SESIONES_FK_01, and SESIONES1 is SESIONES_FK_02.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "SESIONES_FK_01", "SESIONES")>  _
    Public Property SESIONES() As EntityCollection(Of SESIONES)
        Get
            ' TIPOSSESIONES, further down, is a different entity type, so its rows never appear in
            ' SESIONES or SESIONES1.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SESIONES)("Model.SESIONES_FK_01", "SESIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SESIONES)("Model.SESIONES_FK_01", "SESIONES", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "SESIONES_FK_02", "SESIONES")>  _
    Public Property SESIONES1() As EntityCollection(Of SESIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SESIONES)("Model.SESIONES_FK_02", "SESIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SESIONES)("Model.SESIONES_FK_02", "SESIONES", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' First of four links to SITUACIONACTUALIRPF. SITUACIONACTUALIRPF1 to SITUACIONACTUALIRPF3
    ''' map to _FK_02 to _FK_04.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "SITUACIONACTUALIRPF_FK_01", "SITUACIONACTUALIRPF")>  _
    Public Property SITUACIONACTUALIRPF() As EntityCollection(Of SITUACIONACTUALIRPF)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SITUACIONACTUALIRPF)("Model.SITUACIONACTUALIRPF_FK_01", "SITUACIONACTUALIRPF")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SITUACIONACTUALIRPF)("Model.SITUACIONACTUALIRPF_FK_01", "SITUACIONACTUALIRPF", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "SITUACIONACTUALIRPF_FK_02", "SITUACIONACTUALIRPF")>  _
    Public Property SITUACIONACTUALIRPF1() As EntityCollection(Of SITUACIONACTUALIRPF)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SITUACIONACTUALIRPF)("Model.SITUACIONACTUALIRPF_FK_02", "SITUACIONACTUALIRPF")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SITUACIONACTUALIRPF)("Model.SITUACIONACTUALIRPF_FK_02", "SITUACIONACTUALIRPF", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "SITUACIONACTUALIRPF_FK_03", "SITUACIONACTUALIRPF")>  _
    Public Property SITUACIONACTUALIRPF2() As EntityCollection(Of SITUACIONACTUALIRPF)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SITUACIONACTUALIRPF)("Model.SITUACIONACTUALIRPF_FK_03", "SITUACIONACTUALIRPF")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SITUACIONACTUALIRPF)("Model.SITUACIONACTUALIRPF_FK_03", "SITUACIONACTUALIRPF", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "SITUACIONACTUALIRPF_FK_04", "SITUACIONACTUALIRPF")>  _
    Public Property SITUACIONACTUALIRPF3() As EntityCollection(Of SITUACIONACTUALIRPF)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SITUACIONACTUALIRPF)("Model.SITUACIONACTUALIRPF_FK_04", "SITUACIONACTUALIRPF")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SITUACIONACTUALIRPF)("Model.SITUACIONACTUALIRPF_FK_04", "SITUACIONACTUALIRPF", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TIPOSPUESTOSTRABAJO is _FK_01, and TIPOSPUESTOSTRABAJO1 is _FK_03.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSPUESTOSTRABAJO_FK_01", "TIPOSPUESTOSTRABAJO")>  _
    Public Property TIPOSPUESTOSTRABAJO() As EntityCollection(Of TIPOSPUESTOSTRABAJO)
        Get
            ' No property here uses TIPOSPUESTOSTRABAJO _FK_02, which is why the second
            ' collection, TIPOSPUESTOSTRABAJO1, maps to _FK_03.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TIPOSPUESTOSTRABAJO)("Model.TIPOSPUESTOSTRABAJO_FK_01", "TIPOSPUESTOSTRABAJO")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TIPOSPUESTOSTRABAJO)("Model.TIPOSPUESTOSTRABAJO_FK_01", "TIPOSPUESTOSTRABAJO", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSPUESTOSTRABAJO_FK_03", "TIPOSPUESTOSTRABAJO")>  _
    Public Property TIPOSPUESTOSTRABAJO1() As EntityCollection(Of TIPOSPUESTOSTRABAJO)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TIPOSPUESTOSTRABAJO)("Model.TIPOSPUESTOSTRABAJO_FK_03", "TIPOSPUESTOSTRABAJO")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TIPOSPUESTOSTRABAJO)("Model.TIPOSPUESTOSTRABAJO_FK_03", "TIPOSPUESTOSTRABAJO", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TIPOSSESIONES_FK_01 is the only TIPOSSESIONES relationship exposed by this class.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSSESIONES_FK_01", "TIPOSSESIONES")>  _
    Public Property TIPOSSESIONES() As EntityCollection(Of TIPOSSESIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TIPOSSESIONES)("Model.TIPOSSESIONES_FK_01", "TIPOSSESIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TIPOSSESIONES)("Model.TIPOSSESIONES_FK_01", "TIPOSSESIONES", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TIPOSTRAMOS is TIPOSTRAMOS_FK_01, and TIPOSTRAMOS1 is TIPOSTRAMOS_FK_02.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSTRAMOS_FK_01", "TIPOSTRAMOS")>  _
    Public Property TIPOSTRAMOS() As EntityCollection(Of TIPOSTRAMOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TIPOSTRAMOS)("Model.TIPOSTRAMOS_FK_01", "TIPOSTRAMOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TIPOSTRAMOS)("Model.TIPOSTRAMOS_FK_01", "TIPOSTRAMOS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSTRAMOS_FK_02", "TIPOSTRAMOS")>  _
    Public Property TIPOSTRAMOS1() As EntityCollection(Of TIPOSTRAMOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TIPOSTRAMOS)("Model.TIPOSTRAMOS_FK_02", "TIPOSTRAMOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TIPOSTRAMOS)("Model.TIPOSTRAMOS_FK_02", "TIPOSTRAMOS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TURNOSTEMPORALES_FK_01 is the only relationship used here to reach TURNOSTEMPORALES.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "TURNOSTEMPORALES_FK_01", "TURNOSTEMPORALES")>  _
    Public Property TURNOSTEMPORALES() As EntityCollection(Of TURNOSTEMPORALES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TURNOSTEMPORALES)("Model.TURNOSTEMPORALES_FK_01", "TURNOSTEMPORALES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TURNOSTEMPORALES)("Model.TURNOSTEMPORALES_FK_01", "TURNOSTEMPORALES", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Reached only through VALIDACIONDOCUMENTOS_FK1, in the FKn spelling.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "VALIDACIONDOCUMENTOS_FK1", "VALIDACIONDOCUMENTOS")>  _
    Public Property VALIDACIONDOCUMENTOS() As EntityCollection(Of VALIDACIONDOCUMENTOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of VALIDACIONDOCUMENTOS)("Model.VALIDACIONDOCUMENTOS_FK1", "VALIDACIONDOCUMENTOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of VALIDACIONDOCUMENTOS)("Model.VALIDACIONDOCUMENTOS_FK1", "VALIDACIONDOCUMENTOS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The type and role keep the underscore in VIDA_ADMINISTRATIVA, and the relationship is
    ''' VIDA_ADMINISTRATIVA_FK3. No property here uses an _FK1 or _FK2 relationship to this type.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK3", "VIDA_ADMINISTRATIVA")>  _
    Public Property VIDA_ADMINISTRATIVA() As EntityCollection(Of VIDA_ADMINISTRATIVA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK3", "VIDA_ADMINISTRATIVA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' As in every collection setter in this class, this call only installs a
                ' collection. It never merges into or replaces the rows of a collection that
                ' already exists.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK3", "VIDA_ADMINISTRATIVA", value)
            End If
        End Set
    End Property

    #End Region
End Class
