Option Strict Off

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Entity Framework entity for one withholding calculation, keyed on IDHISTORICOIRPF. Column
''' properties hold the data as stored. The "Añadidos" region adds members that are neither mapped
''' nor data members, so they are never saved and are left out of DataContract serialization.
''' Because of IsReference:=True, the DataContract serializer writes each object once and refers
''' back to it later, which lets the person, child and ascendant links form cycles without looping
''' forever.
''' </summary>
<EdmEntityType(NamespaceName:="Model", Name:="HISTORICOIRPF")>
<Serializable()>
<DataContract(IsReference:=True)>
Public Class HISTORICOIRPF
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Sets every non-nullable column in parameter order. The nullable ones (IDPERSONA, ANNO,
    ''' FECHACALCULO, PORCENTAJEDEDISCAPACIDAD, IDSITUACIONFAMILIAR, NIFCONYUGE, IDSITUACIONLABORAL,
    ''' IDCONTRATOORELACION) stay Nothing. No relationships are set. A new non-nullable column must
    ''' be added here too, or objects built through this method keep its default of False or 0.
    ''' </summary>
    Public Shared Function CreateHISTORICOIRPF(iDHISTORICOIRPF As Integer, nECEAYUDATERCPERSOMOVILRED As Boolean, mOVILIDADGEOGRAFICA As Boolean, pROLONGACTLABORAL As Boolean, rETRTOTALESIMPORTEINTEGRO As Decimal, rEDUCCIONESPORIRREGULARIDAD182 As Decimal, rEDUCCIONESPORIRREGULARIDAD183 As Decimal, gASTOSDEDUCIBLES As Decimal, dATANTERRENDIOBTENCEUOMEL As Boolean, pENSCOMPENFAVORCONYUGE As Decimal, aNUALPORALIFAVORHIJOS As Decimal, rETRIINTEINFER33MIL As Boolean, cAUSAREGULARIZACION1 As Boolean, cAUSAREGULARIZACION2 As Boolean, cAUSAREGULARIZACION3 As Boolean, cAUSAREGULARIZACION4 As Boolean, cAUSAREGULARIZACION5 As Boolean, cAUSAREGULARIZACION6 As Boolean, cAUSAREGULARIZACION7 As Boolean, cAUSAREGULARIZACION8 As Boolean, cAUSAREGULARIZACION9 As Boolean, cAUSAREGULARIZACION10 As Boolean, cAUSAREGULARIZACION11 As Boolean, rETRIYASATISCONANTERAREGULAR As Decimal, rETEINGRACUENTAPRACTANTAREG As Decimal, rETRIANUALCONSICONANTREG As Decimal, iMPANURETEINGRACUENDETANTREG As Decimal, rENDANTFUERONCEUOMEL As Boolean, bASECALCTIPRETDETANTREGULAR As Decimal, mINPERSYFAMCALCRETANTREGU As Decimal, tIPRETENCALCANTREGU As Decimal, aNTREGSEAPLMINORPAGPRESVIV As Boolean, iMPMINPAGPRESTVIVANTREG As Decimal, bASECALCULOTIPORETENCION As Decimal, mINPERSYFAMCALCRETEN As Decimal, dEDUCCIONART80BISLIRPF As Decimal, mINPAGPRESTVIVHA As Boolean, tIPODERETENCIONCALCULADO As Decimal, iMPORTEANUALRETENCIONES As Decimal, tIPODERETENCIONAAPLICAR As Decimal, cONSERVATIPO As Boolean, sOLICITATIPO As Boolean, tIPOSOLICITADO As Decimal) As HISTORICOIRPF
        ' The new entity is detached. It belongs to no context, so nothing is saved until a caller
        ' adds it to one, and its navigation collections and references start empty.
        Dim historico As New HISTORICOIRPF()
        ' Routed through the guarded setter, so an ID of 0 leaves the field untouched and raises
        ' no notification.
        historico.IDHISTORICOIRPF = iDHISTORICOIRPF
        ' From here on, each assignment goes through the public setter and raises PropertyChanging
        ' and PropertyChanged, even when the value equals the type default. The order of these
        ' assignments does not matter, because no setter reads another column.
        historico.NECEAYUDATERCPERSOMOVILRED = nECEAYUDATERCPERSOMOVILRED
        historico.MOVILIDADGEOGRAFICA = mOVILIDADGEOGRAFICA
        historico.PROLONGACTLABORAL = pROLONGACTLABORAL
        ' Amounts pass through without range checks, so negative or zero values are stored exactly
        ' as given. The Double alias is not used on this path, so full Decimal precision is kept.
        historico.RETRTOTALESIMPORTEINTEGRO = rETRTOTALESIMPORTEINTEGRO
        ' The two reduction amounts are set from separate parameters, and neither is added to or
        ' compared with the other here.
        historico.REDUCCIONESPORIRREGULARIDAD182 = rEDUCCIONESPORIRREGULARIDAD182
        historico.REDUCCIONESPORIRREGULARIDAD183 = rEDUCCIONESPORIRREGULARIDAD183
        historico.GASTOSDEDUCIBLES = gASTOSDEDUCIBLES
        ' DATANTERRENDIOBTENCEUOMEL and RENDANTFUERONCEUOMEL are separate flags. Each comes from
        ' its own parameter, and neither is derived from the other.
        historico.DATANTERRENDIOBTENCEUOMEL = dATANTERRENDIOBTENCEUOMEL
        historico.PENSCOMPENFAVORCONYUGE = pENSCOMPENFAVORCONYUGE
        historico.ANUALPORALIFAVORHIJOS = aNUALPORALIFAVORHIJOS
        historico.RETRIINTEINFER33MIL = rETRIINTEINFER33MIL
        ' The eleven regularization flags are independent Booleans. Any combination, including all
        ' False or all True, is accepted and stored.
        historico.CAUSAREGULARIZACION1 = cAUSAREGULARIZACION1
        historico.CAUSAREGULARIZACION2 = cAUSAREGULARIZACION2
        historico.CAUSAREGULARIZACION3 = cAUSAREGULARIZACION3
        historico.CAUSAREGULARIZACION4 = cAUSAREGULARIZACION4
        historico.CAUSAREGULARIZACION5 = cAUSAREGULARIZACION5
        historico.CAUSAREGULARIZACION6 = cAUSAREGULARIZACION6
        historico.CAUSAREGULARIZACION7 = cAUSAREGULARIZACION7
        historico.CAUSAREGULARIZACION8 = cAUSAREGULARIZACION8
        historico.CAUSAREGULARIZACION9 = cAUSAREGULARIZACION9
        historico.CAUSAREGULARIZACION10 = cAUSAREGULARIZACION10
        historico.CAUSAREGULARIZACION11 = cAUSAREGULARIZACION11
        ' The values that describe the state before regularization are stored as given. None of
        ' them is computed from the current-period amounts assigned further down.
        historico.RETRIYASATISCONANTERAREGULAR = rETRIYASATISCONANTERAREGULAR
        historico.RETEINGRACUENTAPRACTANTAREG = rETEINGRACUENTAPRACTANTAREG
        historico.RETRIANUALCONSICONANTREG = rETRIANUALCONSICONANTREG
        historico.IMPANURETEINGRACUENDETANTREG = iMPANURETEINGRACUENDETANTREG
        historico.RENDANTFUERONCEUOMEL = rENDANTFUERONCEUOMEL
        historico.BASECALCTIPRETDETANTREGULAR = bASECALCTIPRETDETANTREGULAR
        historico.MINPERSYFAMCALCRETANTREGU = mINPERSYFAMCALCRETANTREGU
        historico.TIPRETENCALCANTREGU = tIPRETENCALCANTREGU
        historico.ANTREGSEAPLMINORPAGPRESVIV = aNTREGSEAPLMINORPAGPRESVIV
        historico.IMPMINPAGPRESTVIVANTREG = iMPMINPAGPRESTVIVANTREG
        ' The base and the personal and family minimum are stored separately. No rate is derived
        ' from them here, so TIPODERETENCIONCALCULADO is whatever the caller passes.
        historico.BASECALCULOTIPORETENCION = bASECALCULOTIPORETENCION
        historico.MINPERSYFAMCALCRETEN = mINPERSYFAMCALCRETEN
        historico.DEDUCCIONART80BISLIRPF = dEDUCCIONART80BISLIRPF
        historico.MINPAGPRESTVIVHA = mINPAGPRESTVIVHA
        ' The calculated rate and the rate to apply go into two columns, so a caller can store an
        ' applied rate that differs from the calculated one.
        historico.TIPODERETENCIONCALCULADO = tIPODERETENCIONCALCULADO
        ' IMPORTEANUALRETENCIONES is taken as passed. Supplying a base and a rate here does not
        ' produce the annual amount, so the caller must compute it.
        historico.IMPORTEANUALRETENCIONES = iMPORTEANUALRETENCIONES
        historico.TIPODERETENCIONAAPLICAR = tIPODERETENCIONAAPLICAR
        ' CONSERVATIPO and SOLICITATIPO are set independently, and the factory accepts both as
        ' True at the same time.
        historico.CONSERVATIPO = cONSERVATIPO
        historico.SOLICITATIPO = sOLICITATIPO
        historico.TIPOSOLICITADO = tIPOSOLICITADO
        ' Returns the detached object. The caller holds it alone until it is added to a context,
        ' and from then on the context tracks its changes.
        Return historico
    End Function

