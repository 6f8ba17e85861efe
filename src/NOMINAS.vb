' Maps the NOMINAS entity type of the "Model" conceptual model to an Entity Framework
' EntityObject, holding scalar columns in private fields and reaching related entities through the
' RelationshipManager. Every scalar setter follows the same sequence: ReportPropertyChanging, then
' StructuralObject.SetValidValue into the backing field, then ReportPropertyChanged, which lets
' the change tracker snapshot the old value and mark the property modified. Navigation properties
' hold no fields of their own; each call resolves a collection or reference by relationship name
' and target role. CreateNOMINAS fills the eight non-nullable columns. DESCRIPCIONDETALLADA,
' SITUACIONNOMINA and TIPONOMINA are unmapped members built on top of the mapped ones.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.ComponentModel
Imports System.Xml.Serialization

''' <summary>
''' EdmEntityTypeAttribute binds this class to the NOMINAS entity in namespace Model, so the class
''' name and namespace must match the model. IsReference:=True makes the DataContract serializer
''' keep object identity, so cycles through the navigation properties serialize as references
''' instead of recursing without end.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="NOMINAS")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class NOMINAS
    Inherits EntityObject
    '''<summary>
    ''' Crear un nuevo objeto NOMINAS.
    '''</summary>
    '''<param name="iDNOMINAS">Valor inicial de la propiedad IDNOMINAS.</param>
    '''<param name="pAGAEXTRA">Valor inicial de la propiedad PAGAEXTRA.</param>
    '''<param name="mES">Valor inicial de la propiedad MES.</param>
    '''<param name="iDTIPO">Valor inicial de la propiedad IDTIPO.</param>
    '''<param name="aÑO">Valor inicial de la propiedad AÑO.</param>
    '''<param name="gENERANOMINILLA">Valor inicial de la propiedad GENERANOMINILLA.</param>
    '''<param name="iDSITUACIONNOMINA">Valor inicial de la propiedad IDSITUACIONNOMINA.</param>
    '''<param name="vISIBLEINTRANET">Valor inicial de la propiedad VISIBLEINTRANET.</param>
    Public Shared Function CreateNOMINAS(iDNOMINAS As Integer, pAGAEXTRA As Boolean, mES As Integer, iDTIPO As Integer, aÑO As Integer, gENERANOMINILLA As Boolean, iDSITUACIONNOMINA As Integer, vISIBLEINTRANET As Boolean) As NOMINAS
        ' Sets exactly the properties declared IsNullable:=False; the nullable ones keep Nothing.
        ' Each assignment goes through its property setter, so the usual change events fire even
        ' though the new object is not yet attached to a context.
        Dim NOMINAS As New NOMINAS()
        NOMINAS.IDNOMINAS = iDNOMINAS
        NOMINAS.PAGAEXTRA = pAGAEXTRA
        NOMINAS.MES = mES
        NOMINAS.IDTIPO = iDTIPO
        NOMINAS.AÑO = aÑO
        NOMINAS.GENERANOMINILLA = gENERANOMINILLA
        NOMINAS.IDSITUACIONNOMINA = iDSITUACIONNOMINA
        NOMINAS.VISIBLEINTRANET = vISIBLEINTRANET
        Return NOMINAS
    End Function

    ''' <summary>
    ''' EntityKeyProperty:=True makes IDNOMINAS the entity key, which the ObjectContext uses to
    ''' identify this instance among tracked entities.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDNOMINAS() As Integer
        Get
            Return _IDNOMINAS
        End Get
        Set(value As Integer)
            ' This is the only setter with an equality guard. Assigning the current key again
            ' raises no events. A different value goes through ReportPropertyChanging, where the
            ' Entity Framework rejects key changes on an entity that is already attached. For an
            ' unattached object, CreateNOMINAS with iDNOMINAS = 0 skips the block, because the
            ' field already defaults to 0.
            If (_IDNOMINAS <> value) Then
                ReportPropertyChanging("IDNOMINAS")
                _IDNOMINAS = StructuralObject.SetValidValue(value, "IDNOMINAS")
                ReportPropertyChanged("IDNOMINAS")
            End If
        End Set
    End Property
    Private _IDNOMINAS As Integer

    ''' <summary>
    ''' Along with the three dates, NUMERODIASLABORABLES, NUMERODIASFESTIVOS and the two dietary
    ''' liquidation dates, this is one of the nullable columns that CreateNOMINAS leaves unset.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DESCRIPCION() As String
        Get
            Return _DESCRIPCION
        End Get
        Set(value As String)
            ReportPropertyChanging("DESCRIPCION")
            ' The True argument is isNullable, so Nothing is stored as-is. With False,
            ' SetValidValue would throw a ConstraintException on Nothing.
            _DESCRIPCION = StructuralObject.SetValidValue(value, True, "DESCRIPCION")
            ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAINICIO() As Nullable(Of Date)
        Get
            Return _FECHAINICIO
        End Get
        Set(value As Nullable(Of Date))
            ' There is no equality check here, so assigning an unchanged date still reports the
            ' property as changed. The same holds for every non-key scalar setter below.
            ReportPropertyChanging("FECHAINICIO")
            ' For Nullable(Of Date), SetValidValue returns the value unchanged, including a value
            ' with no date.
            _FECHAINICIO = StructuralObject.SetValidValue(value, "FECHAINICIO")
            ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property
    Private _FECHAINICIO As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAFIN() As Nullable(Of Date)
        Get
            Return _FECHAFIN
        End Get
        Set(value As Nullable(Of Date))
            ' No setter orders the dates, so FECHAFIN may be earlier than FECHAINICIO, and
            ' FECHAPAGO is independent of both.
            ReportPropertyChanging("FECHAFIN")
            _FECHAFIN = StructuralObject.SetValidValue(value, "FECHAFIN")
            ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
    Private _FECHAFIN As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAPAGO() As Nullable(Of Date)
        Get
            Return _FECHAPAGO
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("FECHAPAGO")
            _FECHAPAGO = StructuralObject.SetValidValue(value, "FECHAPAGO")
            ReportPropertyChanged("FECHAPAGO")
        End Set
    End Property
    Private _FECHAPAGO As Nullable(Of Date)

    ''' <summary>
    ''' Nullable(Of Integer) is stored as given. The setter rejects neither negative counts nor
    ''' counts larger than the days in the month.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NUMERODIASLABORABLES() As Nullable(Of Integer)
        Get
            Return _NUMERODIASLABORABLES
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("NUMERODIASLABORABLES")
            _NUMERODIASLABORABLES = StructuralObject.SetValidValue(value, "NUMERODIASLABORABLES")
            ReportPropertyChanged("NUMERODIASLABORABLES")
        End Set
    End Property
    Private _NUMERODIASLABORABLES As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NUMERODIASFESTIVOS() As Nullable(Of Integer)
        Get
            Return _NUMERODIASFESTIVOS
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("NUMERODIASFESTIVOS")
            _NUMERODIASFESTIVOS = StructuralObject.SetValidValue(value, "NUMERODIASFESTIVOS")
            ReportPropertyChanged("NUMERODIASFESTIVOS")
        End Set
    End Property
    Private _NUMERODIASFESTIVOS As Nullable(Of Integer)

    ''' <summary>
    ''' As a non-nullable Boolean, this property reads False until it is set; CreateNOMINAS always
    ''' supplies it explicitly.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PAGAEXTRA() As Boolean
        Get
            Return _PAGAEXTRA
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("PAGAEXTRA")
            _PAGAEXTRA = StructuralObject.SetValidValue(value, "PAGAEXTRA")
            ReportPropertyChanged("PAGAEXTRA")
        End Set
    End Property
    Private _PAGAEXTRA As Boolean

    ''' <summary>
    ''' The setter accepts any Integer, with no 1–12 range check; DESCRIPCIONDETALLADA formats
    ''' whatever is stored here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property MES() As Integer
        Get
            Return _MES
        End Get
        Set(value As Integer)
            ' As with every non-key setter, ReportPropertyChanging must come before the field is
            ' written so the tracker records the old value; ReportPropertyChanged afterwards
            ' completes the change.
            ReportPropertyChanging("MES")
            _MES = StructuralObject.SetValidValue(value, "MES")
            ReportPropertyChanged("MES")
        End Set
    End Property
    Private _MES As Integer

    ''' <summary>
    ''' IDTIPO and IDSITUACIONNOMINA are stored as plain integers; no shown code copies them into or
    ''' out of ENUMERACIONES1 or ENUMERACIONES.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDTIPO() As Integer
        Get
            Return _IDTIPO
        End Get
        Set(value As Integer)
            ReportPropertyChanging("IDTIPO")
            _IDTIPO = StructuralObject.SetValidValue(value, "IDTIPO")
            ReportPropertyChanged("IDTIPO")
        End Set
    End Property
    Private _IDTIPO As Integer

    ''' <summary>
    ''' Used with MES as the leading part of DESCRIPCIONDETALLADA; no range is enforced.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AÑO() As Integer
        Get
            Return _AÑO
        End Get
        Set(value As Integer)
            ReportPropertyChanging("AÑO")
            _AÑO = StructuralObject.SetValidValue(value, "AÑO")
            ReportPropertyChanged("AÑO")
        End Set
    End Property
    Private _AÑO As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property GENERANOMINILLA() As Boolean
        Get
            Return _GENERANOMINILLA
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("GENERANOMINILLA")
            _GENERANOMINILLA = StructuralObject.SetValidValue(value, "GENERANOMINILLA")
            ReportPropertyChanged("GENERANOMINILLA")
        End Set
    End Property
    Private _GENERANOMINILLA As Boolean

    ''' <summary>
    ''' Non-nullable Integer, so it reads 0 until assigned; CreateNOMINAS supplies it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDSITUACIONNOMINA() As Integer
        Get
            Return _IDSITUACIONNOMINA
        End Get
        Set(value As Integer)
            ReportPropertyChanging("IDSITUACIONNOMINA")
            _IDSITUACIONNOMINA = StructuralObject.SetValidValue(value, "IDSITUACIONNOMINA")
            ReportPropertyChanged("IDSITUACIONNOMINA")
        End Set
    End Property
    Private _IDSITUACIONNOMINA As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property VISIBLEINTRANET() As Boolean
        Get
            Return _VISIBLEINTRANET
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("VISIBLEINTRANET")
            _VISIBLEINTRANET = StructuralObject.SetValidValue(value, "VISIBLEINTRANET")
            ReportPropertyChanged("VISIBLEINTRANET")
        End Set
    End Property
    Private _VISIBLEINTRANET As Boolean

    ''' <summary>
    ''' This property and FECHAFINLIQUIDACIONDIETA form a second pair of nullable dates, independent
    ''' of FECHAINICIO and FECHAFIN. No code ties the two pairs together.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAINICIOLIQUIDACIONDIETA() As Nullable(Of Date)
        Get
            Return _FECHAINICIOLIQUIDACIONDIETA
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("FECHAINICIOLIQUIDACIONDIETA")
            _FECHAINICIOLIQUIDACIONDIETA = StructuralObject.SetValidValue(value, "FECHAINICIOLIQUIDACIONDIETA")
            ReportPropertyChanged("FECHAINICIOLIQUIDACIONDIETA")
        End Set
    End Property
    Private _FECHAINICIOLIQUIDACIONDIETA As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAFINLIQUIDACIONDIETA() As Nullable(Of Date)
        Get
            Return _FECHAFINLIQUIDACIONDIETA
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("FECHAFINLIQUIDACIONDIETA")
            _FECHAFINLIQUIDACIONDIETA = StructuralObject.SetValidValue(value, "FECHAFINLIQUIDACIONDIETA")
            ReportPropertyChanged("FECHAFINLIQUIDACIONDIETA")
        End Set
    End Property
    Private _FECHAFINLIQUIDACIONDIETA As Nullable(Of Date)

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the collection out of XML and SOAP serialization, while
    ''' DataMemberAttribute keeps it in DataContract serialization, where IsReference:=True handles
    ''' the back-references.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "AMORTIZACIONESPRESTAMOS_FK_02", "AMORTIZACIONESPRESTAMOS")>
    Public Property AMORTIZACIONESPRESTAMOS() As EntityCollection(Of AMORTIZACIONESPRESTAMOS)
        Get
            ' GetRelatedCollection returns the collection the RelationshipManager holds for this
            ' relationship and role, creating it on first request. Entities appear in it only once
            ' they are loaded or attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AMORTIZACIONESPRESTAMOS)("Model.AMORTIZACIONESPRESTAMOS_FK_02", "AMORTIZACIONESPRESTAMOS")
        End Get
        Set(value As EntityCollection(Of AMORTIZACIONESPRESTAMOS))
            ' Nothing is ignored, so assigning Nothing leaves the existing collection in place. A
            ' non-Nothing value is handed to InitializeRelatedCollection to become this entity's
            ' collection for the relationship.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AMORTIZACIONESPRESTAMOS)("Model.AMORTIZACIONESPRESTAMOS_FK_02", "AMORTIZACIONESPRESTAMOS", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "DEDUCCIONESRETENCIONESJU_FK_01", "DEDUCCIONESRETENCIONESJUDICI")>
    Public Property DEDUCCIONESRETENCIONESJUDICI() As EntityCollection(Of DEDUCCIONESRETENCIONESJUDICI)
        Get
            ' This collection follows the same get and initialize pattern as
            ' AMORTIZACIONESPRESTAMOS, here over relationship DEDUCCIONESRETENCIONESJU_FK_01.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DEDUCCIONESRETENCIONESJUDICI)("Model.DEDUCCIONESRETENCIONESJU_FK_01", "DEDUCCIONESRETENCIONESJUDICI")
        End Get
        Set(value As EntityCollection(Of DEDUCCIONESRETENCIONESJUDICI))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DEDUCCIONESRETENCIONESJUDICI)("Model.DEDUCCIONESRETENCIONESJU_FK_01", "DEDUCCIONESRETENCIONESJUDICI", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "DEVENGOS_FK_07", "DEVENGOS")>
    Public Property DEVENGOS() As EntityCollection(Of DEVENGOS)
        Get
            ' This is the DEVENGOS collection for relationship DEVENGOS_FK_07; its contents depend
            ' on what has been loaded into the context.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DEVENGOS)("Model.DEVENGOS_FK_07", "DEVENGOS")
        End Get
        Set(value As EntityCollection(Of DEVENGOS))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DEVENGOS)("Model.DEVENGOS_FK_07", "DEVENGOS", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "NOMINAS_FK_01", "ENUMERACIONES")>
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            ' Reading .Value returns Nothing if the related entity has not been loaded or set. No
            ' lazy load is triggered here; a caller needs ENUMERACIONESReference.Load or an
            ' Include first.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINAS_FK_01", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            ' Setting Value replaces the related entity for NOMINAS_FK_01, and setting Nothing
            ' clears the relationship.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINAS_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself so callers can call Load, check IsLoaded or read the
    ''' EntityKey. Browsable(False) hides it from designer property grids.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINAS_FK_01", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            ' As with the collections, a Nothing value is skipped and the current reference is
            ' kept.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.NOMINAS_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Shares the ENUMERACIONES type with the property above; only the relationship name
    ''' (NOMINAS_FK_02 versus NOMINAS_FK_01) tells them apart, so swapping the strings would swap
    ''' the two links.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "NOMINAS_FK_02", "ENUMERACIONES")>
    Public Property ENUMERACIONES1() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINAS_FK_02", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINAS_FK_02", "ENUMERACIONES").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ENUMERACIONES1Reference() As EntityReference(Of ENUMERACIONES)
        Get
            ' Returns the EntityReference for NOMINAS_FK_02, the counterpart of
            ' ENUMERACIONESReference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINAS_FK_02", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.NOMINAS_FK_02", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "HUELGAS_FK_02", "HUELGAS")>
    Public Property HUELGAS() As EntityCollection(Of HUELGAS)
        Get
            ' HUELGAS and HUELGAS1 both hold HUELGAS entities but follow different relationships
            ' (HUELGAS_FK_02 and HUELGAS_FK_03), so a given row can appear in either or both.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HUELGAS)("Model.HUELGAS_FK_02", "HUELGAS")
        End Get
        Set(value As EntityCollection(Of HUELGAS))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HUELGAS)("Model.HUELGAS_FK_02", "HUELGAS", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "HUELGAS_FK_03", "HUELGAS")>
    Public Property HUELGAS1() As EntityCollection(Of HUELGAS)
        Get
            ' This is the HUELGAS_FK_03 side; it uses the same get and initialize pattern as
            ' HUELGAS.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HUELGAS)("Model.HUELGAS_FK_03", "HUELGAS")
        End Get
        Set(value As EntityCollection(Of HUELGAS))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HUELGAS)("Model.HUELGAS_FK_03", "HUELGAS", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIAS_FK_03", "INCIDENCIAS")>
    Public Property INCIDENCIAS() As EntityCollection(Of INCIDENCIAS)
        Get
            ' This is the INCIDENCIAS collection over INCIDENCIAS_FK_03, resolved through the
            ' RelationshipManager on each get.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of INCIDENCIAS)("Model.INCIDENCIAS_FK_03", "INCIDENCIAS")
        End Get
        Set(value As EntityCollection(Of INCIDENCIAS))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of INCIDENCIAS)("Model.INCIDENCIAS_FK_03", "INCIDENCIAS", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORCABECERA_FK_06", "NOMINATRABAJADORCABECERA")>
    Public Property NOMINATRABAJADORCABECERA() As EntityCollection(Of NOMINATRABAJADORCABECERA)
        Get
            ' This is the NOMINATRABAJADORCABECERA collection over NOMINATRABAJADORCABECERA_FK_06.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK_06", "NOMINATRABAJADORCABECERA")
        End Get
        Set(value As EntityCollection(Of NOMINATRABAJADORCABECERA))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK_06", "NOMINATRABAJADORCABECERA", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PERMISOSSINRETRIBUCION_FK_01", "PERMISOSSINRETRIBUCION")>
    Public Property PERMISOSSINRETRIBUCION() As EntityCollection(Of PERMISOSSINRETRIBUCION)
        Get
            ' PERMISOSSINRETRIBUCION and PERMISOSSINRETRIBUCION1 are two separate relationships
            ' (FK_01 and FK_02) to the same entity type.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERMISOSSINRETRIBUCION)("Model.PERMISOSSINRETRIBUCION_FK_01", "PERMISOSSINRETRIBUCION")
        End Get
        Set(value As EntityCollection(Of PERMISOSSINRETRIBUCION))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERMISOSSINRETRIBUCION)("Model.PERMISOSSINRETRIBUCION_FK_01", "PERMISOSSINRETRIBUCION", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PERMISOSSINRETRIBUCION_FK_02", "PERMISOSSINRETRIBUCION")>
    Public Property PERMISOSSINRETRIBUCION1() As EntityCollection(Of PERMISOSSINRETRIBUCION)
        Get
            ' This is the PERMISOSSINRETRIBUCION_FK_02 side; its contents are independent of the
            ' FK_01 collection above.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERMISOSSINRETRIBUCION)("Model.PERMISOSSINRETRIBUCION_FK_02", "PERMISOSSINRETRIBUCION")
        End Get
        Set(value As EntityCollection(Of PERMISOSSINRETRIBUCION))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERMISOSSINRETRIBUCION)("Model.PERMISOSSINRETRIBUCION_FK_02", "PERMISOSSINRETRIBUCION", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PRESTAMOS_FK_01", "PRESTAMOS")>
    Public Property PRESTAMOS() As EntityCollection(Of PRESTAMOS)
        Get
            ' This is the PRESTAMOS collection over PRESTAMOS_FK_01. It is distinct from
            ' AMORTIZACIONESPRESTAMOS, which uses its own relationship.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PRESTAMOS)("Model.PRESTAMOS_FK_01", "PRESTAMOS")
        End Get
        Set(value As EntityCollection(Of PRESTAMOS))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PRESTAMOS)("Model.PRESTAMOS_FK_01", "PRESTAMOS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Has no Edm or DataMember attribute, so it is neither mapped to a column nor included in
    ''' DataContract serialization; it is recomputed on every read.
    ''' </summary>
    Public ReadOnly Property DESCRIPCIONDETALLADA As String
        Get
            ' PadLeft adds zeros only up to two characters and never truncates. AÑO = 15, MES = 3
            ' and DESCRIPCION = "X" give "15 03 - X", while MES = 12 gives "15 12 - X" and MES =
            ' 123 stays "123". A Nothing DESCRIPCION concatenates as empty, giving "15 03 - ".
            Return AÑO.ToString() & " " & MES.ToString().PadLeft(2, "0"c) & " - " & DESCRIPCION
        End Get
    End Property

    ''' <summary>
    ''' Reads and writes the NOMINAS_FK_01 reference through ENUMERACIONES, so it has the same
    ''' not-loaded-yet behavior. As an unmapped member without DataMember, it does not appear in
    ''' LINQ to Entities queries or DataContract output.
    ''' </summary>
    Public Property SITUACIONNOMINA As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES
        End Get
        Set(value As ENUMERACIONES)
            Me.ENUMERACIONES = value
        End Set
    End Property

    Public Property TIPONOMINA As ENUMERACIONES
        Get
            ' TIPONOMINA is backed by ENUMERACIONES1, the NOMINAS_FK_02 reference. Switching it to
            ' ENUMERACIONES would make it share the link that SITUACIONNOMINA already uses.
            Return Me.ENUMERACIONES1
        End Get
        Set(value As ENUMERACIONES)
            ' Assigning here sets ENUMERACIONES1.Value, so it goes through the same relationship
            ' change as a direct assignment, and Nothing clears the link.
            Me.ENUMERACIONES1 = value
        End Set
    End Property

End Class
