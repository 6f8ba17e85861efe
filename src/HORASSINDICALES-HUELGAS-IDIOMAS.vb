' Defines Entity Framework entity classes for the model's HORASSINDICALES, HUELGAS and IDIOMAS
' types, each deriving from EntityObject so that an object context can track changes to it. Every
' scalar property keeps its value in a private backing field. Each write is wrapped in
' ReportPropertyChanging and ReportPropertyChanged, with StructuralObject.SetValidValue applied in
' between. Navigation properties keep no field of their own: they ask the entity's
' RelationshipManager for the EntityReference named by a relationship string, then read or write
' its Value. Each class has a shared Create function that builds an instance and sets only the
' properties the model marks as non-nullable.
Option Strict Off
Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="HORASSINDICALES"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class HORASSINDICALES
    Inherits EntityObject
    '''<summary>
    ''' Create a new HORASSINDICALES object.
    '''</summary>
    '''<param name="iDHORASINDICAL">Initial value of the IDHORASINDICAL property.</param>
    Public Shared Function CreateHORASSINDICALES(iDHORASINDICAL As Integer) As HORASSINDICALES
        ' Builds a detached instance with only the key set; every nullable property stays Nothing,
        ' and no related entity is touched until a caller assigns one.
        Dim registro As New HORASSINDICALES()
        ' Assigns through the property setter, not the field, so notifications run; with
        ' iDHORASINDICAL = 0 the key guard sees 0 = 0 and reports nothing, while 5 is reported as
        ' a change from 0.
        registro.IDHORASINDICAL = iDHORASINDICAL
        Return registro
    End Function
    ''' <summary>
    ''' Marks the entity key as non-nullable in the conceptual model; DataMember includes it in
    ''' DataContract serialization.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property IDHORASINDICAL() As Integer
        Get
            Return _IDHORASINDICAL
        End Get
        Set
            ' Only key setters compare before notifying, so assigning the current key again skips
            ' both reports and leaves tracking untouched.
            If (_IDHORASINDICAL <> Value) Then
                ' The Changing call must precede the field write and the Changed call must follow
                ' it, so change tracking sees the value before and after; dropping or swapping
                ' either breaks detection for this column.
                ReportPropertyChanging("IDHORASINDICAL")
                ' For a non-nullable Integer, SetValidValue returns the value unchanged.
                _IDHORASINDICAL = StructuralObject.SetValidValue(Value, "IDHORASINDICAL")
                ReportPropertyChanged("IDHORASINDICAL")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Starts at 0, which is why the guard treats a first assignment of 0 as no change.
    ''' </summary>
    Private _IDHORASINDICAL As Integer
    ''' <summary>
    ''' Nullable scalar: Nothing is a legal value and, unlike the key, the setter reports every
    ''' assignment even when the value is unchanged.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IDPERSONA() As Nullable(Of Integer)
        Get
            Return _IDPERSONA
        End Get
        Set
            ' Without an equality guard, setting IDPERSONA to its current value still raises both
            ' notifications on a tracked entity.
            ReportPropertyChanging("IDPERSONA")
            _IDPERSONA = StructuralObject.SetValidValue(Value, "IDPERSONA")
            ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Nullable(Of Integer)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IDPERSONAOBJETIVO() As Nullable(Of Integer)
        Get
            Return _IDPERSONAOBJETIVO
        End Get
        Set
            ReportPropertyChanging("IDPERSONAOBJETIVO")
            _IDPERSONAOBJETIVO = StructuralObject.SetValidValue(Value, "IDPERSONAOBJETIVO")
            ReportPropertyChanged("IDPERSONAOBJETIVO")
        End Set
    End Property
    Private _IDPERSONAOBJETIVO As Nullable(Of Integer)
    ''' <summary>
    ''' Decimal keeps fractional hours exact, so 1.5 stays 1.5 with no binary rounding; Nothing is
    ''' stored as null.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property NUMEROHORAS() As Nullable(Of Decimal)
        Get
            Return _NUMEROHORAS
        End Get
        Set
            ReportPropertyChanging("NUMEROHORAS")
            _NUMEROHORAS = StructuralObject.SetValidValue(Value, "NUMEROHORAS")
            ReportPropertyChanged("NUMEROHORAS")
        End Set
    End Property
    Private _NUMEROHORAS As Nullable(Of Decimal)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FECHA() As Nullable(Of Date)
        Get
            Return _FECHA
        End Get
        Set
            ' Any Date or Nothing is accepted; no range or ordering check is made.
            ReportPropertyChanging("FECHA")
            _FECHA = StructuralObject.SetValidValue(Value, "FECHA")
            ReportPropertyChanged("FECHA")
        End Set
    End Property
    Private _FECHA As Nullable(Of Date)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property CONCEPTO() As String
        Get
            Return _CONCEPTO
        End Get
        Set
            ReportPropertyChanging("CONCEPTO")
            ' The True argument is SetValidValue's isNullable flag, so Nothing passes through;
            ' with False it would throw on Nothing.
            _CONCEPTO = StructuralObject.SetValidValue(Value, True, "CONCEPTO")
            ReportPropertyChanged("CONCEPTO")
        End Set
    End Property
    Private _CONCEPTO As String

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the related PERSONAS out of XML and SOAP output, while
    ''' DataMember keeps it in DataContract serialization, where IsReference:=True on the class lets
    ''' shared or cyclic references round-trip.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("Model", "HORASSINDICALES_FK1", "PERSONAS")> _
    Public Property PERSONAS() As PERSONAS
        Get
            ' Looks up the reference on every read. The string must be the attribute's
            ' relationship name prefixed with "Model.", or the lookup does not resolve. Value is
            ' Nothing while the related entity is not loaded or absent.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HORASSINDICALES_FK1", "PERSONAS").Value
        End Get
        Set
            ' Assigning Value changes the association through the EntityReference, so the context
            ' sees it; assigning Nothing clears it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HORASSINDICALES_FK1", "PERSONAS").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself for Load, IsLoaded or EntityKey; Browsable(False) hides
    ''' it from designer property grids.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HORASSINDICALES_FK1", "PERSONAS")
        End Get
        Set
            ' Nothing is ignored, so this setter never clears an existing reference; because the
            ' property carries DataMember, DataContract deserialization assigns through here.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.HORASSINDICALES_FK1", "PERSONAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Second navigation to PERSONAS, told apart from PERSONAS only by the relationship name
    ''' HORASSINDICALES_FK2; both return the same type, so callers must pick the intended
    ''' association.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("Model", "HORASSINDICALES_FK2", "PERSONAS")> _
    Public Property PERSONAS1() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HORASSINDICALES_FK2", "PERSONAS").Value
        End Get
        Set
            ' Writing here changes only the FK2 association; the FK1 reference behind PERSONAS is
            ' unaffected.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HORASSINDICALES_FK2", "PERSONAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property PERSONAS1Reference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HORASSINDICALES_FK2", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' Same rule as PERSONASReference: a Nothing value is skipped and a non-Nothing one
                ' is handed to InitializeRelatedReference for FK2.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.HORASSINDICALES_FK2", "PERSONAS", value)
            End If
        End Set
    End Property

End Class

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="HUELGAS"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class HUELGAS
    Inherits EntityObject
    '''<summary>
    ''' Create a new HUELGAS object.
    '''</summary>
    '''<param name="iDHUELGA">Initial value of the IDHUELGA property.</param>
    '''<param name="nOMINANORMAL">Initial value of the NOMINANORMAL property.</param>
    '''<param name="nOMINASEGURIDADSOCIAL">Initial value of the NOMINASEGURIDADSOCIAL property.</param>
    Public Shared Function CreateHUELGAS(iDHUELGA As Integer, nOMINANORMAL As Boolean, nOMINASEGURIDADSOCIAL As Boolean) As HUELGAS
        ' Fills the key and both non-nullable flags; CreateHUELGAS(7, False, True) reports the key
        ' change from 0 to 7 and still reports NOMINANORMAL, because that setter has no guard even
        ' though False equals the default.
        Dim registro As New HUELGAS()
        registro.IDHUELGA = iDHUELGA
        registro.NOMINANORMAL = nOMINANORMAL
        registro.NOMINASEGURIDADSOCIAL = nOMINASEGURIDADSOCIAL
        Return registro
    End Function
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property IDHUELGA() As Integer
        Get
            Return _IDHUELGA
        End Get
        Set
            ' Same key guard as the other classes: reassigning the current IDHUELGA raises no
            ' notifications.
            If (_IDHUELGA <> Value) Then
                ReportPropertyChanging("IDHUELGA")
                _IDHUELGA = StructuralObject.SetValidValue(Value, "IDHUELGA")
                ReportPropertyChanged("IDHUELGA")
            End If
        End Set
    End Property
    Private _IDHUELGA As Integer
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IDPERSONA() As Nullable(Of Integer)
        Get
            Return _IDPERSONA
        End Get
        Set
            ReportPropertyChanging("IDPERSONA")
            _IDPERSONA = StructuralObject.SetValidValue(Value, "IDPERSONA")
            ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Nullable(Of Integer)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FECHAINICIO() As Nullable(Of Date)
        Get
            Return _FECHAINICIO
        End Get
        Set
            ' FECHAINICIO and FECHAFIN are independent here; either may be Nothing, and this class
            ' does not compare one with the other.
            ReportPropertyChanging("FECHAINICIO")
            _FECHAINICIO = StructuralObject.SetValidValue(Value, "FECHAINICIO")
            ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property
    Private _FECHAINICIO As Nullable(Of Date)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FECHAFIN() As Nullable(Of Date)
        Get
            Return _FECHAFIN
        End Get
        Set
            ReportPropertyChanging("FECHAFIN")
            _FECHAFIN = StructuralObject.SetValidValue(Value, "FECHAFIN")
            ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
    Private _FECHAFIN As Nullable(Of Date)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property OBSERVACIONES() As String
        Get
            Return _OBSERVACIONES
        End Get
        Set
            ReportPropertyChanging("OBSERVACIONES")
            ' True lets Nothing through as a legal value for this string.
            _OBSERVACIONES = StructuralObject.SetValidValue(Value, True, "OBSERVACIONES")
            ReportPropertyChanged("OBSERVACIONES")
        End Set
    End Property
    Private _OBSERVACIONES As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IDNOMINAAPLICACION() As Nullable(Of Integer)
        Get
            Return _IDNOMINAAPLICACION
        End Get
        Set
            ReportPropertyChanging("IDNOMINAAPLICACION")
            ' Plain nullable Integer; nothing here checks it against the NOMINAS reached through
            ' the navigation properties below.
            _IDNOMINAAPLICACION = StructuralObject.SetValidValue(Value, "IDNOMINAAPLICACION")
            ReportPropertyChanged("IDNOMINAAPLICACION")
        End Set
    End Property
    Private _IDNOMINAAPLICACION As Nullable(Of Integer)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IDNOMINAORIGENDATOS() As Nullable(Of Integer)
        Get
            Return _IDNOMINAORIGENDATOS
        End Get
        Set
            ReportPropertyChanging("IDNOMINAORIGENDATOS")
            _IDNOMINAORIGENDATOS = StructuralObject.SetValidValue(Value, "IDNOMINAORIGENDATOS")
            ReportPropertyChanged("IDNOMINAORIGENDATOS")
        End Set
    End Property
    Private _IDNOMINAORIGENDATOS As Nullable(Of Integer)
    ''' <summary>
    ''' Non-nullable Boolean defaulting to False, so an instance made with New rather than
    ''' CreateHUELGAS still holds a valid value for both flags.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property NOMINANORMAL() As Boolean
        Get
            Return _NOMINANORMAL
        End Get
        Set
            ReportPropertyChanging("NOMINANORMAL")
            ' SetValidValue returns the Boolean as is; both notifications fire on every
            ' assignment, even False to False.
            _NOMINANORMAL = StructuralObject.SetValidValue(Value, "NOMINANORMAL")
            ReportPropertyChanged("NOMINANORMAL")
        End Set
    End Property
    Private _NOMINANORMAL As Boolean
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property NOMINASEGURIDADSOCIAL() As Boolean
        Get
            Return _NOMINASEGURIDADSOCIAL
        End Get
        Set
            ReportPropertyChanging("NOMINASEGURIDADSOCIAL")
            _NOMINASEGURIDADSOCIAL = StructuralObject.SetValidValue(Value, "NOMINASEGURIDADSOCIAL")
            ReportPropertyChanged("NOMINASEGURIDADSOCIAL")
        End Set
    End Property
    Private _NOMINASEGURIDADSOCIAL As Boolean
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property HORAS() As Nullable(Of Decimal)
        Get
            Return _HORAS
        End Get
        Set
            ReportPropertyChanging("HORAS")
            ' Nullable Decimal hours with no range check; negative values or Nothing are accepted.
            _HORAS = StructuralObject.SetValidValue(Value, "HORAS")
            ReportPropertyChanged("HORAS")
        End Set
    End Property
    Private _HORAS As Nullable(Of Decimal)

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("Model", "HUELGAS_FK_01", "PERSONAS")> _
    Public Property PERSONAS() As PERSONAS
        Get
            ' The relationship is looked up by the name "Model.HUELGAS_FK_01", which must match
            ' the attribute's "HUELGAS_FK_01".
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HUELGAS_FK_01", "PERSONAS").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HUELGAS_FK_01", "PERSONAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HUELGAS_FK_01", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' Nothing is skipped; a non-Nothing reference is passed to
                ' InitializeRelatedReference for HUELGAS_FK_01.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.HUELGAS_FK_01", "PERSONAS", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("Model", "HUELGAS_FK_02", "NOMINAS")> _
    Public Property NOMINAS() As NOMINAS
        Get
            ' First of two references to NOMINAS, resolved through the relationship name
            ' HUELGAS_FK_02.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.HUELGAS_FK_02", "NOMINAS").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.HUELGAS_FK_02", "NOMINAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property NOMINASReference() As EntityReference(Of NOMINAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.HUELGAS_FK_02", "NOMINAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' Nothing leaves the existing HUELGAS_FK_02 reference in place.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINAS)("Model.HUELGAS_FK_02", "NOMINAS", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("Model", "HUELGAS_FK_03", "NOMINAS")> _
    Public Property NOMINAS1() As NOMINAS
        Get
            ' Second reference to NOMINAS through HUELGAS_FK_03; it is independent of the NOMINAS
            ' property, so setting one leaves the other unchanged.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.HUELGAS_FK_03", "NOMINAS").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.HUELGAS_FK_03", "NOMINAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property NOMINAS1Reference() As EntityReference(Of NOMINAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.HUELGAS_FK_03", "NOMINAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' Same Nothing check as the other Reference setters, here for HUELGAS_FK_03.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINAS)("Model.HUELGAS_FK_03", "NOMINAS", value)
            End If
        End Set
    End Property

