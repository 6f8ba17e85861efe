' Maps one row of the HORARIOSPERSONAS entity from the conceptual model named Model onto an Entity
' Framework EntityObject, so an ObjectContext can track, load and save it and serializers can
' carry it. Each scalar property keeps its value in a private backing field and brackets each
' write with ReportPropertyChanging and ReportPropertyChanged so the change tracker sees it.
' Navigation properties keep no field and read or write through the RelationshipManager by
' relationship and role name. Hand-written members at the end add a year taken from FECHAINICIO,
' two aliases for the ENUMERACIONES links, and TimeSpan views over the decimal _D columns, which
' hold tick counts.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' The EdmEntityType attribute ties the class to Model.HORARIOSPERSONAS by these strings.
''' DataContract with IsReference lets DataContractSerializer write an entity that is reached twice
''' through the navigation properties once, and refer back to it after that, instead of looping.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="HORARIOSPERSONAS")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class HORARIOSPERSONAS
    Inherits EntityObject
    ''' <summary>
    ''' A parameterless constructor is what Entity Framework materialization and the serializers
    ''' need to create the object. It sets nothing, so every field starts at its type default: 0,
    ''' False or Nothing.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Factory that fills exactly the key and the four Boolean columns the model marks
    ''' IsNullable:=False; every nullable property is left as Nothing. The values go through the
    ''' public setters, so the same change reporting runs as for any later edit.
    ''' </summary>
    Public Shared Function CreateHORARIOSPERSONAS(ByVal newIDHORARIOPERSONA As Integer, ByVal newLISTABLE As Boolean, ByVal newHORAEXTRACOMPENSAMES As Boolean, ByVal newAPLICAFACTORUJIER As Boolean, ByVal newAPLICAFACTPERSONHAB As Boolean) As HORARIOSPERSONAS
        Dim e As HORARIOSPERSONAS = New HORARIOSPERSONAS()
        ' The key is assigned first. Its setter only reports when the value differs, so passing 0,
        ' the field's default, stores nothing new and raises no change notification.
        e.IDHORARIOPERSONA = newIDHORARIOPERSONA
        e.LISTABLE = newLISTABLE
        e.HORAEXTRACOMPENSAMES = newHORAEXTRACOMPENSAMES
        e.APLICAFACTORUJIER = newAPLICAFACTORUJIER
        e.APLICAFACTPERSONHAB = newAPLICAFACTPERSONHAB
        Return e
    End Function

#Region "Primitive Properties"
    ''' <summary>
    ''' This is the entity key. Because of the equality test, writing back the current key is a
    ''' no-op, and only a different value is reported before and after the store.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDHORARIOPERSONA() As Integer
        Get
            Return _IDHORARIOPERSONA
        End Get
        Set(ByVal value As Integer)
            If _IDHORARIOPERSONA <> value Then
                ReportPropertyChanging("IDHORARIOPERSONA")
                ' The field receives whatever SetValidValue returns for this property name, not
                ' the raw argument.
                _IDHORARIOPERSONA = StructuralObject.SetValidValue(value, "IDHORARIOPERSONA")
                ReportPropertyChanged("IDHORARIOPERSONA")
            End If
        End Set
    End Property
    Private _IDHORARIOPERSONA As Integer
    ''' <summary>
    ''' This is a nullable integer, and Nothing means no value. Unlike the key, its setter has no
    ''' equality test, so assigning the value it already holds still reports a change.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDPERSONA() As Global.System.Nullable(Of Integer)
        Get
            Return _IDPERSONA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' Changing is raised before the field is overwritten and Changed after, so the tracker
            ' is told while the old value is still in place; keep this order in every setter.
            ReportPropertyChanging("IDPERSONA")
            _IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Global.System.Nullable(Of Integer)
    ''' <summary>
    ''' A required Boolean. On an instance built with New it stays False until
    ''' CreateHORARIOSPERSONAS or a caller sets it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property LISTABLE() As Boolean
        Get
            Return _LISTABLE
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("LISTABLE")
            _LISTABLE = StructuralObject.SetValidValue(value, "LISTABLE")
            ReportPropertyChanged("LISTABLE")
        End Set
    End Property
    Private _LISTABLE As Boolean
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDTARDEOBLIGATORIA() As Global.System.Nullable(Of Integer)
        Get
            Return _IDTARDEOBLIGATORIA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("IDTARDEOBLIGATORIA")
            _IDTARDEOBLIGATORIA = StructuralObject.SetValidValue(value, "IDTARDEOBLIGATORIA")
            ReportPropertyChanged("IDTARDEOBLIGATORIA")
        End Set
    End Property
    Private _IDTARDEOBLIGATORIA As Global.System.Nullable(Of Integer)
    ''' <summary>
    ''' A required Boolean and one of the four non-key values that the factory demands.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property HORAEXTRACOMPENSAMES() As Boolean
        Get
            Return _HORAEXTRACOMPENSAMES
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("HORAEXTRACOMPENSAMES")
            _HORAEXTRACOMPENSAMES = StructuralObject.SetValidValue(value, "HORAEXTRACOMPENSAMES")
            ReportPropertyChanged("HORAEXTRACOMPENSAMES")
        End Set
    End Property
    Private _HORAEXTRACOMPENSAMES As Boolean
    ''' <summary>
    ''' Nullable integer, stored and reported the same way as IDPERSONA.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDHORARIO() As Global.System.Nullable(Of Integer)
        Get
            Return _IDHORARIO
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("IDHORARIO")
            _IDHORARIO = StructuralObject.SetValidValue(value, "IDHORARIO")
            ReportPropertyChanged("IDHORARIO")
        End Set
    End Property
    Private _IDHORARIO As Global.System.Nullable(Of Integer)
    ''' <summary>
    ''' Nullable integer, with the same unconditional change reporting as the other nullable
    ''' columns.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDTURNO() As Global.System.Nullable(Of Integer)
        Get
            Return _IDTURNO
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("IDTURNO")
            _IDTURNO = StructuralObject.SetValidValue(value, "IDTURNO")
            ReportPropertyChanged("IDTURNO")
        End Set
    End Property
    Private _IDTURNO As Global.System.Nullable(Of Integer)
    ''' <summary>
    ''' Nullable date. Nothing in this class checks it against FECHAFINLACTANCIA, so either date may
    ''' be set alone or in any order.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAINICIOLACTANCIA() As Global.System.Nullable(Of Date)
        Get
            Return _FECHAINICIOLACTANCIA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("FECHAINICIOLACTANCIA")
            _FECHAINICIOLACTANCIA = StructuralObject.SetValidValue(value, "FECHAINICIOLACTANCIA")
            ReportPropertyChanged("FECHAINICIOLACTANCIA")
        End Set
    End Property
    Private _FECHAINICIOLACTANCIA As Global.System.Nullable(Of Date)
    ''' <summary>
    ''' Nullable date, written independently of FECHAINICIOLACTANCIA.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAFINLACTANCIA() As Global.System.Nullable(Of Date)
        Get
            Return _FECHAFINLACTANCIA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("FECHAFINLACTANCIA")
            _FECHAFINLACTANCIA = StructuralObject.SetValidValue(value, "FECHAFINLACTANCIA")
            ReportPropertyChanged("FECHAFINLACTANCIA")
        End Set
    End Property
    Private _FECHAFINLACTANCIA As Global.System.Nullable(Of Date)
    ''' <summary>
    ''' Nullable decimal, stored as given with no rounding or range check in this class.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FACTORVIESABDOM() As Global.System.Nullable(Of Decimal)
        Get
            Return _FACTORVIESABDOM
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            ReportPropertyChanging("FACTORVIESABDOM")
            _FACTORVIESABDOM = StructuralObject.SetValidValue(value, "FACTORVIESABDOM")
            ReportPropertyChanged("FACTORVIESABDOM")
        End Set
    End Property
    Private _FACTORVIESABDOM As Global.System.Nullable(Of Decimal)
    ''' <summary>
    ''' Nullable decimal, handled exactly like FACTORVIESABDOM.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FACTOREXTRA1() As Global.System.Nullable(Of Decimal)
        Get
            Return _FACTOREXTRA1
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            ReportPropertyChanging("FACTOREXTRA1")
            _FACTOREXTRA1 = StructuralObject.SetValidValue(value, "FACTOREXTRA1")
            ReportPropertyChanged("FACTOREXTRA1")
        End Set
    End Property
    Private _FACTOREXTRA1 As Global.System.Nullable(Of Decimal)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FACTOREXTRA2() As Global.System.Nullable(Of Decimal)
        Get
            Return _FACTOREXTRA2
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            ReportPropertyChanging("FACTOREXTRA2")
            _FACTOREXTRA2 = StructuralObject.SetValidValue(value, "FACTOREXTRA2")
            ReportPropertyChanged("FACTOREXTRA2")
        End Set
    End Property
    Private _FACTOREXTRA2 As Global.System.Nullable(Of Decimal)
    ''' <summary>
    ''' Nullable date that the read-only AÑO property below reads from.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAINICIO() As Global.System.Nullable(Of Date)
        Get
            Return _FECHAINICIO
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("FECHAINICIO")
            _FECHAINICIO = StructuralObject.SetValidValue(value, "FECHAINICIO")
            ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property
    Private _FECHAINICIO As Global.System.Nullable(Of Date)
    ''' <summary>
    ''' Nullable date, set independently of FECHAINICIO with no ordering check here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAFIN() As Global.System.Nullable(Of Date)
        Get
            Return _FECHAFIN
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("FECHAFIN")
            _FECHAFIN = StructuralObject.SetValidValue(value, "FECHAFIN")
            ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
    Private _FECHAFIN As Global.System.Nullable(Of Date)
    ''' <summary>
    ''' Decimal storage behind the HORASLACTANCIA TimeSpan wrapper, holding a tick count: one tick
    ''' is 100 nanoseconds, so one second is 10,000,000. Writing this property directly skips the
    ''' wrapper, but the wrapper reads it back the same way.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORASLACTANCIA_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _HORASLACTANCIA_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            ReportPropertyChanging("HORASLACTANCIA_D")
            _HORASLACTANCIA_D = StructuralObject.SetValidValue(value, "HORASLACTANCIA_D")
            ReportPropertyChanged("HORASLACTANCIA_D")
        End Set
    End Property
    Private _HORASLACTANCIA_D As Global.System.Nullable(Of Decimal)
    ''' <summary>
    ''' Tick-count storage behind HORAINICIOEXTRA1. The wrapper writes through this setter, so its
    ''' edits are reported under this property's name.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORAINICIOEXTRA1_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _HORAINICIOEXTRA1_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            ReportPropertyChanging("HORAINICIOEXTRA1_D")
            _HORAINICIOEXTRA1_D = StructuralObject.SetValidValue(value, "HORAINICIOEXTRA1_D")
            ReportPropertyChanged("HORAINICIOEXTRA1_D")
        End Set
    End Property
    Private _HORAINICIOEXTRA1_D As Global.System.Nullable(Of Decimal)
    ''' <summary>
    ''' Tick-count storage behind HORAFINEXTRA1.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORAFINEXTRA1_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _HORAFINEXTRA1_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            ReportPropertyChanging("HORAFINEXTRA1_D")
            _HORAFINEXTRA1_D = StructuralObject.SetValidValue(value, "HORAFINEXTRA1_D")
            ReportPropertyChanged("HORAFINEXTRA1_D")
        End Set
    End Property
    Private _HORAFINEXTRA1_D As Global.System.Nullable(Of Decimal)
    ''' <summary>
    ''' Tick-count storage behind HORAINICIOEXTRA2.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORAINICIOEXTRA2_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _HORAINICIOEXTRA2_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            ReportPropertyChanging("HORAINICIOEXTRA2_D")
            _HORAINICIOEXTRA2_D = StructuralObject.SetValidValue(value, "HORAINICIOEXTRA2_D")
            ReportPropertyChanged("HORAINICIOEXTRA2_D")
        End Set
    End Property
    Private _HORAINICIOEXTRA2_D As Global.System.Nullable(Of Decimal)
    ''' <summary>
    ''' Tick-count storage behind HORAFINEXTRA2.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORAFINEXTRA2_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _HORAFINEXTRA2_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            ReportPropertyChanging("HORAFINEXTRA2_D")
            _HORAFINEXTRA2_D = StructuralObject.SetValidValue(value, "HORAFINEXTRA2_D")
            ReportPropertyChanged("HORAFINEXTRA2_D")
        End Set
    End Property
    Private _HORAFINEXTRA2_D As Global.System.Nullable(Of Decimal)
    ''' <summary>
    ''' A required Boolean that the factory sets.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property APLICAFACTORUJIER() As Boolean
        Get
            Return _APLICAFACTORUJIER
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("APLICAFACTORUJIER")
            _APLICAFACTORUJIER = StructuralObject.SetValidValue(value, "APLICAFACTORUJIER")
            ReportPropertyChanged("APLICAFACTORUJIER")
        End Set
    End Property
    Private _APLICAFACTORUJIER As Boolean
    ''' <summary>
    ''' A required Boolean that the factory sets, and the last of the four.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property APLICAFACTPERSONHAB() As Boolean
        Get
            Return _APLICAFACTPERSONHAB
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("APLICAFACTPERSONHAB")
            _APLICAFACTPERSONHAB = StructuralObject.SetValidValue(value, "APLICAFACTPERSONHAB")
            ReportPropertyChanged("APLICAFACTPERSONHAB")
        End Set
    End Property
    Private _APLICAFACTPERSONHAB As Boolean
#End Region
#Region "Navigation Properties"
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the XML and SOAP serializers from following this link, while
    ''' DataMember keeps it in data-contract output. There is no backing field: every read asks the
    ''' RelationshipManager for the ENUMERACIONES end of Model.HORARIOSPERSONAS_FK_01.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(),
    EdmRelationshipNavigationPropertyAttribute("Model", "HORARIOSPERSONAS_FK_01", "ENUMERACIONES")>
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            ' Value is the single related entity the reference currently holds, or Nothing when
            ' none is attached to it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HORARIOSPERSONAS_FK_01", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            ' Assigning through Value changes the relationship itself, and assigning Nothing
            ' removes the current related entity.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HORARIOSPERSONAS_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the EntityReference itself, so callers can load or inspect it. Browsable False hides
    ''' it from designers and property grids.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HORARIOSPERSONAS_FK_01", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            ' A Nothing argument is ignored, so a deserializer that writes Nothing cannot drop the
            ' link. Any other value goes to InitializeRelatedReference under the same relationship
            ' and role names the getter uses.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.HORARIOSPERSONAS_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is a second link to the ENUMERACIONES type. Both links use the role name ENUMERACIONES,
    ''' so only the relationship name, FK_02 here and FK_01 above, tells them apart; a wrong string
    ''' silently addresses the other link.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(),
    EdmRelationshipNavigationPropertyAttribute("Model", "HORARIOSPERSONAS_FK_02", "ENUMERACIONES")>
    Public Property ENUMERACIONES1() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HORARIOSPERSONAS_FK_02", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HORARIOSPERSONAS_FK_02", "ENUMERACIONES").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ENUMERACIONES1Reference() As EntityReference(Of ENUMERACIONES)
        Get
            ' Same relationship string as ENUMERACIONES1, so this reference and that property
            ' always see the same related entity.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HORARIOSPERSONAS_FK_02", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.HORARIOSPERSONAS_FK_02", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' The same pattern, for the single HORARIOS entity through HORARIOSPERSONAS_FK_03. The names
    ''' in the attribute and in the calls must stay identical, or the accessors address a different
    ''' relationship from the one declared.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(),
    EdmRelationshipNavigationPropertyAttribute("Model", "HORARIOSPERSONAS_FK_03", "HORARIOS")>
    Public Property HORARIOS() As HORARIOS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORARIOS)("Model.HORARIOSPERSONAS_FK_03", "HORARIOS").Value
        End Get
        Set(ByVal value As HORARIOS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORARIOS)("Model.HORARIOSPERSONAS_FK_03", "HORARIOS").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property HORARIOSReference() As EntityReference(Of HORARIOS)
        Get
            ' Returns the reference behind HORARIOS, so it can be loaded or inspected without
            ' reading Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORARIOS)("Model.HORARIOSPERSONAS_FK_03", "HORARIOS")
        End Get
        Set(ByVal value As EntityReference(Of HORARIOS))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of HORARIOS)("Model.HORARIOSPERSONAS_FK_03", "HORARIOS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' The same pattern, for the single PERSONAS entity through HORARIOSPERSONAS_FK_04.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(),
    EdmRelationshipNavigationPropertyAttribute("Model", "HORARIOSPERSONAS_FK_04", "PERSONAS")>
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HORARIOSPERSONAS_FK_04", "PERSONAS").Value
        End Get
        Set(ByVal value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HORARIOSPERSONAS_FK_04", "PERSONAS").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HORARIOSPERSONAS_FK_04", "PERSONAS")
        End Get
        Set(ByVal value As EntityReference(Of PERSONAS))
            ' Like the other reference setters, it skips Nothing and initializes the reference
            ' from any other value.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.HORARIOSPERSONAS_FK_04", "PERSONAS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is the many side of the link. It returns an EntityCollection of TURNOSTEMPORALES
    ''' through TURNOSTEMPORALES_FK_03, so related rows are added to or removed from that collection
    ''' rather than assigned one by one.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(),
    EdmRelationshipNavigationPropertyAttribute("Model", "TURNOSTEMPORALES_FK_03", "TURNOSTEMPORALES")>
    Public Property TURNOSTEMPORALES() As EntityCollection(Of TURNOSTEMPORALES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TURNOSTEMPORALES)("Model.TURNOSTEMPORALES_FK_03", "TURNOSTEMPORALES")
        End Get
        Set(ByVal value As EntityCollection(Of TURNOSTEMPORALES))
            ' A Nothing collection is skipped; a non-null one is passed to
            ' InitializeRelatedCollection under the same names the getter uses.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TURNOSTEMPORALES)("Model.TURNOSTEMPORALES_FK_03", "TURNOSTEMPORALES", value)
            End If
        End Set
    End Property
#End Region
    'en vez de lanzar la excepcion invalid cast , mejor le pongo aqui el año extraido de la fecha
    Public ReadOnly Property AÑO As Integer
        Get
            ' Returns the Year of FECHAINICIO when it has a value and 0 otherwise. A caller
            ' therefore cannot tell a missing start date from year 0 by this number alone. The
            ' property has no DataMember or Edm attribute, so it is neither mapped nor serialized.
            If FECHAINICIO.HasValue Then
                Return FECHAINICIO.Value.Year
            End If
            Return 0
        End Get
    End Property
    ''' <summary>
    ''' An alias for ENUMERACIONES, the FK_01 link, with no state of its own. It has no DataMember,
    ''' so data-contract output leaves it out while keeping the underlying property.
    ''' </summary>
    Public Property TARDES() As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES
        End Get
        Set(ByVal value As ENUMERACIONES)
            Me.ENUMERACIONES = value
        End Set
    End Property
    ''' <summary>
    ''' An alias for ENUMERACIONES1, the FK_02 link. TARDES and TURNOS share the ENUMERACIONES type,
    ''' so mixing them up still compiles but changes the other relationship.
    ''' </summary>
    Public Property TURNOS() As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES1
        End Get
        Set(ByVal value As ENUMERACIONES)
            Me.ENUMERACIONES1 = value
        End Set
    End Property
    ''' <summary>
    ''' TimeSpan view of HORASLACTANCIA_D, which holds ticks. For example, 1 h 30 min is
    ''' 54,000,000,000 ticks: it is stored as 54000000000 and read back as 01:30:00. Having no Edm
    ''' or DataMember attribute, only the _D column is mapped and serialized.
    ''' </summary>
    Public Property HORASLACTANCIA As TimeSpan?
        Get
            If HORASLACTANCIA_D.HasValue Then
                ' Convert.ToInt64 rounds a fractional decimal to the nearest whole tick, with ties
                ' going to even. It throws OverflowException for values outside the Int64 range,
                ' so a value written straight into the _D column can make this getter throw.
                Return New TimeSpan(Convert.ToInt64(HORASLACTANCIA_D.Value))
            End If
            ' Returning Nothing here gives an empty TimeSpan?, matching a column that holds
            ' Nothing.
            Return Nothing
        End Get
        Set(value As TimeSpan?)
            If value.HasValue Then
                ' Ticks is a Long, and every Long fits exactly in Decimal, so any TimeSpan written
                ' here, negative ones included, reads back unchanged.
                HORASLACTANCIA_D = CType(value.Value.Ticks, Decimal)
            Else
                ' Clearing the wrapper clears the column through its setter, so the change is
                ' still reported.
                HORASLACTANCIA_D = Nothing
            End If
        End Set
    End Property
    ''' <summary>
    ''' Uses the same tick conversion as HORASLACTANCIA, over HORAINICIOEXTRA1_D. For example, 08:00
    ''' is stored as 288,000,000,000.
    ''' </summary>
    Public Property HORAINICIOEXTRA1 As TimeSpan?
        Get
            If HORAINICIOEXTRA1_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(HORAINICIOEXTRA1_D.Value))
            End If
            Return Nothing
        End Get
        Set(value As TimeSpan?)
            If value.HasValue Then
                HORAINICIOEXTRA1_D = CType(value.Value.Ticks, Decimal)
            Else
                HORAINICIOEXTRA1_D = Nothing
            End If
        End Set
    End Property
    ''' <summary>
    ''' Each wrapper reads and writes only its own column. Nothing here keeps this end time after
    ''' HORAINICIOEXTRA1.
    ''' </summary>
    Public Property HORAFINEXTRA1 As TimeSpan?
        Get
            If HORAFINEXTRA1_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(HORAFINEXTRA1_D.Value))
            End If
            Return Nothing
        End Get
        Set(value As TimeSpan?)
            If value.HasValue Then
                HORAFINEXTRA1_D = CType(value.Value.Ticks, Decimal)
            Else
                HORAFINEXTRA1_D = Nothing
            End If
        End Set
    End Property
    ''' <summary>
    ''' Uses the same conversion, over HORAINICIOEXTRA2_D. Any change reaches the tracker only
    ''' through that column's setter.
    ''' </summary>
    Public Property HORAINICIOEXTRA2 As TimeSpan?
        Get
            If HORAINICIOEXTRA2_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(HORAINICIOEXTRA2_D.Value))
            End If
            Return Nothing
        End Get
        Set(value As TimeSpan?)
            If value.HasValue Then
                HORAINICIOEXTRA2_D = CType(value.Value.Ticks, Decimal)
            Else
                HORAINICIOEXTRA2_D = Nothing
            End If
        End Set
    End Property
    ''' <summary>
    ''' Uses the same conversion, over HORAFINEXTRA2_D, with no ordering check against
    ''' HORAINICIOEXTRA2.
    ''' </summary>
    Public Property HORAFINEXTRA2 As TimeSpan?
        Get
            If HORAFINEXTRA2_D.HasValue Then
                Return New TimeSpan(Convert.ToInt64(HORAFINEXTRA2_D.Value))
            End If
            Return Nothing
        End Get
        Set(value As TimeSpan?)
            ' Converts the same way as the other wrappers. For example, 17:45 is stored as
            ' 639,000,000,000 ticks.
            If value.HasValue Then
                HORAFINEXTRA2_D = CType(value.Value.Ticks, Decimal)
            Else
                HORAFINEXTRA2_D = Nothing
            End If
        End Set
    End Property
End Class