#End Region

#Region "Primitive Properties"
    ''' <summary>
    ''' Backing field for the key. An entity created with New instead of the factory holds the
    ''' Integer default here until a key is assigned.
    ''' </summary>
    Private _IDHISTORICOIRPF As Integer
    ''' <summary>
    ''' EntityKeyProperty:=True makes this the identity Entity Framework uses to track the entity.
    ''' Two attached entities of this type with the same value conflict within one context.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property IDHISTORICOIRPF() As Integer
        Get
            ' Plain field read, with no lazy work and no notification.
            Return _IDHISTORICOIRPF
        End Get
        Set
            ' The key setter reports a change only when the value really differs. Writing the
            ' current key again, as the factory does for a new entity with ID 0, therefore does
            ' nothing. Changing the key of an entity attached to a context makes Entity Framework
            ' throw.
            If _IDHISTORICOIRPF <> Value Then
                ' Changing is reported before the write and Changed after it. The state manager
                ' needs that pairing around the write to record the old value and then mark the
                ' property modified.
                ReportPropertyChanging("IDHISTORICOIRPF")
                ' For a non-nullable Integer, SetValidValue has nothing to reject and returns the
                ' value unchanged.
                _IDHISTORICOIRPF = StructuralObject.SetValidValue(Value, "IDHISTORICOIRPF")
                ' Listeners see the new key only after the field has been updated.
                ReportPropertyChanged("IDHISTORICOIRPF")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Nullable column: Nothing is stored as database NULL. It is not part of the factory
    ''' parameters.
    ''' </summary>
    Private _IDPERSONA As Global.System.Nullable(Of Integer)
    ''' <summary>
    ''' IsNullable:=True tells the model that the column accepts NULL, which matches the Nullable(Of
    ''' Integer) type of the property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDPERSONA() As Global.System.Nullable(Of Integer)
        Get
            ' Returns Nothing when no person ID is stored, so callers must test HasValue before
            ' reading Value.
            Return _IDPERSONA
        End Get
        Set
            ' Unlike the key setter, this setter reports the change even when the new value equals
            ' the old one, so a redundant assignment still raises PropertyChanging and
            ' PropertyChanged. Every other column setter below behaves the same way.
            ReportPropertyChanging("IDPERSONA")
            ' The nullable overload of SetValidValue accepts Nothing, so clearing the ID does not
            ' throw here.
            _IDPERSONA = StructuralObject.SetValidValue(Value, "IDPERSONA")
            ' Raised after the write, in the same order as the key setter.
            ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    ''' <summary>
    ''' The year is optional at this level. Any Integer, including one outside a plausible calendar
    ''' range, is stored without a check.
    ''' </summary>
    Private _ANNO As Global.System.Nullable(Of Integer)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ANNO() As Global.System.Nullable(Of Integer)
        Get
            ' Nothing means no year was recorded, which is different from a stored year of 0.
            Return _ANNO
        End Get
        Set
            ReportPropertyChanging("ANNO")
            _ANNO = StructuralObject.SetValidValue(Value, "ANNO")
            ReportPropertyChanged("ANNO")
        End Set
    End Property
    ''' <summary>
    ''' Optional calculation date. The setter neither compares it with ANNO nor fills it in
    ''' automatically.
    ''' </summary>
    Private _FECHACALCULO As Global.System.Nullable(Of Date)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHACALCULO() As Global.System.Nullable(Of Date)
        Get
            ' Returns Nothing when no date was stored. No default such as the current date is
            ' substituted on read.
            Return _FECHACALCULO
        End Get
        Set
            ReportPropertyChanging("FECHACALCULO")
            _FECHACALCULO = StructuralObject.SetValidValue(Value, "FECHACALCULO")
            ReportPropertyChanged("FECHACALCULO")
        End Set
    End Property
    ''' <summary>
    ''' Optional percentage. The setter applies no range, so values below 0 or above 100 are stored
    ''' as given.
    ''' </summary>
    Private _PORCENTAJEDEDISCAPACIDAD As Global.System.Nullable(Of Decimal)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PORCENTAJEDEDISCAPACIDAD() As Global.System.Nullable(Of Decimal)
        Get
            ' Nothing means no percentage was recorded, and callers must not treat it as 0.
            Return _PORCENTAJEDEDISCAPACIDAD
        End Get
        Set
            ReportPropertyChanging("PORCENTAJEDEDISCAPACIDAD")
            _PORCENTAJEDEDISCAPACIDAD = StructuralObject.SetValidValue(Value, "PORCENTAJEDEDISCAPACIDAD")
            ReportPropertyChanged("PORCENTAJEDEDISCAPACIDAD")
        End Set
    End Property
    ''' <summary>
    ''' Non-nullable Boolean: an entity created without the factory starts as False, not unknown.
    ''' </summary>
    Private _NECEAYUDATERCPERSOMOVILRED As Boolean
    ''' <summary>
    ''' IsNullable:=False means the model rejects NULL for this column, and a Boolean property
    ''' cannot be Nothing anyway.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property NECEAYUDATERCPERSOMOVILRED() As Boolean
        Get
            Return _NECEAYUDATERCPERSOMOVILRED
        End Get
        Set
            ' Raises both notifications on every assignment, including writing False over False.
            ReportPropertyChanging("NECEAYUDATERCPERSOMOVILRED")
            ' Also written through the NECESITAAYUDADETERCERASPERSONASOMOVILIDADREDUCIDA alias,
            ' which calls this setter.
            _NECEAYUDATERCPERSOMOVILRED = StructuralObject.SetValidValue(Value, "NECEAYUDATERCPERSOMOVILRED")
            ReportPropertyChanged("NECEAYUDATERCPERSOMOVILRED")
        End Set
    End Property
    ''' <summary>
    ''' Optional ID stored as a plain value. No navigation property in this class is tied to it, so
    ''' changing it loads or relinks nothing.
    ''' </summary>
    Private _IDSITUACIONFAMILIAR As Global.System.Nullable(Of Integer)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDSITUACIONFAMILIAR() As Global.System.Nullable(Of Integer)
        Get
            ' Returns Nothing when no family situation ID was stored.
            Return _IDSITUACIONFAMILIAR
        End Get
        Set
            ReportPropertyChanging("IDSITUACIONFAMILIAR")
            _IDSITUACIONFAMILIAR = StructuralObject.SetValidValue(Value, "IDSITUACIONFAMILIAR")
            ReportPropertyChanged("IDSITUACIONFAMILIAR")
        End Set
    End Property
    ''' <summary>
    ''' Optional text column. The setter applies no format or length rule, so any text is stored as
    ''' given.
    ''' </summary>
    Private _NIFCONYUGE As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NIFCONYUGE() As String
        Get
            ' Returns the stored text or Nothing. The value is not trimmed or converted on the way
            ' out.
            Return _NIFCONYUGE
        End Get
        Set
            ReportPropertyChanging("NIFCONYUGE")
            ' The True argument allows Nothing. A non-nullable string column would throw
            ' ConstraintException here on Nothing.
            _NIFCONYUGE = StructuralObject.SetValidValue(Value, True, "NIFCONYUGE")
            ReportPropertyChanged("NIFCONYUGE")
        End Set
    End Property
    ''' <summary>
    ''' Optional ID stored as a plain value. Setting it does not load or link any related entity.
    ''' </summary>
    Private _IDSITUACIONLABORAL As Global.System.Nullable(Of Integer)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDSITUACIONLABORAL() As Global.System.Nullable(Of Integer)
        Get
            Return _IDSITUACIONLABORAL
        End Get
        Set
            ReportPropertyChanging("IDSITUACIONLABORAL")
            _IDSITUACIONLABORAL = StructuralObject.SetValidValue(Value, "IDSITUACIONLABORAL")
            ReportPropertyChanged("IDSITUACIONLABORAL")
        End Set
    End Property
    ''' <summary>
    ''' Like IDSITUACIONLABORAL, this is a plain nullable value with no related entity tied to it in
    ''' this class.
    ''' </summary>
    Private _IDCONTRATOORELACION As Global.System.Nullable(Of Integer)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDCONTRATOORELACION() As Global.System.Nullable(Of Integer)
        Get
            Return _IDCONTRATOORELACION
        End Get
        Set
            ReportPropertyChanging("IDCONTRATOORELACION")
            _IDCONTRATOORELACION = StructuralObject.SetValidValue(Value, "IDCONTRATOORELACION")
            ReportPropertyChanged("IDCONTRATOORELACION")
        End Set
    End Property
    ''' <summary>
    ''' Non-nullable flag with no alias. An entity built with New instead of the factory starts
    ''' False here.
    ''' </summary>
    Private _MOVILIDADGEOGRAFICA As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property MOVILIDADGEOGRAFICA() As Boolean
        Get
            Return _MOVILIDADGEOGRAFICA
        End Get
        Set
            ReportPropertyChanging("MOVILIDADGEOGRAFICA")
            _MOVILIDADGEOGRAFICA = StructuralObject.SetValidValue(Value, "MOVILIDADGEOGRAFICA")
            ReportPropertyChanged("MOVILIDADGEOGRAFICA")
        End Set
    End Property
    ''' <summary>
    ''' Also reachable through the PROLONGACIONDELAACTIVIDADLABORAL alias, which reads and writes
    ''' this same property.
    ''' </summary>
    Private _PROLONGACTLABORAL As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property PROLONGACTLABORAL() As Boolean
        Get
            Return _PROLONGACTLABORAL
        End Get
        Set
            ReportPropertyChanging("PROLONGACTLABORAL")
            _PROLONGACTLABORAL = StructuralObject.SetValidValue(Value, "PROLONGACTLABORAL")
            ReportPropertyChanged("PROLONGACTLABORAL")
        End Set
    End Property
    ''' <summary>
    ''' Non-nullable Decimal: an entity created without the factory starts at 0, which cannot be
    ''' told apart from a real zero amount.
    ''' </summary>
    Private _RETRTOTALESIMPORTEINTEGRO As Decimal
    ''' <summary>
    ''' Non-nullable amount. It is also exposed as a Double through
    ''' RETRIBUCIONESTOTALESIMPORTEINTEGRO, and writes through that alias can round it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RETRTOTALESIMPORTEINTEGRO() As Decimal
        Get
            Return _RETRTOTALESIMPORTEINTEGRO
        End Get
        Set
            ReportPropertyChanging("RETRTOTALESIMPORTEINTEGRO")
            ' For a Decimal, SetValidValue returns the value unchanged, so a direct write keeps
            ' full Decimal precision.
            _RETRTOTALESIMPORTEINTEGRO = StructuralObject.SetValidValue(Value, "RETRTOTALESIMPORTEINTEGRO")
            ReportPropertyChanged("RETRTOTALESIMPORTEINTEGRO")
        End Set
    End Property
    ''' <summary>
    ''' Stored independently of REDUCCIONESPORIRREGULARIDAD183, and the setter neither adds nor
    ''' compares the two.
    ''' </summary>
    Private _REDUCCIONESPORIRREGULARIDAD182 As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property REDUCCIONESPORIRREGULARIDAD182() As Decimal
        Get
            Return _REDUCCIONESPORIRREGULARIDAD182
        End Get
        Set
            ReportPropertyChanging("REDUCCIONESPORIRREGULARIDAD182")
            _REDUCCIONESPORIRREGULARIDAD182 = StructuralObject.SetValidValue(Value, "REDUCCIONESPORIRREGULARIDAD182")
            ReportPropertyChanged("REDUCCIONESPORIRREGULARIDAD182")
        End Set
    End Property
    ''' <summary>
    ''' Has no Double alias in this class, so it is reachable only with full Decimal precision.
    ''' </summary>
    Private _REDUCCIONESPORIRREGULARIDAD183 As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property REDUCCIONESPORIRREGULARIDAD183() As Decimal
        Get
            Return _REDUCCIONESPORIRREGULARIDAD183
        End Get
        Set
            ReportPropertyChanging("REDUCCIONESPORIRREGULARIDAD183")
            _REDUCCIONESPORIRREGULARIDAD183 = StructuralObject.SetValidValue(Value, "REDUCCIONESPORIRREGULARIDAD183")
            ReportPropertyChanged("REDUCCIONESPORIRREGULARIDAD183")
        End Set
    End Property
    ''' <summary>
    ''' Has no alias. Any Decimal, including a negative one, is stored.
    ''' </summary>
    Private _GASTOSDEDUCIBLES As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property GASTOSDEDUCIBLES() As Decimal
        Get
            Return _GASTOSDEDUCIBLES
        End Get
        Set
            ReportPropertyChanging("GASTOSDEDUCIBLES")
            _GASTOSDEDUCIBLES = StructuralObject.SetValidValue(Value, "GASTOSDEDUCIBLES")
            ReportPropertyChanged("GASTOSDEDUCIBLES")
        End Set
    End Property
    ''' <summary>
    ''' Also exposed as DATOSANTERIORESRENDIMIENTOSOBTENIDOSCEUTAOMELILLA, and both names read and
    ''' write this one field.
    ''' </summary>
    Private _DATANTERRENDIOBTENCEUOMEL As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DATANTERRENDIOBTENCEUOMEL() As Boolean
        Get
            Return _DATANTERRENDIOBTENCEUOMEL
        End Get
        Set
            ReportPropertyChanging("DATANTERRENDIOBTENCEUOMEL")
            _DATANTERRENDIOBTENCEUOMEL = StructuralObject.SetValidValue(Value, "DATANTERRENDIOBTENCEUOMEL")
            ReportPropertyChanged("DATANTERRENDIOBTENCEUOMEL")
        End Set
    End Property
    ''' <summary>
    ''' Also exposed as a Double through PENSIONCOMPENSATORIAAFAVORDELCONYUGE, so writes through
    ''' that alias can be rounded.
    ''' </summary>
    Private _PENSCOMPENFAVORCONYUGE As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property PENSCOMPENFAVORCONYUGE() As Decimal
        Get
            Return _PENSCOMPENFAVORCONYUGE
        End Get
        Set
            ReportPropertyChanging("PENSCOMPENFAVORCONYUGE")
            _PENSCOMPENFAVORCONYUGE = StructuralObject.SetValidValue(Value, "PENSCOMPENFAVORCONYUGE")
            ReportPropertyChanged("PENSCOMPENFAVORCONYUGE")
        End Set
    End Property
    ''' <summary>
    ''' Also exposed as a Double through ANUALIDADESPORALIMENTOSENFAVORDELOSHIJOS, with the same
    ''' rounding on write.
    ''' </summary>
    Private _ANUALPORALIFAVORHIJOS As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ANUALPORALIFAVORHIJOS() As Decimal
        Get
            Return _ANUALPORALIFAVORHIJOS
        End Get
        Set
            ReportPropertyChanging("ANUALPORALIFAVORHIJOS")
            _ANUALPORALIFAVORHIJOS = StructuralObject.SetValidValue(Value, "ANUALPORALIFAVORHIJOS")
            ReportPropertyChanged("ANUALPORALIFAVORHIJOS")
        End Set
    End Property
    ''' <summary>
    ''' Also exposed as RETRIBUCIONESINTEGRASINFERIORES33MIL. The flag is stored as given and is not
    ''' derived from RETRTOTALESIMPORTEINTEGRO.
    ''' </summary>
    Private _RETRIINTEINFER33MIL As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RETRIINTEINFER33MIL() As Boolean
        Get
            Return _RETRIINTEINFER33MIL
        End Get
        Set
            ReportPropertyChanging("RETRIINTEINFER33MIL")
            _RETRIINTEINFER33MIL = StructuralObject.SetValidValue(Value, "RETRIINTEINFER33MIL")
            ReportPropertyChanged("RETRIINTEINFER33MIL")
        End Set
    End Property
    ''' <summary>
    ''' First of the eleven independent regularization flags. None of them has an alias, and none is
    ''' linked to the others.
    ''' </summary>
    Private _CAUSAREGULARIZACION1 As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION1() As Boolean
        Get
            Return _CAUSAREGULARIZACION1
        End Get
        Set
            ReportPropertyChanging("CAUSAREGULARIZACION1")
            _CAUSAREGULARIZACION1 = StructuralObject.SetValidValue(Value, "CAUSAREGULARIZACION1")
            ReportPropertyChanged("CAUSAREGULARIZACION1")
        End Set
    End Property
    Private _CAUSAREGULARIZACION2 As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION2() As Boolean
        Get
            Return _CAUSAREGULARIZACION2
        End Get
        Set
            ReportPropertyChanging("CAUSAREGULARIZACION2")
            _CAUSAREGULARIZACION2 = StructuralObject.SetValidValue(Value, "CAUSAREGULARIZACION2")
            ReportPropertyChanged("CAUSAREGULARIZACION2")
        End Set
    End Property
    Private _CAUSAREGULARIZACION3 As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION3() As Boolean
        Get
            Return _CAUSAREGULARIZACION3
        End Get
        Set
            ReportPropertyChanging("CAUSAREGULARIZACION3")
            _CAUSAREGULARIZACION3 = StructuralObject.SetValidValue(Value, "CAUSAREGULARIZACION3")
            ReportPropertyChanged("CAUSAREGULARIZACION3")
        End Set
    End Property
    Private _CAUSAREGULARIZACION4 As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION4() As Boolean
        Get
            Return _CAUSAREGULARIZACION4
        End Get
        Set
            ReportPropertyChanging("CAUSAREGULARIZACION4")
            _CAUSAREGULARIZACION4 = StructuralObject.SetValidValue(Value, "CAUSAREGULARIZACION4")
            ReportPropertyChanged("CAUSAREGULARIZACION4")
        End Set
    End Property
    Private _CAUSAREGULARIZACION5 As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION5() As Boolean
        Get
            Return _CAUSAREGULARIZACION5
        End Get
        Set
            ReportPropertyChanging("CAUSAREGULARIZACION5")
            _CAUSAREGULARIZACION5 = StructuralObject.SetValidValue(Value, "CAUSAREGULARIZACION5")
            ReportPropertyChanged("CAUSAREGULARIZACION5")
        End Set
    End Property
    Private _CAUSAREGULARIZACION6 As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION6() As Boolean
        Get
            Return _CAUSAREGULARIZACION6
        End Get
        Set
            ReportPropertyChanging("CAUSAREGULARIZACION6")
            _CAUSAREGULARIZACION6 = StructuralObject.SetValidValue(Value, "CAUSAREGULARIZACION6")
            ReportPropertyChanged("CAUSAREGULARIZACION6")
        End Set
    End Property
    Private _CAUSAREGULARIZACION7 As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION7() As Boolean
        Get
            Return _CAUSAREGULARIZACION7
        End Get
        Set
            ReportPropertyChanging("CAUSAREGULARIZACION7")
            _CAUSAREGULARIZACION7 = StructuralObject.SetValidValue(Value, "CAUSAREGULARIZACION7")
            ReportPropertyChanged("CAUSAREGULARIZACION7")
        End Set
    End Property
    Private _CAUSAREGULARIZACION8 As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION8() As Boolean
        Get
            Return _CAUSAREGULARIZACION8
        End Get
        Set
            ReportPropertyChanging("CAUSAREGULARIZACION8")
            _CAUSAREGULARIZACION8 = StructuralObject.SetValidValue(Value, "CAUSAREGULARIZACION8")
            ReportPropertyChanged("CAUSAREGULARIZACION8")
        End Set
    End Property
    Private _CAUSAREGULARIZACION9 As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION9() As Boolean
        Get
            Return _CAUSAREGULARIZACION9
        End Get
        Set
            ReportPropertyChanging("CAUSAREGULARIZACION9")
            _CAUSAREGULARIZACION9 = StructuralObject.SetValidValue(Value, "CAUSAREGULARIZACION9")
            ReportPropertyChanged("CAUSAREGULARIZACION9")
        End Set
    End Property
    Private _CAUSAREGULARIZACION10 As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION10() As Boolean
        Get
            Return _CAUSAREGULARIZACION10
        End Get
        Set
            ReportPropertyChanging("CAUSAREGULARIZACION10")
            _CAUSAREGULARIZACION10 = StructuralObject.SetValidValue(Value, "CAUSAREGULARIZACION10")
            ReportPropertyChanged("CAUSAREGULARIZACION10")
        End Set
    End Property
    ''' <summary>
    ''' Last of the eleven flags. A further flag would need its own field, property and factory
    ''' parameter, built like these.
    ''' </summary>
    Private _CAUSAREGULARIZACION11 As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION11() As Boolean
        Get
            Return _CAUSAREGULARIZACION11
        End Get
        Set
            ReportPropertyChanging("CAUSAREGULARIZACION11")
            _CAUSAREGULARIZACION11 = StructuralObject.SetValidValue(Value, "CAUSAREGULARIZACION11")
            ReportPropertyChanged("CAUSAREGULARIZACION11")
        End Set
    End Property
    ''' <summary>
    ''' Also exposed as a Double through RETRIBUCIONESYASATISFECHASCONANTERIORIDADALARECULARIZACION.
    ''' </summary>
    Private _RETRIYASATISCONANTERAREGULAR As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RETRIYASATISCONANTERAREGULAR() As Decimal
        Get
            Return _RETRIYASATISCONANTERAREGULAR
        End Get
        Set
            ReportPropertyChanging("RETRIYASATISCONANTERAREGULAR")
            _RETRIYASATISCONANTERAREGULAR = StructuralObject.SetValidValue(Value, "RETRIYASATISCONANTERAREGULAR")
            ReportPropertyChanged("RETRIYASATISCONANTERAREGULAR")
        End Set
    End Property
    ''' <summary>
    ''' Also exposed as a Double through RETENCIONESEINGRESOSACUENTAYAPRACTICADOSCONANTAREGULA, and
    ''' a write through that alias rounds to about 15 significant digits.
    ''' </summary>
    Private _RETEINGRACUENTAPRACTANTAREG As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RETEINGRACUENTAPRACTANTAREG() As Decimal
        Get
            Return _RETEINGRACUENTAPRACTANTAREG
        End Get
        Set
            ReportPropertyChanging("RETEINGRACUENTAPRACTANTAREG")
            _RETEINGRACUENTAPRACTANTAREG = StructuralObject.SetValidValue(Value, "RETEINGRACUENTAPRACTANTAREG")
            ReportPropertyChanged("RETEINGRACUENTAPRACTANTAREG")
        End Set
    End Property
    ''' <summary>
    ''' Also exposed as a Double through
    ''' RETRIBUCIONESANUALESCONSIDERADASCONANTERIORIDADREGULARIZACION.
    ''' </summary>
    Private _RETRIANUALCONSICONANTREG As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RETRIANUALCONSICONANTREG() As Decimal
        Get
            Return _RETRIANUALCONSICONANTREG
        End Get
        Set
            ReportPropertyChanging("RETRIANUALCONSICONANTREG")
            _RETRIANUALCONSICONANTREG = StructuralObject.SetValidValue(Value, "RETRIANUALCONSICONANTREG")
            ReportPropertyChanged("RETRIANUALCONSICONANTREG")
        End Set
    End Property
    ''' <summary>
    ''' Also exposed as a Double through
    ''' IMPORTEANUALDELASRETENCIONESEINGRESOSACUENTADETERMINADASANTESREG.
    ''' </summary>
    Private _IMPANURETEINGRACUENDETANTREG As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property IMPANURETEINGRACUENDETANTREG() As Decimal
        Get
            Return _IMPANURETEINGRACUENDETANTREG
        End Get
        Set
            ReportPropertyChanging("IMPANURETEINGRACUENDETANTREG")
            _IMPANURETEINGRACUENDETANTREG = StructuralObject.SetValidValue(Value, "IMPANURETEINGRACUENDETANTREG")
            ReportPropertyChanged("IMPANURETEINGRACUENDETANTREG")
        End Set
    End Property
    ''' <summary>
    ''' Flag for the earlier period, kept apart from DATANTERRENDIOBTENCEUOMEL. It is also reachable
    ''' as LOSRENDIMIENTOSANTERIORESFUERONENCEUTAOMELILLA.
    ''' </summary>
    Private _RENDANTFUERONCEUOMEL As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RENDANTFUERONCEUOMEL() As Boolean
        Get
            Return _RENDANTFUERONCEUOMEL
        End Get
        Set
            ReportPropertyChanging("RENDANTFUERONCEUOMEL")
            _RENDANTFUERONCEUOMEL = StructuralObject.SetValidValue(Value, "RENDANTFUERONCEUOMEL")
            ReportPropertyChanged("RENDANTFUERONCEUOMEL")
        End Set
    End Property
    ''' <summary>
    ''' Also exposed as a Double through
    ''' BASEPARACALCULARELTIPORETENCIONDETERMINADOANTESREGULARIZACION.
    ''' </summary>
    Private _BASECALCTIPRETDETANTREGULAR As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property BASECALCTIPRETDETANTREGULAR() As Decimal
        Get
            Return _BASECALCTIPRETDETANTREGULAR
        End Get
        Set
            ReportPropertyChanging("BASECALCTIPRETDETANTREGULAR")
            _BASECALCTIPRETDETANTREGULAR = StructuralObject.SetValidValue(Value, "BASECALCTIPRETDETANTREGULAR")
            ReportPropertyChanged("BASECALCTIPRETDETANTREGULAR")
        End Set
    End Property
    ''' <summary>
    ''' Also exposed as a Double through
    ''' MINIMOPERSONALYFAMILIARPARACALCULARRETENCIONANTESREGULARIZACION.
    ''' </summary>
    Private _MINPERSYFAMCALCRETANTREGU As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property MINPERSYFAMCALCRETANTREGU() As Decimal
        Get
            Return _MINPERSYFAMCALCRETANTREGU
        End Get
        Set
            ReportPropertyChanging("MINPERSYFAMCALCRETANTREGU")
            _MINPERSYFAMCALCRETANTREGU = StructuralObject.SetValidValue(Value, "MINPERSYFAMCALCRETANTREGU")
            ReportPropertyChanged("MINPERSYFAMCALCRETANTREGU")
        End Set
    End Property
    ''' <summary>
    ''' Stored rate for the earlier calculation. No code in this class derives it from the base and
    ''' minimum above.
    ''' </summary>
    Private _TIPRETENCALCANTREGU As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property TIPRETENCALCANTREGU() As Decimal
        Get
            Return _TIPRETENCALCANTREGU
        End Get
        Set
            ReportPropertyChanging("TIPRETENCALCANTREGU")
            _TIPRETENCALCANTREGU = StructuralObject.SetValidValue(Value, "TIPRETENCALCANTREGU")
            ReportPropertyChanged("TIPRETENCALCANTREGU")
        End Set
    End Property
    ''' <summary>
    ''' Flag only. IMPMINPAGPRESTVIVANTREG is stored whatever this flag says, and neither setter
    ''' clears the other.
    ''' </summary>
    Private _ANTREGSEAPLMINORPAGPRESVIV As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ANTREGSEAPLMINORPAGPRESVIV() As Boolean
        Get
            Return _ANTREGSEAPLMINORPAGPRESVIV
        End Get
        Set
            ReportPropertyChanging("ANTREGSEAPLMINORPAGPRESVIV")
            _ANTREGSEAPLMINORPAGPRESVIV = StructuralObject.SetValidValue(Value, "ANTREGSEAPLMINORPAGPRESVIV")
            ReportPropertyChanged("ANTREGSEAPLMINORPAGPRESVIV")
        End Set
    End Property
    ''' <summary>
    ''' Also exposed as a Double through IMPORTEMINORACIONPORPAGOSPRESTAMOSPARALAVIVIENDAANTESREG.
    ''' </summary>
    Private _IMPMINPAGPRESTVIVANTREG As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property IMPMINPAGPRESTVIVANTREG() As Decimal
        Get
            Return _IMPMINPAGPRESTVIVANTREG
        End Get
        Set
            ReportPropertyChanging("IMPMINPAGPRESTVIVANTREG")
            _IMPMINPAGPRESTVIVANTREG = StructuralObject.SetValidValue(Value, "IMPMINPAGPRESTVIVANTREG")
            ReportPropertyChanged("IMPMINPAGPRESTVIVANTREG")
        End Set
    End Property
    ''' <summary>
    ''' Current-period base. Unlike the base for the earlier calculation, it has no alias in this
    ''' class.
    ''' </summary>
    Private _BASECALCULOTIPORETENCION As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property BASECALCULOTIPORETENCION() As Decimal
        Get
            Return _BASECALCULOTIPORETENCION
        End Get
        Set
            ReportPropertyChanging("BASECALCULOTIPORETENCION")
            _BASECALCULOTIPORETENCION = StructuralObject.SetValidValue(Value, "BASECALCULOTIPORETENCION")
            ReportPropertyChanged("BASECALCULOTIPORETENCION")
        End Set
    End Property
    ''' <summary>
    ''' Also exposed as a Double through MINIMOPERSONALYFAMILIARPARACALCULARRETENCION.
    ''' </summary>
    Private _MINPERSYFAMCALCRETEN As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property MINPERSYFAMCALCRETEN() As Decimal
        Get
            Return _MINPERSYFAMCALCRETEN
        End Get
        Set
            ReportPropertyChanging("MINPERSYFAMCALCRETEN")
            _MINPERSYFAMCALCRETEN = StructuralObject.SetValidValue(Value, "MINPERSYFAMCALCRETEN")
            ReportPropertyChanged("MINPERSYFAMCALCRETEN")
        End Set
    End Property
    ''' <summary>
    ''' Has no alias, so it is reachable only with full Decimal precision.
    ''' </summary>
    Private _DEDUCCIONART80BISLIRPF As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DEDUCCIONART80BISLIRPF() As Decimal
        Get
            Return _DEDUCCIONART80BISLIRPF
        End Get
        Set
            ReportPropertyChanging("DEDUCCIONART80BISLIRPF")
            _DEDUCCIONART80BISLIRPF = StructuralObject.SetValidValue(Value, "DEDUCCIONART80BISLIRPF")
            ReportPropertyChanged("DEDUCCIONART80BISLIRPF")
        End Set
    End Property
    ''' <summary>
    ''' Also exposed as MINORACIONPORPAGOSPRESTAMOSVIVIENDAHABITUAL, which reads and writes this
    ''' same flag.
    ''' </summary>
    Private _MINPAGPRESTVIVHA As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property MINPAGPRESTVIVHA() As Boolean
        Get
            Return _MINPAGPRESTVIVHA
        End Get
        Set
            ReportPropertyChanging("MINPAGPRESTVIVHA")
            _MINPAGPRESTVIVHA = StructuralObject.SetValidValue(Value, "MINPAGPRESTVIVHA")
            ReportPropertyChanged("MINPAGPRESTVIVHA")
        End Set
    End Property
    ''' <summary>
    ''' Has no alias. It is stored independently of TIPODERETENCIONAAPLICAR.
    ''' </summary>
    Private _TIPODERETENCIONCALCULADO As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property TIPODERETENCIONCALCULADO() As Decimal
        Get
            Return _TIPODERETENCIONCALCULADO
        End Get
        Set
            ReportPropertyChanging("TIPODERETENCIONCALCULADO")
            _TIPODERETENCIONCALCULADO = StructuralObject.SetValidValue(Value, "TIPODERETENCIONCALCULADO")
            ReportPropertyChanged("TIPODERETENCIONCALCULADO")
        End Set
    End Property
    ''' <summary>
    ''' Stored as given. It is not recomputed when the base or either rate changes.
    ''' </summary>
    Private _IMPORTEANUALRETENCIONES As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property IMPORTEANUALRETENCIONES() As Decimal
        Get
            Return _IMPORTEANUALRETENCIONES
        End Get
        Set
            ReportPropertyChanging("IMPORTEANUALRETENCIONES")
            _IMPORTEANUALRETENCIONES = StructuralObject.SetValidValue(Value, "IMPORTEANUALRETENCIONES")
            ReportPropertyChanged("IMPORTEANUALRETENCIONES")
        End Set
    End Property
    ''' <summary>
    ''' Can differ from TIPODERETENCIONCALCULADO, and setting one leaves the other untouched.
    ''' </summary>
    Private _TIPODERETENCIONAAPLICAR As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property TIPODERETENCIONAAPLICAR() As Decimal
        Get
            Return _TIPODERETENCIONAAPLICAR
        End Get
        Set
            ReportPropertyChanging("TIPODERETENCIONAAPLICAR")
            _TIPODERETENCIONAAPLICAR = StructuralObject.SetValidValue(Value, "TIPODERETENCIONAAPLICAR")
            ReportPropertyChanged("TIPODERETENCIONAAPLICAR")
        End Set
    End Property
    ''' <summary>
    ''' Independent of SOLICITATIPO, and this class allows both to be True at once.
    ''' </summary>
    Private _CONSERVATIPO As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CONSERVATIPO() As Boolean
        Get
            Return _CONSERVATIPO
        End Get
        Set
            ReportPropertyChanging("CONSERVATIPO")
            _CONSERVATIPO = StructuralObject.SetValidValue(Value, "CONSERVATIPO")
            ReportPropertyChanged("CONSERVATIPO")
        End Set
    End Property
    Private _SOLICITATIPO As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property SOLICITATIPO() As Boolean
        Get
            Return _SOLICITATIPO
        End Get
        Set
            ReportPropertyChanging("SOLICITATIPO")
            _SOLICITATIPO = StructuralObject.SetValidValue(Value, "SOLICITATIPO")
            ReportPropertyChanged("SOLICITATIPO")
        End Set
    End Property
    ''' <summary>
    ''' Stored independently of SOLICITATIPO, and no shown code checks the two against each other.
    ''' </summary>
    Private _TIPOSOLICITADO As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property TIPOSOLICITADO() As Decimal
        Get
            Return _TIPOSOLICITADO
        End Get
        Set
            ReportPropertyChanging("TIPOSOLICITADO")
            _TIPOSOLICITADO = StructuralObject.SetValidValue(Value, "TIPOSOLICITADO")
            ReportPropertyChanged("TIPOSOLICITADO")
        End Set
    End Property

#End Region


#Region "Navigation Properties"

    ''' <summary>
    ''' Hidden from XML and SOAP serialization, yet kept as a DataMember. Only the DataContract
    ''' path, with reference preservation, carries the related ascendants.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "ASCENDIENTESHISTORICOIRP_FK_02", "ASCENDIENTESHISTORICOIRPF")>
    Public Property ASCENDIENTESHISTORICOIRPF() As EntityCollection(Of ASCENDIENTESHISTORICOIRPF)
        Get
            ' Returns the context-managed collection for this relationship. The same instance is
            ' returned on each call, and it holds only what has been loaded or attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ASCENDIENTESHISTORICOIRPF)("Model.ASCENDIENTESHISTORICOIRP_FK_02", "ASCENDIENTESHISTORICOIRPF")
        End Get
        Set(value As EntityCollection(Of ASCENDIENTESHISTORICOIRPF))
            ' Assigning Nothing is ignored and the current collection stays. Clearing the links
            ' has to go through the collection itself.
            If value IsNot Nothing Then
                ' Makes the supplied collection the related collection for this relationship. This
                ' is the path taken when the DataContract serializer restores the entity.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ASCENDIENTESHISTORICOIRPF)("Model.ASCENDIENTESHISTORICOIRP_FK_02", "ASCENDIENTESHISTORICOIRPF", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Hidden from XML and SOAP serialization but kept as a DataMember, so only DataContract
    ''' serialization carries the lookup row.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "HISTORICOIRPF_FK_02", "ENUMERACIONES")>
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            ' Returns Nothing when the lookup row is not loaded or attached, and also when no link
            ' exists.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HISTORICOIRPF_FK_02", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            ' Assigning Nothing removes the relationship. Unlike the Reference setter, it is not
            ' ignored.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HISTORICOIRPF_FK_02", "ENUMERACIONES").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Hidden from designers. It exists so that serialization and explicit loading can reach the
    ''' EntityReference itself, which the entity-typed property cannot expose.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            ' Returns the EntityReference object itself, not the related entity. Its Load method
            ' and IsLoaded flag are reachable only through this property.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HISTORICOIRPF_FK_02", "ENUMERACIONES")
        End Get
        Set
            ' As with the collections, Nothing is ignored and the existing reference object is
            ' kept.
            If value IsNot Nothing Then
                ' Installs the supplied reference object for this relationship, which is how
                ' DataContract deserialization restores this member.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.HISTORICOIRPF_FK_02", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' XML and SOAP serialization skip the children. Only DataContract serialization includes them.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "HIJOSHISTORICOIRPF_FK_02", "HIJOSHISTORICOIRPF")>
    Public Property HIJOSHISTORICOIRPF() As EntityCollection(Of HIJOSHISTORICOIRPF)
        Get
            ' The collection holds only the children already loaded or attached for this
            ' calculation.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HIJOSHISTORICOIRPF)("Model.HIJOSHISTORICOIRPF_FK_02", "HIJOSHISTORICOIRPF")
        End Get
        Set(value As EntityCollection(Of HIJOSHISTORICOIRPF))
            ' Nothing is ignored, so the existing children collection is kept.
            If value IsNot Nothing Then
                ' Installs the supplied collection for this relationship, which is how
                ' DataContract deserialization restores the children.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HIJOSHISTORICOIRPF)("Model.HIJOSHISTORICOIRPF_FK_02", "HIJOSHISTORICOIRPF", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' This navigation uses relationship FK_01, while the lookup uses FK_02. Each name must match
    ''' the model's association exactly, or the getter throws at run time.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "HISTORICOIRPF_FK_01", "PERSONAS")>
    Public Property PERSONAS() As PERSONAS
        Get
            ' Returns Nothing when the person is not loaded or attached. Whether IDPERSONA holds a
            ' value has no effect on this result.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HISTORICOIRPF_FK_01", "PERSONAS").Value
        End Get
        Set(value As PERSONAS)
            ' Assigning Nothing detaches the person link. The value in IDPERSONA is not changed
            ' here.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HISTORICOIRPF_FK_01", "PERSONAS").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Companion to PERSONAS, hidden from designers. It is serialized as a DataMember so that the
    ''' person link survives a DataContract round trip.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            ' Uses the same relationship and role names as the PERSONAS getter, so both must
            ' change together if the association is renamed.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HISTORICOIRPF_FK_01", "PERSONAS")
        End Get
        Set
            ' Nothing is ignored, so the current reference object is kept.
            If value IsNot Nothing Then
                ' Installs the supplied reference for the person relationship, replacing the
                ' object that PERSONAS reads through.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.HISTORICOIRPF_FK_01", "PERSONAS", value)
            End If
        End Set
    End Property

