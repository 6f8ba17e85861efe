' Defines an Entity Framework entity, a subclass of EntityObject, that holds one keyed record of
' integer day counts, decimal amounts, a date, boolean flags and two nullable columns. Callers
' build a new instance through the shared factory, which passes each argument to the property of
' the same name, so creation goes through the same notify-and-validate setters as later edits.
' Each mapped setter shown here sets its private backing field between ReportPropertyChanging and
' ReportPropertyChanged. That pairing is how an ObjectContext change tracker learns the original
' and new values. The Nullable(Of Double) and Nullable(Of Boolean) fields at the end carry no
' mapping or data-member attributes, so they stay outside both the entity model and the data
' contract.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="NOMINATRABAJADORCABECERA"),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class NOMINATRABAJADORCABECERA
    Inherits EntityObject
    
    '''<summary>
    '''Crear un nuevo objeto NOMINATRABAJADORCABECERA.
    '''</summary>
    '''<param name="iDTIPOPERSONA">Valor inicial de la propiedad IDTIPOPERSONA.</param>
    '''<param name="dIASENFERMEDADAL60">Valor inicial de la propiedad DIASENFERMEDADAL60.</param>
    '''<param name="bASEENFERMEDADAL60">Valor inicial de la propiedad BASEENFERMEDADAL60.</param>
    '''<param name="dIASENFERMEDADAL75">Valor inicial de la propiedad DIASENFERMEDADAL75.</param>
    '''<param name="bASEENFERMEDADAL75">Valor inicial de la propiedad BASEENFERMEDADAL75.</param>
    '''<param name="vISIBLE">Valor inicial de la propiedad VISIBLE.</param>
    '''<param name="mODIFICABLE">Valor inicial de la propiedad MODIFICABLE.</param>
    '''<param name="bASECCACTI">Valor inicial de la propiedad BASECCACTI.</param>
    '''<param name="bASEDYFPACTI">Valor inicial de la propiedad BASEDYFPACTI.</param>
    '''<param name="bASECCENF">Valor inicial de la propiedad BASECCENF.</param>
    '''<param name="bASEDYFPENF">Valor inicial de la propiedad BASEDYFPENF.</param>
    '''<param name="bASEMATE">Valor inicial de la propiedad BASEMATE.</param>
    '''<param name="bASEDPNR">Valor inicial de la propiedad BASEDPNR.</param>
    '''<param name="iMPORTEPDENF">Valor inicial de la propiedad IMPORTEPDENF.</param>
    '''<param name="iMPORTEPDACC">Valor inicial de la propiedad IMPORTEPDACC.</param>
    '''<param name="eSLIQUIDACIONDIPUTADO">Valor inicial de la propiedad ESLIQUIDACIONDIPUTADO.</param>
    '''<param name="aCUMULADA">Valor inicial de la propiedad ACUMULADA.</param>
    '''<param name="pROTEGIDA">Valor inicial de la propiedad PROTEGIDA.</param>
    Public Shared Function CreateNOMINATRABAJADORCABECERA(ByVal iDNOMINATRABAJADOR As Integer, ByVal iDPERSONA As Integer, ByVal fECHA As Date, ByVal nIVEL As Integer, ByVal pLURIEMPLEO As Decimal, ByVal dIASEFECTIVOS As Integer, ByVal dIASENFERMOS As Integer, ByVal dIASACCIDENTES As Integer, ByVal dIASFALTA As Integer, ByVal dIASPERMISOSSINRETRIBUIR As Integer, ByVal dIASMATERNIDAD As Integer, ByVal tOTALSEGURIDADSOCIAL As Decimal, ByVal pRORRATAPAGAEXTRA As Decimal, ByVal pRORRATAPRODUCTIVIDAD As Decimal, ByVal tOTALDEDUCCIONES As Decimal, ByVal tOTALHABERES As Decimal, ByVal oTRASDEDUCCIONES As Decimal, ByVal tOTALDEVENGADO As Decimal, ByVal tOTALLIQUIDO As Decimal, ByVal tOTALEPIGRAFE126 As Decimal, ByVal tOTALMATERNIDADPATERNIDAD As Decimal, ByVal tOTALPERMISOSINRETRIBUIR As Decimal, ByVal rEDUCCIONJORNADA As Decimal, ByVal tRABAJOTIEMPOPARCIAL As Decimal, ByVal tOTALIRPF As Decimal, ByVal tOTALSEGURIDADSOCIALCONCEPTO As Decimal, ByVal tOTALPAGOESPECIE As Decimal, ByVal tOTALSSPAGOENESPECIE As Decimal, ByVal mESNOMINA As Integer, ByVal aÑONOMINA As Integer, ByVal iDTIPOPERSONA As Integer, ByVal dIASENFERMEDADAL60 As Integer, ByVal bASEENFERMEDADAL60 As Decimal, ByVal dIASENFERMEDADAL75 As Integer, ByVal bASEENFERMEDADAL75 As Decimal, ByVal vISIBLE As Boolean, ByVal mODIFICABLE As Boolean, ByVal bASECCACTI As Decimal, ByVal bASEDYFPACTI As Decimal, ByVal bASECCENF As Decimal, ByVal bASEDYFPENF As Decimal, ByVal bASEMATE As Decimal, ByVal bASEDPNR As Decimal, ByVal iMPORTEPDENF As Decimal, ByVal iMPORTEPDACC As Decimal, ByVal eSLIQUIDACIONDIPUTADO As Boolean, ByVal aCUMULADA As Boolean, ByVal pROTEGIDA As Boolean) As NOMINATRABAJADORCABECERA
        ' The backing fields in this class have no initializers, so until the assignments below
        ' run they hold their type defaults: 0 for Integer and Decimal, Date.MinValue for Date,
        ' and Nothing for String and Nullable. NUMEROPLURIEMPLEO and IDMUTUA are not parameters,
        ' so a freshly created entity leaves them as Nothing.
        Dim entidad As NOMINATRABAJADORCABECERA = New NOMINATRABAJADORCABECERA()
        
        ' This goes through the guarded key setter. On a fresh instance _IDNOMINATRABAJADOR is 0,
        ' so passing 0 skips the notifications entirely. Passing 15 raises Changing and Changed
        ' and stores 15.
        entidad.IDNOMINATRABAJADOR = iDNOMINATRABAJADOR
        entidad.IDPERSONA = iDPERSONA
        ' Any Date is accepted, and the time part is kept as passed. For example, #3/31/2024 10:30
        ' AM# keeps its 10:30.
        entidad.FECHA = fECHA
        entidad.NIVEL = nIVEL
        ' Amounts are Decimal here, so a value such as 1234.56 is stored exactly. The Double-typed
        ' fields at the end of the class do not have that guarantee.
        entidad.PLURIEMPLEO = pLURIEMPLEO
        entidad.DIASEFECTIVOS = dIASEFECTIVOS
        entidad.DIASENFERMOS = dIASENFERMOS
        entidad.DIASACCIDENTES = dIASACCIDENTES
        entidad.DIASFALTA = dIASFALTA
        entidad.DIASPERMISOSSINRETRIBUIR = dIASPERMISOSSINRETRIBUIR
        entidad.DIASMATERNIDAD = dIASMATERNIDAD
        entidad.TOTALSEGURIDADSOCIAL = tOTALSEGURIDADSOCIAL
        entidad.PRORRATAPAGAEXTRA = pRORRATAPAGAEXTRA
        entidad.PRORRATAPRODUCTIVIDAD = pRORRATAPRODUCTIVIDAD
        entidad.TOTALDEDUCCIONES = tOTALDEDUCCIONES
        ' The totals are stored as given. Nothing in this class derives TOTALLIQUIDO,
        ' TOTALDEVENGADO or TOTALDEDUCCIONES from one another, so the caller must keep them
        ' consistent.
        entidad.TOTALHABERES = tOTALHABERES
        entidad.OTRASDEDUCCIONES = oTRASDEDUCCIONES
        entidad.TOTALDEVENGADO = tOTALDEVENGADO
        entidad.TOTALLIQUIDO = tOTALLIQUIDO
        entidad.TOTALEPIGRAFE126 = tOTALEPIGRAFE126
        entidad.TOTALMATERNIDADPATERNIDAD = tOTALMATERNIDADPATERNIDAD
        entidad.TOTALPERMISOSINRETRIBUIR = tOTALPERMISOSINRETRIBUIR
        entidad.REDUCCIONJORNADA = rEDUCCIONJORNADA
        entidad.TRABAJOTIEMPOPARCIAL = tRABAJOTIEMPOPARCIAL
        entidad.TOTALIRPF = tOTALIRPF
        entidad.TOTALSEGURIDADSOCIALCONCEPTO = tOTALSEGURIDADSOCIALCONCEPTO
        entidad.TOTALPAGOESPECIE = tOTALPAGOESPECIE
        entidad.TOTALSSPAGOENESPECIE = tOTALSSPAGOENESPECIE
        ' The factory does no range check on these integers. A month of 13 or a year of 0 passes
        ' straight to the properties.
        entidad.MESNOMINA = mESNOMINA
        entidad.AÑONOMINA = aÑONOMINA
        entidad.IDTIPOPERSONA = iDTIPOPERSONA
        entidad.DIASENFERMEDADAL60 = dIASENFERMEDADAL60
        entidad.BASEENFERMEDADAL60 = bASEENFERMEDADAL60
        entidad.DIASENFERMEDADAL75 = dIASENFERMEDADAL75
        entidad.BASEENFERMEDADAL75 = bASEENFERMEDADAL75
        ' Several Boolean and Decimal parameters sit side by side in the signature. A positional
        ' call that swaps two of them still compiles, and named arguments at the call site prevent
        ' that.
        entidad.VISIBLE = vISIBLE
        entidad.MODIFICABLE = mODIFICABLE
        entidad.BASECCACTI = bASECCACTI
        entidad.BASEDYFPACTI = bASEDYFPACTI
        entidad.BASECCENF = bASECCENF
        entidad.BASEDYFPENF = bASEDYFPENF
        entidad.BASEMATE = bASEMATE
        entidad.BASEDPNR = bASEDPNR
        entidad.IMPORTEPDENF = iMPORTEPDENF
        entidad.IMPORTEPDACC = iMPORTEPDACC
        entidad.ESLIQUIDACIONDIPUTADO = eSLIQUIDACIONDIPUTADO
        entidad.ACUMULADA = aCUMULADA
        entidad.PROTEGIDA = pROTEGIDA
        ' The entity is returned without being added to any context. It becomes tracked only once
        ' the caller adds or attaches it, and until then the change notifications raised above
        ' have no tracker to record them.
        Return entidad
    End Function
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDNOMINATRABAJADOR() As Integer
        Get
            ' Reading only returns the field and raises no notification, so reads never mark the
            ' entity as modified.
            Return Me._IDNOMINATRABAJADOR
        End Get
        Set
            ' Entity Framework refuses changes to a key property once the entity is tracked. This
            ' equality test lets code reassign the same key value without reaching
            ' ReportPropertyChanging at all.
            If (Me._IDNOMINATRABAJADOR <> value) Then
                ' Raising Changing before the field is overwritten lets a tracker capture the
                ' original value while it is still readable.
                Me.ReportPropertyChanging("IDNOMINATRABAJADOR")
                ' For a non-nullable Integer, SetValidValue returns the value unchanged. The name
                ' argument only identifies the property in any error it reports.
                Me._IDNOMINATRABAJADOR = StructuralObject.SetValidValue(value, "IDNOMINATRABAJADOR")
                ' Changed is raised only after the new value is stored, so listeners reading the
                ' property see the updated key.
                Me.ReportPropertyChanged("IDNOMINATRABAJADOR")
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is the entity key's backing field (EntityKeyProperty:=true). It starts at 0 and changes
    ''' only through the guarded setter above or the factory.
    ''' </summary>
    Private _IDNOMINATRABAJADOR As Integer
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDPERSONA() As Integer
        Get
            Return Me._IDPERSONA
        End Get
        Set
            ' Unlike the key setter, this one has no equality test. Assigning the current value,
            ' for example IDPERSONA = IDPERSONA, still raises both notifications to the tracker.
            Me.ReportPropertyChanging("IDPERSONA")
            ' The string literal must match the property's mapped name. If the property is renamed
            ' and these literals are not, the notifications will name a member that does not
            ' exist.
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Integer
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FECHA() As Date
        Get
            Return Me._FECHA
        End Get
        Set
            Me.ReportPropertyChanging("FECHA")
            ' Date is a value type, so this overload cannot receive Nothing, and IsNullable:=false
            ' in the attribute holds by construction.
            Me._FECHA = StructuralObject.SetValidValue(value, "FECHA")
            Me.ReportPropertyChanged("FECHA")
        End Set
    End Property
    Private _FECHA As Date
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NIVEL() As Integer
        Get
            Return Me._NIVEL
        End Get
        Set
            Me.ReportPropertyChanging("NIVEL")
            ' Any Integer, including a negative one, is accepted. No bound is enforced here.
            Me._NIVEL = StructuralObject.SetValidValue(value, "NIVEL")
            Me.ReportPropertyChanged("NIVEL")
        End Set
    End Property
    Private _NIVEL As Integer
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PLURIEMPLEO() As Decimal
        Get
            Return Me._PLURIEMPLEO
        End Get
        Set
            Me.ReportPropertyChanging("PLURIEMPLEO")
            ' Decimal keeps the scale it is given. Assigning 0.50D and later reading it back
            ' yields 0.50, not 0.5.
            Me._PLURIEMPLEO = StructuralObject.SetValidValue(value, "PLURIEMPLEO")
            Me.ReportPropertyChanged("PLURIEMPLEO")
        End Set
    End Property
    Private _PLURIEMPLEO As Decimal
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NUMEROPLURIEMPLEO() As String
        Get
            Return Me._NUMEROPLURIEMPLEO
        End Get
        Set
            Me.ReportPropertyChanging("NUMEROPLURIEMPLEO")
            ' The True argument is the isNullable flag. With it, SetValidValue lets Nothing
            ' through instead of raising a ConstraintException, which matches IsNullable:=true in
            ' the attribute above.
            Me._NUMEROPLURIEMPLEO = StructuralObject.SetValidValue(value, true, "NUMEROPLURIEMPLEO")
            Me.ReportPropertyChanged("NUMEROPLURIEMPLEO")
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing and is not set by the factory, so it stays Nothing until assigned.
    ''' </summary>
    Private _NUMEROPLURIEMPLEO As String
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DIASEFECTIVOS() As Integer
        Get
            Return Me._DIASEFECTIVOS
        End Get
        Set
            Me.ReportPropertyChanging("DIASEFECTIVOS")
            ' The day counts are independent integers. Nothing here checks that effective, sick,
            ' accident, absence, unpaid-leave and maternity days add up to any month length.
            Me._DIASEFECTIVOS = StructuralObject.SetValidValue(value, "DIASEFECTIVOS")
            Me.ReportPropertyChanged("DIASEFECTIVOS")
        End Set
    End Property
    Private _DIASEFECTIVOS As Integer
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DIASENFERMOS() As Integer
        Get
            Return Me._DIASENFERMOS
        End Get
        Set
            Me.ReportPropertyChanging("DIASENFERMOS")
            Me._DIASENFERMOS = StructuralObject.SetValidValue(value, "DIASENFERMOS")
            Me.ReportPropertyChanged("DIASENFERMOS")
        End Set
    End Property
    Private _DIASENFERMOS As Integer
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DIASACCIDENTES() As Integer
        Get
            Return Me._DIASACCIDENTES
        End Get
        Set
            Me.ReportPropertyChanging("DIASACCIDENTES")
            Me._DIASACCIDENTES = StructuralObject.SetValidValue(value, "DIASACCIDENTES")
            Me.ReportPropertyChanged("DIASACCIDENTES")
        End Set
    End Property
    Private _DIASACCIDENTES As Integer
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DIASFALTA() As Integer
        Get
            Return Me._DIASFALTA
        End Get
        Set
            Me.ReportPropertyChanging("DIASFALTA")
            Me._DIASFALTA = StructuralObject.SetValidValue(value, "DIASFALTA")
            Me.ReportPropertyChanged("DIASFALTA")
        End Set
    End Property
    Private _DIASFALTA As Integer
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DIASPERMISOSSINRETRIBUIR() As Integer
        Get
            Return Me._DIASPERMISOSSINRETRIBUIR
        End Get
        Set
            Me.ReportPropertyChanging("DIASPERMISOSSINRETRIBUIR")
            Me._DIASPERMISOSSINRETRIBUIR = StructuralObject.SetValidValue(value, "DIASPERMISOSSINRETRIBUIR")
            Me.ReportPropertyChanged("DIASPERMISOSSINRETRIBUIR")
        End Set
    End Property
    Private _DIASPERMISOSSINRETRIBUIR As Integer
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DIASMATERNIDAD() As Integer
        Get
            Return Me._DIASMATERNIDAD
        End Get
        Set
            Me.ReportPropertyChanging("DIASMATERNIDAD")
            Me._DIASMATERNIDAD = StructuralObject.SetValidValue(value, "DIASMATERNIDAD")
            Me.ReportPropertyChanged("DIASMATERNIDAD")
        End Set
    End Property
    Private _DIASMATERNIDAD As Integer
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TOTALSEGURIDADSOCIAL() As Decimal
        Get
            Return Me._TOTALSEGURIDADSOCIAL
        End Get
        Set
            Me.ReportPropertyChanging("TOTALSEGURIDADSOCIAL")
            ' Both notifications are raised unconditionally, so a bulk copy that writes every
            ' property marks each one as changed even when its value is the same.
            Me._TOTALSEGURIDADSOCIAL = StructuralObject.SetValidValue(value, "TOTALSEGURIDADSOCIAL")
            Me.ReportPropertyChanged("TOTALSEGURIDADSOCIAL")
        End Set
    End Property
    Private _TOTALSEGURIDADSOCIAL As Decimal
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PRORRATAPAGAEXTRA() As Decimal
        Get
            Return Me._PRORRATAPAGAEXTRA
        End Get
        Set
            Me.ReportPropertyChanging("PRORRATAPAGAEXTRA")
            ' The value passes through unchanged, with no rounding. A caller that computes 1000D /
            ' 12D stores the full Decimal quotient.
            Me._PRORRATAPAGAEXTRA = StructuralObject.SetValidValue(value, "PRORRATAPAGAEXTRA")
            Me.ReportPropertyChanged("PRORRATAPAGAEXTRA")
        End Set
    End Property
    Private _PRORRATAPAGAEXTRA As Decimal
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PRORRATAPRODUCTIVIDAD() As Decimal
        Get
            Return Me._PRORRATAPRODUCTIVIDAD
        End Get
        Set
            Me.ReportPropertyChanging("PRORRATAPRODUCTIVIDAD")
            Me._PRORRATAPRODUCTIVIDAD = StructuralObject.SetValidValue(value, "PRORRATAPRODUCTIVIDAD")
            Me.ReportPropertyChanged("PRORRATAPRODUCTIVIDAD")
        End Set
    End Property
    Private _PRORRATAPRODUCTIVIDAD As Decimal
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TOTALDEDUCCIONES() As Decimal
        Get
            Return Me._TOTALDEDUCCIONES
        End Get
        Set
            Me.ReportPropertyChanging("TOTALDEDUCCIONES")
            Me._TOTALDEDUCCIONES = StructuralObject.SetValidValue(value, "TOTALDEDUCCIONES")
            Me.ReportPropertyChanged("TOTALDEDUCCIONES")
        End Set
    End Property
    Private _TOTALDEDUCCIONES As Decimal
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TOTALHABERES() As Decimal
        Get
            Return Me._TOTALHABERES
        End Get
        Set
            Me.ReportPropertyChanging("TOTALHABERES")
            ' Like the other Decimal setters, this accepts negative values. A negative amount is
            ' stored as given.
            Me._TOTALHABERES = StructuralObject.SetValidValue(value, "TOTALHABERES")
            Me.ReportPropertyChanged("TOTALHABERES")
        End Set
    End Property
    Private _TOTALHABERES As Decimal
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OTRASDEDUCCIONES() As Decimal
        Get
            Return Me._OTRASDEDUCCIONES
        End Get
        Set
            Me.ReportPropertyChanging("OTRASDEDUCCIONES")
            Me._OTRASDEDUCCIONES = StructuralObject.SetValidValue(value, "OTRASDEDUCCIONES")
            Me.ReportPropertyChanged("OTRASDEDUCCIONES")
        End Set
    End Property
    Private _OTRASDEDUCCIONES As Decimal
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TOTALDEVENGADO() As Decimal
        Get
            Return Me._TOTALDEVENGADO
        End Get
        Set
            Me.ReportPropertyChanging("TOTALDEVENGADO")
            Me._TOTALDEVENGADO = StructuralObject.SetValidValue(value, "TOTALDEVENGADO")
            Me.ReportPropertyChanged("TOTALDEVENGADO")
        End Set
    End Property
    Private _TOTALDEVENGADO As Decimal
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TOTALLIQUIDO() As Decimal
        Get
            Return Me._TOTALLIQUIDO
        End Get
        Set
            Me.ReportPropertyChanging("TOTALLIQUIDO")
            ' Being non-nullable, this cannot represent an unknown amount. An entity created by
            ' the factory always carries whatever Decimal was supplied, and 0 is indistinguishable
            ' from not calculated.
            Me._TOTALLIQUIDO = StructuralObject.SetValidValue(value, "TOTALLIQUIDO")
            Me.ReportPropertyChanged("TOTALLIQUIDO")
        End Set
    End Property
    Private _TOTALLIQUIDO As Decimal
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TOTALEPIGRAFE126() As Decimal
        Get
            Return Me._TOTALEPIGRAFE126
        End Get
        Set
            Me.ReportPropertyChanging("TOTALEPIGRAFE126")
            Me._TOTALEPIGRAFE126 = StructuralObject.SetValidValue(value, "TOTALEPIGRAFE126")
            Me.ReportPropertyChanged("TOTALEPIGRAFE126")
        End Set
    End Property
    Private _TOTALEPIGRAFE126 As Decimal
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TOTALMATERNIDADPATERNIDAD() As Decimal
        Get
            Return Me._TOTALMATERNIDADPATERNIDAD
        End Get
        Set
            Me.ReportPropertyChanging("TOTALMATERNIDADPATERNIDAD")
            Me._TOTALMATERNIDADPATERNIDAD = StructuralObject.SetValidValue(value, "TOTALMATERNIDADPATERNIDAD")
            Me.ReportPropertyChanged("TOTALMATERNIDADPATERNIDAD")
        End Set
    End Property
    Private _TOTALMATERNIDADPATERNIDAD As Decimal
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TOTALPERMISOSINRETRIBUIR() As Decimal
        Get
            Return Me._TOTALPERMISOSINRETRIBUIR
        End Get
        Set
            Me.ReportPropertyChanging("TOTALPERMISOSINRETRIBUIR")
            ' The same Changing, store, Changed order applies here. Reordering it would let a
            ' tracker record the new value as the original.
            Me._TOTALPERMISOSINRETRIBUIR = StructuralObject.SetValidValue(value, "TOTALPERMISOSINRETRIBUIR")
            Me.ReportPropertyChanged("TOTALPERMISOSINRETRIBUIR")
        End Set
    End Property
    Private _TOTALPERMISOSINRETRIBUIR As Decimal
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property REDUCCIONJORNADA() As Decimal
        Get
            Return Me._REDUCCIONJORNADA
        End Get
        Set
            Me.ReportPropertyChanging("REDUCCIONJORNADA")
            Me._REDUCCIONJORNADA = StructuralObject.SetValidValue(value, "REDUCCIONJORNADA")
            Me.ReportPropertyChanged("REDUCCIONJORNADA")
        End Set
    End Property
    Private _REDUCCIONJORNADA As Decimal
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TRABAJOTIEMPOPARCIAL() As Decimal
        Get
            Return Me._TRABAJOTIEMPOPARCIAL
        End Get
        Set
            Me.ReportPropertyChanging("TRABAJOTIEMPOPARCIAL")
            ' This is stored like the other Decimal columns. No relation to REDUCCIONJORNADA is
            ' enforced here.
            Me._TRABAJOTIEMPOPARCIAL = StructuralObject.SetValidValue(value, "TRABAJOTIEMPOPARCIAL")
            Me.ReportPropertyChanged("TRABAJOTIEMPOPARCIAL")
        End Set
    End Property
    Private _TRABAJOTIEMPOPARCIAL As Decimal
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDMUTUA() As Nullable(Of Integer)
        Get
            ' Returns Nothing when no value has been set. Callers must check HasValue before
            ' reading Value, or an InvalidOperationException follows.
            Return Me._IDMUTUA
        End Get
        Set
            Me.ReportPropertyChanging("IDMUTUA")
            ' The Nullable(Of Integer) overload of SetValidValue passes Nothing through, in line
            ' with IsNullable:=true. The factory never sets this property, so it starts as
            ' Nothing.
            Me._IDMUTUA = StructuralObject.SetValidValue(value, "IDMUTUA")
            Me.ReportPropertyChanged("IDMUTUA")
        End Set
    End Property
    Private _IDMUTUA As Nullable(Of Integer)
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TOTALIRPF() As Decimal
        Get
            Return Me._TOTALIRPF
        End Get
        Set
            Me.ReportPropertyChanging("TOTALIRPF")
            ' Stored independently of TOTALDEDUCCIONES. This class does not add it in or check it
            ' against any other total.
            Me._TOTALIRPF = StructuralObject.SetValidValue(value, "TOTALIRPF")
            Me.ReportPropertyChanged("TOTALIRPF")
        End Set
    End Property
    Private _TOTALIRPF As Decimal
    
    '''<summary>
    '''No hay documentación disponible.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TOTALSEGURIDADSOCIALCONCEPTO() As Decimal
        Get
            Return Me._TOTALSEGURIDADSOCIALCONCEPTO
        End Get
        Set
            Me.ReportPropertyChanging("TOTALSEGURIDADSOCIALCONCEPTO")
            ' Held separately from TOTALSEGURIDADSOCIAL. The two are set through their own
            ' setters, and neither is derived from the other.
            Me._TOTALSEGURIDADSOCIALCONCEPTO = StructuralObject.SetValidValue(value, "TOTALSEGURIDADSOCIALCONCEPTO")
            Me.ReportPropertyChanged("TOTALSEGURIDADSOCIALCONCEPTO")
        End Set
    End Property
    Private _TOTALSEGURIDADSOCIALCONCEPTO As Decimal
    
    ''' <summary>
    ''' These fields are plain Nullable(Of Double) with no EdmScalarPropertyAttribute or
    ''' DataMemberAttribute. The entity model does not map them, and DataContractSerializer leaves
    ''' them out because the class uses DataContractAttribute. Nothing means no value, which is
    ''' distinct from 0.
    ''' </summary>
    Private _SUMACONCEPTO200IMPORTE As Nullable(Of Double)
    Private _SUMACONCEPTO200IMPORTEGLOBAL As Nullable(Of Double)
    Private _SUMACONCEPTO200IMPORTEEMPRESA As Nullable(Of Double)
    Private _SUMACONCEPTO200IMPORTETRABAJADOR As Nullable(Of Double)
    Private _SUMACONCEPTO500IMPORTE As Nullable(Of Double)
    Private _SUMACONCEPTO500BASETRABAJADOR As Nullable(Of Double)
    Private _SUMACONCEPTO551IMPORTETRABAJADOR As Nullable(Of Double)
    Private _SUMACONCEPTO563IMPORTE As Nullable(Of Double)
    ''' <summary>
    ''' The fields are grouped by a numeric part in the name, with variants suffixed IMPORTE,
    ''' IMPORTEGLOBAL, IMPORTEEMPRESA and IMPORTETRABAJADOR. Nothing in this class computes one
    ''' variant from another.
    ''' </summary>
    Private _SUMACONCEPTO598IMPORTEGLOBAL As Nullable(Of Double)
    Private _SUMACONCEPTO598IMPORTEEMPRESA As Nullable(Of Double)
    Private _SUMACONCEPTO598IMPORTETRABAJADOR As Nullable(Of Double)
    Private _SUMACONCEPTO601IMPORTE As Nullable(Of Double)
    Private _SUMACONCEPTO601IMPORTEGLOBAL As Nullable(Of Double)
    Private _SUMACONCEPTO601IMPORTEEMPRESA As Nullable(Of Double)
    Private _SUMACONCEPTO601IMPORTETRABAJADOR As Nullable(Of Double)
    Private _SUMACONCEPTO611IMPORTE As Nullable(Of Double)
    Private _SUMACONCEPTO611IMPORTEGLOBAL As Nullable(Of Double)
    Private _SUMACONCEPTO611IMPORTEEMPRESA As Nullable(Of Double)
    Private _SUMACONCEPTO611IMPORTETRABAJADOR As Nullable(Of Double)
    Private _SUMACONCEPTO663IMPORTE As Nullable(Of Double)
    Private _SUMACONCEPTO698IMPORTEGLOBAL As Nullable(Of Double)
    Private _SUMACONCEPTO698IMPORTEEMPRESA As Nullable(Of Double)
    Private _SUMACONCEPTO698IMPORTETRABAJADOR As Nullable(Of Double)
    ''' <summary>
    ''' Double is binary floating point, so 0.1 + 0.2 gives 0.30000000000000004 rather than 0.3.
    ''' Combining these fields with the Decimal properties needs an explicit CDec, which can surface
    ''' such rounding differences.
    ''' </summary>
    Private _SUMACONCEPTO700IMPORTE As Nullable(Of Double)
    Private _SUMACONCEPTO700IMPORTEGLOBAL As Nullable(Of Double)
    Private _SUMACONCEPTO700IMPORTEEMPRESA As Nullable(Of Double)
    Private _SUMACONCEPTO700IMPORTETRABAJADOR As Nullable(Of Double)
    Private _SUMACONCEPTO701IMPORTEGLOBAL As Nullable(Of Double)
    Private _SUMACONCEPTO701IMPORTEEMPRESA As Nullable(Of Double)
    Private _SUMACONCEPTO701IMPORTETRABAJADOR As Nullable(Of Double)
    Private _SUMACONCEPTO702IMPORTEGLOBAL As Nullable(Of Double)
    Private _SUMACONCEPTO702IMPORTEEMPRESA As Nullable(Of Double)
    Private _SUMACONCEPTO702IMPORTETRABAJADOR As Nullable(Of Double)
    Private _SUMACONCEPTO703IMPORTEGLOBAL As Nullable(Of Double)
    Private _SUMACONCEPTO703IMPORTEEMPRESA As Nullable(Of Double)
    Private _SUMACONCEPTO703IMPORTETRABAJADOR As Nullable(Of Double)
    Private _SUMACONCEPTO555IMPORTEGLOBAL As Nullable(Of Double)
    Private _SUMACONCEPTO555IMPORTEEMPRESA As Nullable(Of Double)
    Private _SUMACONCEPTO555IMPORTETRABAJADOR As Nullable(Of Double)
    Private _SUMACONCEPTO571IMPORTEGLOBAL As Nullable(Of Double)
    Private _SUMACONCEPTO571IMPORTEEMPRESA As Nullable(Of Double)
    Private _SUMACONCEPTO571IMPORTETRABAJADOR As Nullable(Of Double)
    Private _SUMACONCEPTO798IMPORTEGLOBAL As Nullable(Of Double)
    Private _SUMACONCEPTO798IMPORTEEMPRESA As Nullable(Of Double)
    Private _SUMACONCEPTO798IMPORTETRABAJADOR As Nullable(Of Double)
    ''' <summary>
    ''' SUMACONCEPTO998 also has POS-suffixed siblings. They are separate fields, and nothing here
    ''' links their values to the unsuffixed ones.
    ''' </summary>
    Private _SUMACONCEPTO998IMPORTEGLOBAL As Nullable(Of Double)
    Private _SUMACONCEPTO998IMPORTEGLOBALPOS As Nullable(Of Double)
    Private _SUMACONCEPTO998IMPORTEEMPRESA As Nullable(Of Double)
    Private _SUMACONCEPTO998IMPORTEEMPRESAPOS As Nullable(Of Double)
    Private _SUMACONCEPTO998IMPORTETRABAJADOR As Nullable(Of Double)
    ''' <summary>
    ''' A Nullable(Of Boolean) has three states: Nothing, True and False. Code that tests it with If
    ''' must handle Nothing, which is not the same as False.
    ''' </summary>
    Private _ExisteFichero As Nullable(Of Boolean)
    ''' <summary>
    ''' This group has the same four-field shape as the others, and each field starts as Nothing.
    ''' </summary>
    Private _SUMACONCEPTO497IMPORTE As Nullable(Of Double)
    Private _SUMACONCEPTO497IMPORTEGLOBAL As Nullable(Of Double)
    Private _SUMACONCEPTO497IMPORTEEMPRESA As Nullable(Of Double)
    Private _SUMACONCEPTO497IMPORTETRABAJADOR As Nullable(Of Double)
    Private _SUMACONCEPTO498IMPORTE As Nullable(Of Double)
    Private _SUMACONCEPTO498IMPORTEGLOBAL As Nullable(Of Double)
    Private _SUMACONCEPTO498IMPORTEEMPRESA As Nullable(Of Double)
    Private _SUMACONCEPTO498IMPORTETRABAJADOR As Nullable(Of Double)
    Private _SUMACONCEPTO499IMPORTE As Nullable(Of Double)
    Private _SUMACONCEPTO499IMPORTEGLOBAL As Nullable(Of Double)
    Private _SUMACONCEPTO499IMPORTEEMPRESA As Nullable(Of Double)
    ''' <summary>
    ''' The last field starts as Nothing like the rest. Because none of these fields is a
    ''' DataMember, a DataContractSerializer round trip returns Nothing for all of them, whatever
    ''' they held before.
    ''' </summary>
    Private _SUMACONCEPTO499IMPORTETRABAJADOR As Nullable(Of Double)
    
End Class
