' Entity Framework object-context entity that maps one row of the model's
' CUENTASCOTIZACIONPATRONAL set onto private backing fields and exposes each column as a property.
' The setters send every write through the change tracker. Each scalar setter calls
' ReportPropertyChanging, stores the value through StructuralObject.SetValidValue, then calls
' ReportPropertyChanged; the key does this only when the value differs. This lets an attached
' context record the write and lets listeners get property-change events. Navigation properties
' keep no state of their own: they read and write through the RelationshipManager supplied by the
' EntityObject base, located by association name and target role. The two unattributed properties
' at the end are built on the mapped ones.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityType(NamespaceName:="Model", Name:="CUENTASCOTIZACIONPATRONAL")>
<DataContract(IsReference:=True)>
Partial Public Class CUENTASCOTIZACIONPATRONAL
    Inherits EntityObject

    ''' <summary>
    ''' Backing fields for the mapped scalar properties. Getters read these directly, but writes
    ''' must go through the properties, or the change tracker never hears of them. Value-type fields
    ''' without Nullable correspond to the columns marked IsNullable:=False.
    ''' </summary>
    Private _IDCUENTACOTIZACIONPATRONAL As Integer
    Private _CODIGO As String
    Private _REGIMEN As String
    Private _AUTORIZADO As String
    Private _NOMBRE As String
    Private _DESCRIPCION As String
    Private _ENTIDAD As String
    Private _IPF As String
    Private _IBANLIQUIDACIONESDEUDORAS As String
    Private _IBANLIQUIDACIONESACREEDORAS As String
    Private _IDTITULARTIPOIPF As Nullable(Of Integer)
    Private _TITULARIPF As String
    Private _TITULARNOMBRE As String
    Private _FUNCIONARIO As Boolean
    Private _LABORAL As Boolean
    Private _EVENTUAL As Boolean
    Private _INTERINO As Boolean
    Private _ALTOCARGO As Boolean
    Private _DIPUTADOSENASIGNACION As Boolean
    Private _FECHAALTA As Nullable(Of DateTime)
    Private _FECHABAJA As Nullable(Of DateTime)
    Private _LETRAIDENTIFICACIONFICHERO As String
    Private _COEFICIENTEREDUCTOREMPRESA As Nullable(Of Decimal)
    Private _COEFICIENTEREDUCTORTRABAJADOR As Nullable(Of Decimal)
    Private _COEFICIENTEREDUCTORTOTAL As Nullable(Of Decimal)

    ''' <summary>
    ''' Builds a new, detached instance with the key and every IsNullable:=False scalar assigned,
    ''' which is what the entity needs before it is added to a context; strings, dates and decimals
    ''' stay Nothing. Assignments go through the setters, so an id of 0 on a fresh object fails the
    ''' key guard and leaves the field at its default without raising change events.
    ''' </summary>
    Public Shared Function CreateCUENTASCOTIZACIONPATRONAL(iDCUENTACOTIZACIONPATRONAL As Integer, fUNCIONARIO As Boolean, lABORAL As Boolean, eVENTUAL As Boolean, iNTERINO As Boolean, aLTOCARGO As Boolean, dIPUTADOSENASIGNACION As Boolean) As CUENTASCOTIZACIONPATRONAL
        Dim e As New CUENTASCOTIZACIONPATRONAL()
        e.IDCUENTACOTIZACIONPATRONAL = iDCUENTACOTIZACIONPATRONAL
        e.FUNCIONARIO = fUNCIONARIO
        e.LABORAL = lABORAL
        e.EVENTUAL = eVENTUAL
        e.INTERINO = iNTERINO
        e.ALTOCARGO = aLTOCARGO
        e.DIPUTADOSENASIGNACION = dIPUTADOSENASIGNACION
        Return e
    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property IDCUENTACOTIZACIONPATRONAL As Integer
        Get
            Return _IDCUENTACOTIZACIONPATRONAL
        End Get
        Set(value As Integer)
            ' Without this guard, assigning the same id would still report a key change, and the
            ' context can reject a modification report on a key property of a tracked entity. With
            ' the guard, re-assigning the current id does nothing, while a different id still
            ' reaches the tracker.
            If (_IDCUENTACOTIZACIONPATRONAL <> value) Then
                ReportPropertyChanging("IDCUENTACOTIZACIONPATRONAL")
                _IDCUENTACOTIZACIONPATRONAL = StructuralObject.SetValidValue(value, "IDCUENTACOTIZACIONPATRONAL")
                ReportPropertyChanged("IDCUENTACOTIZACIONPATRONAL")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CODIGO As String
        Get
            Return _CODIGO
        End Get
        Set(value As String)
            ' Unlike the key, this setter reports even when the new text equals the old, so every
            ' assignment raises both events. The True argument lets SetValidValue accept Nothing,
            ' matching IsNullable:=True; every string property below follows this pattern.
            ReportPropertyChanging("CODIGO")
            _CODIGO = StructuralObject.SetValidValue(value, True, "CODIGO")
            ReportPropertyChanged("CODIGO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property REGIMEN As String
        Get
            Return _REGIMEN
        End Get
        Set(value As String)
            ReportPropertyChanging("REGIMEN")
            _REGIMEN = StructuralObject.SetValidValue(value, True, "REGIMEN")
            ReportPropertyChanged("REGIMEN")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AUTORIZADO As String
        Get
            Return _AUTORIZADO
        End Get
        Set(value As String)
            ReportPropertyChanging("AUTORIZADO")
            _AUTORIZADO = StructuralObject.SetValidValue(value, True, "AUTORIZADO")
            ReportPropertyChanged("AUTORIZADO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NOMBRE As String
        Get
            Return _NOMBRE
        End Get
        Set(value As String)
            ReportPropertyChanging("NOMBRE")
            _NOMBRE = StructuralObject.SetValidValue(value, True, "NOMBRE")
            ReportPropertyChanged("NOMBRE")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DESCRIPCION As String
        Get
            Return _DESCRIPCION
        End Get
        Set(value As String)
            ReportPropertyChanging("DESCRIPCION")
            _DESCRIPCION = StructuralObject.SetValidValue(value, True, "DESCRIPCION")
            ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ENTIDAD As String
        Get
            Return _ENTIDAD
        End Get
        Set(value As String)
            ReportPropertyChanging("ENTIDAD")
            _ENTIDAD = StructuralObject.SetValidValue(value, True, "ENTIDAD")
            ReportPropertyChanged("ENTIDAD")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IPF As String
        Get
            Return _IPF
        End Get
        Set(value As String)
            ReportPropertyChanging("IPF")
            _IPF = StructuralObject.SetValidValue(value, True, "IPF")
            ReportPropertyChanged("IPF")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IBANLIQUIDACIONESDEUDORAS As String
        Get
            Return _IBANLIQUIDACIONESDEUDORAS
        End Get
        Set(value As String)
            ReportPropertyChanging("IBANLIQUIDACIONESDEUDORAS")
            _IBANLIQUIDACIONESDEUDORAS = StructuralObject.SetValidValue(value, True, "IBANLIQUIDACIONESDEUDORAS")
            ReportPropertyChanged("IBANLIQUIDACIONESDEUDORAS")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IBANLIQUIDACIONESACREEDORAS As String
        Get
            Return _IBANLIQUIDACIONESACREEDORAS
        End Get
        Set(value As String)
            ReportPropertyChanging("IBANLIQUIDACIONESACREEDORAS")
            _IBANLIQUIDACIONESACREEDORAS = StructuralObject.SetValidValue(value, True, "IBANLIQUIDACIONESACREEDORAS")
            ReportPropertyChanged("IBANLIQUIDACIONESACREEDORAS")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDTITULARTIPOIPF As Nullable(Of Integer)
        Get
            ' Plain nullable id stored on its own. This class copies nothing between it and the
            ' ENUMERACIONES navigation further down.
            Return _IDTITULARTIPOIPF
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDTITULARTIPOIPF")
            _IDTITULARTIPOIPF = StructuralObject.SetValidValue(value, "IDTITULARTIPOIPF")
            ReportPropertyChanged("IDTITULARTIPOIPF")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property TITULARIPF As String
        Get
            Return _TITULARIPF
        End Get
        Set(value As String)
            ReportPropertyChanging("TITULARIPF")
            _TITULARIPF = StructuralObject.SetValidValue(value, True, "TITULARIPF")
            ReportPropertyChanged("TITULARIPF")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property TITULARNOMBRE As String
        Get
            Return _TITULARNOMBRE
        End Get
        Set(value As String)
            ReportPropertyChanging("TITULARNOMBRE")
            _TITULARNOMBRE = StructuralObject.SetValidValue(value, True, "TITULARNOMBRE")
            ReportPropertyChanged("TITULARNOMBRE")
        End Set
    End Property

    ''' <summary>
    ''' Uses the SetValidValue overload without a nullable flag, since a Boolean cannot be Nothing.
    ''' An instance not built by the factory reads False here until it is assigned; the same holds
    ''' for the other Boolean properties.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property FUNCIONARIO As Boolean
        Get
            Return _FUNCIONARIO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("FUNCIONARIO")
            _FUNCIONARIO = StructuralObject.SetValidValue(value, "FUNCIONARIO")
            ReportPropertyChanged("FUNCIONARIO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property LABORAL As Boolean
        Get
            Return _LABORAL
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("LABORAL")
            _LABORAL = StructuralObject.SetValidValue(value, "LABORAL")
            ReportPropertyChanged("LABORAL")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property EVENTUAL As Boolean
        Get
            Return _EVENTUAL
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("EVENTUAL")
            _EVENTUAL = StructuralObject.SetValidValue(value, "EVENTUAL")
            ReportPropertyChanged("EVENTUAL")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property INTERINO As Boolean
        Get
            Return _INTERINO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("INTERINO")
            _INTERINO = StructuralObject.SetValidValue(value, "INTERINO")
            ReportPropertyChanged("INTERINO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ALTOCARGO As Boolean
        Get
            Return _ALTOCARGO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ALTOCARGO")
            _ALTOCARGO = StructuralObject.SetValidValue(value, "ALTOCARGO")
            ReportPropertyChanged("ALTOCARGO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DIPUTADOSENASIGNACION As Boolean
        Get
            Return _DIPUTADOSENASIGNACION
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("DIPUTADOSENASIGNACION")
            _DIPUTADOSENASIGNACION = StructuralObject.SetValidValue(value, "DIPUTADOSENASIGNACION")
            ReportPropertyChanged("DIPUTADOSENASIGNACION")
        End Set
    End Property

    ''' <summary>
    ''' Nothing here means no date is stored; SetValidValue passes the nullable value through as
    ''' given.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHAALTA As Nullable(Of DateTime)
        Get
            Return _FECHAALTA
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("FECHAALTA")
            _FECHAALTA = StructuralObject.SetValidValue(value, "FECHAALTA")
            ReportPropertyChanged("FECHAALTA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHABAJA As Nullable(Of DateTime)
        Get
            Return _FECHABAJA
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("FECHABAJA")
            _FECHABAJA = StructuralObject.SetValidValue(value, "FECHABAJA")
            ReportPropertyChanged("FECHABAJA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property LETRAIDENTIFICACIONFICHERO As String
        Get
            Return _LETRAIDENTIFICACIONFICHERO
        End Get
        Set(value As String)
            ReportPropertyChanging("LETRAIDENTIFICACIONFICHERO")
            _LETRAIDENTIFICACIONFICHERO = StructuralObject.SetValidValue(value, True, "LETRAIDENTIFICACIONFICHERO")
            ReportPropertyChanged("LETRAIDENTIFICACIONFICHERO")
        End Set
    End Property

    ''' <summary>
    ''' Each of the three nullable decimals is stored exactly as assigned. Nothing in this class
    ''' derives COEFICIENTEREDUCTORTOTAL from the other two.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property COEFICIENTEREDUCTOREMPRESA As Nullable(Of Decimal)
        Get
            Return _COEFICIENTEREDUCTOREMPRESA
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("COEFICIENTEREDUCTOREMPRESA")
            _COEFICIENTEREDUCTOREMPRESA = StructuralObject.SetValidValue(value, "COEFICIENTEREDUCTOREMPRESA")
            ReportPropertyChanged("COEFICIENTEREDUCTOREMPRESA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property COEFICIENTEREDUCTORTRABAJADOR As Nullable(Of Decimal)
        Get
            Return _COEFICIENTEREDUCTORTRABAJADOR
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("COEFICIENTEREDUCTORTRABAJADOR")
            _COEFICIENTEREDUCTORTRABAJADOR = StructuralObject.SetValidValue(value, "COEFICIENTEREDUCTORTRABAJADOR")
            ReportPropertyChanged("COEFICIENTEREDUCTORTRABAJADOR")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property COEFICIENTEREDUCTORTOTAL As Nullable(Of Decimal)
        Get
            Return _COEFICIENTEREDUCTORTOTAL
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("COEFICIENTEREDUCTORTOTAL")
            _COEFICIENTEREDUCTORTOTAL = StructuralObject.SetValidValue(value, "COEFICIENTEREDUCTORTOTAL")
            ReportPropertyChanged("COEFICIENTEREDUCTORTOTAL")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep this navigation out of XML and SOAP serialization, while
    ''' DataMember keeps it in data-contract output. There, IsReference:=True lets the entity graph
    ''' contain cycles without duplicating objects.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "CUENTASCOTIZACIONPATRONA_FK_01", "ENUMERACIONES")>
    Public Property ENUMERACIONES As ENUMERACIONES
        Get
            ' Reads Value from the EntityReference for association CUENTASCOTIZACIONPATRONA_FK_01.
            ' Value stays Nothing until the reference is loaded or set, so an existing row can
            ' still read as Nothing.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.CUENTASCOTIZACIONPATRONA_FK_01", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            ' Assigning through the same reference changes the relationship itself; assigning
            ' Nothing removes it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.CUENTASCOTIZACIONPATRONA_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) hides the raw reference from property grids and designer binding, leaving
    ''' the ENUMERACIONES property as the visible way to reach the related row.
    ''' </summary>
    <ComponentModel.Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONESReference As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.CUENTASCOTIZACIONPATRONA_FK_01", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            ' A Nothing value is ignored, so the existing reference stays in place instead of
            ' being handed to InitializeRelatedReference.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.CUENTASCOTIZACIONPATRONA_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "PERIODOSSILTRA_FK_07", "PERIODOSSILTRA")>
    Public Property PERIODOSSILTRA As EntityCollection(Of PERIODOSSILTRA)
        Get
            ' Returns the live collection the RelationshipManager holds for PERIODOSSILTRA_FK_07.
            ' Adding or removing entries changes the relationships themselves, so callers should
            ' change this collection rather than build a replacement.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERIODOSSILTRA)("Model.PERIODOSSILTRA_FK_07", "PERIODOSSILTRA")
        End Get
        Set(value As EntityCollection(Of PERIODOSSILTRA))
            ' Only a non-Nothing collection is passed to InitializeRelatedCollection, which binds
            ' an existing collection to this association and role; Nothing is ignored.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERIODOSSILTRA)("Model.PERIODOSSILTRA_FK_07", "PERIODOSSILTRA", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_12", "PERSONAS")>
    Public Property PERSONAS As EntityCollection(Of PERSONAS)
        Get
            ' Same live-collection pattern over association PERSONAS_FK_12. The association and
            ' role strings must match the model, or the RelationshipManager call fails at run
            ' time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_12", "PERSONAS")
        End Get
        Set(value As EntityCollection(Of PERSONAS))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_12", "PERSONAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared without an As clause, so its type is Object. It carries neither Edm nor DataMember
    ''' attributes, so it is not mapped, not data-contract serialized, and cannot be used inside
    ''' LINQ to Entities queries.
    ''' </summary>
    Public ReadOnly Property CUENTANOMBRE

        Get
            ' The & operator treats Nothing as empty text. CODIGO "01" with NOMBRE "Central" gives
            ' "01 - Central", and with both unset the result is " - ".
            Return CODIGO & " - " & NOMBRE
        End Get

    End Property

    ''' <summary>
    ''' Unmapped alias for the ENUMERACIONES navigation: both properties use the same
    ''' EntityReference, so a write through either one is seen by the other. It is not a DataMember,
    ''' so it adds nothing to serialized output.
    ''' </summary>
    Public Property TIPOIPF As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES
        End Get
        Set(value As ENUMERACIONES)
            Me.ENUMERACIONES = value
        End Set
    End Property


End Class