#End Region

#Region "Añadidos"
    ''' <summary>
    ''' In-memory scratch value only. It has no EdmScalarProperty, so it is never loaded or saved,
    ''' and no DataMember, so DataContract serialization drops it. It raises no change notification,
    ''' and a fresh or re-materialised entity starts at 0.
    ''' </summary>
    Public Property LibreNumerico1() As Double
        Get
            ' Plain field read with no computation and no notification.
            Return _LibreNumerico1
        End Get
        Set(value As Double)
            ' Because nothing is reported, the context never sees this write, and SaveChanges
            ' leaves the row unchanged.
            _LibreNumerico1 = value
        End Set
    End Property
    ''' <summary>
    ''' Carries no NonSerialized attribute, so binary serialization, which the Serializable
    ''' attribute allows, still writes it even though DataContract serialization drops it.
    ''' </summary>
    Private _LibreNumerico1 As Double

    ''' <summary>
    ''' Same as LibreNumerico1: not persisted, not serialized as a data member, and defaults to 0.
    ''' </summary>
    Public Property LibreNumerico2() As Double
        Get
            ' While the entity stays tracked in one context, a later tracking query for the same
            ' row returns this same instance, so the value survives. A new context starts it at 0.
            Return _LibreNumerico2
        End Get
        Set(value As Double)
            ' Plain write. The context is not told, and other properties are not touched.
            _LibreNumerico2 = value
        End Set
    End Property
    ''' <summary>
    ''' Like _LibreNumerico1, it is kept by binary serialization but not by DataContract
    ''' serialization.
    ''' </summary>
    Private _LibreNumerico2 As Double

    ''' <summary>
    ''' Pass-through alias. The change notification carries the column name
    ''' NECEAYUDATERCPERSOMOVILRED, never this alias name. A binding on the alias is therefore not
    ''' refreshed when either name is set. The same holds for every alias in this region.
    ''' </summary>
    Public Overloads Property NECESITAAYUDADETERCERASPERSONASOMOVILIDADREDUCIDA As Boolean
        Get
            ' Reads through the column property, so it always reflects the latest value set under
            ' either name.
            Return NECEAYUDATERCPERSOMOVILRED
        End Get
        Set(value As Boolean)
            ' Writes through the column setter, so the context marks NECEAYUDATERCPERSOMOVILRED as
            ' modified exactly as a direct write would.
            NECEAYUDATERCPERSOMOVILRED = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean alias over PROLONGACTLABORAL. Both sides are Boolean, so no conversion takes place
    ''' and values round-trip exactly.
    ''' </summary>
    Public Overloads Property PROLONGACIONDELAACTIVIDADLABORAL As Boolean
        Get
            ' Returns the current column value, so the alias never holds a stale copy.
            Return PROLONGACTLABORAL
        End Get
        Set(value As Boolean)
            ' Goes through the column setter, so a write raises notifications under the name
            ' PROLONGACTLABORAL.
            PROLONGACTLABORAL = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal-to-Double bridge, which compiles only because Option Strict is Off. Reading converts
    ''' the stored Decimal to Double, so values with more than about 15 significant digits come back
    ''' rounded. For example, 12345678901234567.89 reads as about 1.2345678901234568E+16. Writing
    ''' converts Double to Decimal, which also rounds to about 15 significant digits. NaN,
    ''' infinities and magnitudes above Decimal.MaxValue (about 7.9E+28) throw OverflowException. A
    ''' read followed by a write-back can therefore change the stored amount, and it always raises a
    ''' change notification.
    ''' </summary>
    Public Overloads Property RETRIBUCIONESTOTALESIMPORTEINTEGRO As Double
        Get
            ' Implicit Decimal to Double conversion. A short value survives the trip: a stored
            ' 1234.56 reads as the nearest Double, which displays as 1234.56.
            Return RETRTOTALESIMPORTEINTEGRO
        End Get
        Set(value As Double)
            ' Implicit Double to Decimal conversion that keeps 15 significant digits. For example,
            ' writing 1/3 stores 0.333333333333333, not a longer Decimal.
            RETRTOTALESIMPORTEINTEGRO = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean alias over DATANTERRENDIOBTENCEUOMEL, with no conversion.
    ''' </summary>
    Public Overloads Property DATOSANTERIORESRENDIMIENTOSOBTENIDOSCEUTAOMELILLA As Boolean
        Get
            Return DATANTERRENDIOBTENCEUOMEL
        End Get
        Set(value As Boolean)
            ' Goes through the column setter, so the write is tracked like a direct assignment.
            DATANTERRENDIOBTENCEUOMEL = value
        End Set
    End Property
    ''' <summary>
    ''' Double bridge over PENSCOMPENFAVORCONYUGE, with the same rounding and overflow rules as
    ''' RETRIBUCIONESTOTALESIMPORTEINTEGRO.
    ''' </summary>
    Public Overloads Property PENSIONCOMPENSATORIAAFAVORDELCONYUGE As Double
        Get
            Return PENSCOMPENFAVORCONYUGE
        End Get
        Set(value As Double)
            ' The conversion runs before the column setter, so a value such as 1E+30 throws
            ' OverflowException before any notification is raised, and the stored amount stays as
            ' it was.
            PENSCOMPENFAVORCONYUGE = value
        End Set
    End Property

    ''' <summary>
    ''' Double bridge over ANUALPORALIFAVORHIJOS, with the same rounding and overflow rules.
    ''' </summary>
    Public Overloads Property ANUALIDADESPORALIMENTOSENFAVORDELOSHIJOS As Double
        Get
            Return ANUALPORALIFAVORHIJOS
        End Get
        Set(value As Double)
            ' Goes through the column setter, so every successful write raises notifications for
            ' ANUALPORALIFAVORHIJOS.
            ANUALPORALIFAVORHIJOS = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean alias over RETRIINTEINFER33MIL, with no conversion.
    ''' </summary>
    Public Overloads Property RETRIBUCIONESINTEGRASINFERIORES33MIL As Boolean
        Get
            Return RETRIINTEINFER33MIL
        End Get
        Set(value As Boolean)
            ' Writes through the column setter. No amount property is read or changed.
            RETRIINTEINFER33MIL = value
        End Set
    End Property

    ''' <summary>
    ''' Double bridge over RETRIYASATISCONANTERAREGULAR, with the same rounding and overflow rules
    ''' as RETRIBUCIONESTOTALESIMPORTEINTEGRO.
    ''' </summary>
    Public Overloads Property RETRIBUCIONESYASATISFECHASCONANTERIORIDADALARECULARIZACION As Double
        Get
            ' Converts the stored Decimal to Double on each read. Nothing is cached, so the result
            ' follows any later write to the column.
            Return RETRIYASATISCONANTERAREGULAR
        End Get
        Set(value As Double)
            ' A write converts the Double to a Decimal before calling the column setter, so NaN
            ' throws there and the column keeps its old value.
            RETRIYASATISCONANTERAREGULAR = value
        End Set
    End Property
    ''' <summary>
    ''' Double bridge over RETEINGRACUENTAPRACTANTAREG, with the same conversion rules.
    ''' </summary>
    Public Overloads Property RETENCIONESEINGRESOSACUENTAYAPRACTICADOSCONANTAREGULA As Double
        Get
            Return RETEINGRACUENTAPRACTANTAREG
        End Get
        Set(value As Double)
            ' For example, writing 0.1 stores exactly 0.1, because the 15-digit rounding removes
            ' the binary error of the Double.
            RETEINGRACUENTAPRACTANTAREG = value
        End Set
    End Property
    ''' <summary>
    ''' Double bridge over RETRIANUALCONSICONANTREG, with the same conversion rules.
    ''' </summary>
    Public Overloads Property RETRIBUCIONESANUALESCONSIDERADASCONANTERIORIDADREGULARIZACION As Double
        Get
            Return RETRIANUALCONSICONANTREG
        End Get
        Set(value As Double)
            ' A successful write always passes through the column setter, so it always raises
            ' notifications for RETRIANUALCONSICONANTREG.
            RETRIANUALCONSICONANTREG = value
        End Set
    End Property
    ''' <summary>
    ''' Double bridge over IMPANURETEINGRACUENDETANTREG, with the same conversion rules.
    ''' </summary>
    Public Overloads Property IMPORTEANUALDELASRETENCIONESEINGRESOSACUENTADETERMINADASANTESREG As Double
        Get
            Return IMPANURETEINGRACUENDETANTREG
        End Get
        Set(value As Double)
            ' A value above Decimal.MaxValue throws OverflowException before the column is
            ' changed.
            IMPANURETEINGRACUENDETANTREG = value
        End Set
    End Property
    ''' <summary>
    ''' Boolean alias over RENDANTFUERONCEUOMEL, with no conversion.
    ''' </summary>
    Public Overloads Property LOSRENDIMIENTOSANTERIORESFUERONENCEUTAOMELILLA As Boolean
        Get
            Return RENDANTFUERONCEUOMEL
        End Get
        Set(value As Boolean)
            ' Writes through the column setter, so the flag is tracked as modified.
            RENDANTFUERONCEUOMEL = value
        End Set
    End Property
    ''' <summary>
    ''' Double bridge over BASECALCTIPRETDETANTREGULAR. Reading and then writing back can round the
    ''' stored Decimal.
    ''' </summary>
    Public Overloads Property BASEPARACALCULARELTIPORETENCIONDETERMINADOANTESREGULARIZACION As Double
        Get
            ' For example, a stored 0.1 reads as the Double 0.1. Writing that value back stores
            ' 0.1 again, while a value with 20 significant digits comes back shortened to 15.
            Return BASECALCTIPRETDETANTREGULAR
        End Get
        Set(value As Double)
            ' Goes through the column setter, so a write-back raises notifications even when the
            ' rounded value equals the stored one.
            BASECALCTIPRETDETANTREGULAR = value
        End Set
    End Property
    ''' <summary>
    ''' Double bridge over MINPERSYFAMCALCRETANTREGU, with the same conversion rules.
    ''' </summary>
    Public Overloads Property MINIMOPERSONALYFAMILIARPARACALCULARRETENCIONANTESREGULARIZACION As Double
        Get
            Return MINPERSYFAMCALCRETANTREGU
        End Get
        Set(value As Double)
            ' Conversion happens before the column setter, so an overflowing value leaves
            ' MINPERSYFAMCALCRETANTREGU unchanged.
            MINPERSYFAMCALCRETANTREGU = value
        End Set
    End Property
    ''' <summary>
    ''' Double bridge over TIPRETENCALCANTREGU. A rate stored with more than about 15 significant
    ''' digits does not survive a round trip.
    ''' </summary>
    Public Overloads Property TIPODERETENCIONCALCULADOANTESREGULARIZACION As Double
        Get
            ' Converts the stored rate to Double on each read. Short rates such as 15.5 come back
            ' unchanged.
            Return TIPRETENCALCANTREGU
        End Get
        Set(value As Double)
            ' Writes the rate through the column setter after the Double to Decimal conversion.
            TIPRETENCALCANTREGU = value
        End Set
    End Property
    ''' <summary>
    ''' Boolean alias over ANTREGSEAPLMINORPAGPRESVIV, with no conversion.
    ''' </summary>
    Public Overloads Property ANTESDELAREGSEAPLICOMINORACIONPORPAGOSDEPRESTAMOSVIVIENDA As Boolean
        Get
            Return ANTREGSEAPLMINORPAGPRESVIV
        End Get
        Set(value As Boolean)
            ANTREGSEAPLMINORPAGPRESVIV = value
        End Set
    End Property
    ''' <summary>
    ''' Double bridge over IMPMINPAGPRESTVIVANTREG, with the same conversion rules. It is not tied
    ''' to the ANTESDELAREGSEAPLICOMINORACIONPORPAGOSDEPRESTAMOSVIVIENDA flag.
    ''' </summary>
    Public Overloads Property IMPORTEMINORACIONPORPAGOSPRESTAMOSPARALAVIVIENDAANTESREG As Double
        Get
            Return IMPMINPAGPRESTVIVANTREG
        End Get
        Set(value As Double)
            ' Goes through the column setter, so the amount is tracked as modified after a
            ' successful write.
            IMPMINPAGPRESTVIVANTREG = value
        End Set
    End Property
    ''' <summary>
    ''' Double bridge over MINPERSYFAMCALCRETEN. Writing NaN or an infinity throws
    ''' OverflowException.
    ''' </summary>
    Public Overloads Property MINIMOPERSONALYFAMILIARPARACALCULARRETENCION As Double
        Get
            ' Converts the stored minimum to Double on each read, with no caching.
            Return MINPERSYFAMCALCRETEN
        End Get
        Set(value As Double)
            ' A successful write passes through the column setter and raises notifications for
            ' MINPERSYFAMCALCRETEN.
            MINPERSYFAMCALCRETEN = value
        End Set
    End Property
    ''' <summary>
    ''' Boolean alias over MINPAGPRESTVIVHA, with no conversion.
    ''' </summary>
    Public Overloads Property MINORACIONPORPAGOSPRESTAMOSVIVIENDAHABITUAL As Boolean
        Get
            Return MINPAGPRESTVIVHA
        End Get
        Set(value As Boolean)
            ' Writes through the column setter, so the flag is tracked and saved like a direct
            ' assignment.
            MINPAGPRESTVIVHA = value
        End Set
    End Property

#End Region

End Class