End Class

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="IDIOMAS"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class IDIOMAS
    Inherits EntityObject
    '''<summary>
    ''' Create a new IDIOMAS object.
    '''</summary>
    '''<param name="iDIDIOMA">Initial value of the IDIDIOMA property.</param>
    Public Shared Function CreateIDIOMAS(iDIDIOMA As Integer) As IDIOMAS
        ' Only the key is required; IDTIPOIDIOMA, IDNIVEL, CENTROEXPEDICION, ANNO and IDPERSONA
        ' start as Nothing.
        Dim registro As New IDIOMAS()
        registro.IDIDIOMA = iDIDIOMA
        Return registro
    End Function
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property IDIDIOMA() As Integer
        Get
            Return _IDIDIOMA
        End Get
        Set
            ' Assigning the IDIDIOMA already held skips both notifications.
            If (_IDIDIOMA <> Value) Then
                ReportPropertyChanging("IDIDIOMA")
                _IDIDIOMA = StructuralObject.SetValidValue(Value, "IDIDIOMA")
                ReportPropertyChanged("IDIDIOMA")
            End If
        End Set
    End Property
    Private _IDIDIOMA As Integer
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IDTIPOIDIOMA() As Nullable(Of Integer)
        Get
            Return _IDTIPOIDIOMA
        End Get
        Set
            ReportPropertyChanging("IDTIPOIDIOMA")
            ' Nullable Integer passed through SetValidValue unchanged; Nothing is allowed.
            _IDTIPOIDIOMA = StructuralObject.SetValidValue(Value, "IDTIPOIDIOMA")
            ReportPropertyChanged("IDTIPOIDIOMA")
        End Set
    End Property
    Private _IDTIPOIDIOMA As Nullable(Of Integer)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IDNIVEL() As Nullable(Of Integer)
        Get
            Return _IDNIVEL
        End Get
        Set
            ReportPropertyChanging("IDNIVEL")
            _IDNIVEL = StructuralObject.SetValidValue(Value, "IDNIVEL")
            ReportPropertyChanged("IDNIVEL")
        End Set
    End Property
    Private _IDNIVEL As Nullable(Of Integer)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property CENTROEXPEDICION() As String
        Get
            Return _CENTROEXPEDICION
        End Get
        Set
            ReportPropertyChanging("CENTROEXPEDICION")
            ' True marks the string as nullable, so assigning Nothing is accepted instead of
            ' raising an error.
            _CENTROEXPEDICION = StructuralObject.SetValidValue(Value, True, "CENTROEXPEDICION")
            ReportPropertyChanged("CENTROEXPEDICION")
        End Set
    End Property
    Private _CENTROEXPEDICION As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property ANNO() As Nullable(Of Integer)
        Get
            Return _ANNO
        End Get
        Set
            ReportPropertyChanging("ANNO")
            ' No range check is applied; any Integer or Nothing is stored.
            _ANNO = StructuralObject.SetValidValue(Value, "ANNO")
            ReportPropertyChanged("ANNO")
        End Set
    End Property
    Private _ANNO As Nullable(Of Integer)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IDPERSONA() As Nullable(Of Integer)
        Get
            Return _IDPERSONA
        End Get
        Set
            ReportPropertyChanging("IDPERSONA")
            _IDPERSONA = StructuralObject.SetValidValue(Value, "IDPERSONA")
            ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Nullable(Of Integer)

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("Model", "IDIOMAS_FK1", "ENUMERACIONES")> _
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            ' First reference to ENUMERACIONES, resolved through "Model.IDIOMAS_FK1"; Value is
            ' Nothing until the related entity is loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.IDIOMAS_FK1", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.IDIOMAS_FK1", "ENUMERACIONES").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.IDIOMAS_FK1", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' Nothing is ignored, so this setter cannot clear the IDIOMAS_FK1 reference.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.IDIOMAS_FK1", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("Model", "IDIOMAS_FK2", "ENUMERACIONES")> _
    Public Property ENUMERACIONES1() As ENUMERACIONES
        Get
            ' Second reference to the same ENUMERACIONES type through IDIOMAS_FK2; only the
            ' relationship name distinguishes it from ENUMERACIONES.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.IDIOMAS_FK2", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.IDIOMAS_FK2", "ENUMERACIONES").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property ENUMERACIONES1Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.IDIOMAS_FK2", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' Same Nothing check as ENUMERACIONESReference, applied to IDIOMAS_FK2.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.IDIOMAS_FK2", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("Model", "IDIOMAS_FK3", "PERSONAS")> _
    Public Property PERSONAS() As PERSONAS
        Get
            ' Reference to PERSONAS through IDIOMAS_FK3; Value is Nothing when nothing is loaded
            ' or related.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.IDIOMAS_FK3", "PERSONAS").Value
        End Get
        Set
            ' Writing Value changes only the IDIOMAS_FK3 association; the two ENUMERACIONES
            ' references are untouched.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.IDIOMAS_FK3", "PERSONAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.IDIOMAS_FK3", "PERSONAS")
        End Get
        Set
            ' A non-Nothing reference, such as one restored by DataContract deserialization, is
            ' passed to InitializeRelatedReference; Nothing is skipped.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.IDIOMAS_FK3", "PERSONAS", value)
            End If
        End Set
    End Property

End Class
