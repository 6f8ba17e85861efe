' Defines one Entity Framework entity row of type Model.SITUACIONACTUALIRPF. It holds nullable
' year, date and ID columns, non-nullable Integer IDs and Boolean flags, and Decimal amounts and
' rates. Every mapped scalar setter runs ReportPropertyChanging, then
' StructuralObject.SetValidValue, then ReportPropertyChanged, so an attached ObjectContext can
' record the old value and mark the column modified. Four single-valued links to ENUMERACIONES and
' one PERSONAS collection are read and written through the RelationshipManager, addressed by
' relationship name and role strings. The closing region adds unmapped aliases with longer names
' over some mapped properties, several of them converting between Double and Decimal.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' Serializable permits runtime serialization. EdmEntityType binds the class to the conceptual
''' entity Model.SITUACIONACTUALIRPF, and EF matches the mapped properties below to that type by
''' name. DataContract with IsReference:=True makes DataContractSerializer write each object once
''' and refer back to it afterwards, so the links to ENUMERACIONES and PERSONAS can form cycles
''' without looping forever.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="Model", Name:="SITUACIONACTUALIRPF")>
<DataContract(IsReference:=True)>
Public Class SITUACIONACTUALIRPF
    Inherits EntityObject

    ''' <summary>
    ''' Backing field for the entity key. Its setter is the only scalar setter that skips the
    ''' notifications when the new value equals the stored one.
    ''' </summary>
    Private _IDSITUACIONACTUALIRPF As Integer
    ''' <summary>
    ''' ANNO, FECHACALCULO, IDDISCAPACIDAD and IDCONTRATOORELACION are Nullable(Of ...), so a
    ''' missing value stays Nothing instead of reading as 0 or DateTime.MinValue. The factory method
    ''' never sets them, so they start as Nothing there.
    ''' </summary>
    Private _ANNO As Nullable(Of Integer)
    Private _FECHACALCULO As Nullable(Of DateTime)
    Private _IDDISCAPACIDAD As Nullable(Of Integer)
    Private _NECEAYUDATERCPERSOMOVILRED As Boolean
    Private _IDSITUACIONFAMILIAR As Integer
    ''' <summary>
    ''' The only reference-typed scalar column. It can hold Nothing because its setter passes True
    ''' as the nullability argument to SetValidValue.
    ''' </summary>
    Private _NIFCONYUGE As String
    Private _IDSITUACIONLABORAL As Integer
    Private _IDCONTRATOORELACION As Nullable(Of Integer)
    Private _MOVILIDADGEOGRAFICA As Boolean
    Private _PROLONGACTLABORAL As Boolean
    ''' <summary>
    ''' Amounts and rates are kept as Decimal. Several of them are also exposed as Double by aliases
    ''' in the closing region, and those aliases round values on the way in and out.
    ''' </summary>
    Private _RETRTOTALESIMPORTEINTEGRO As Decimal
    Private _REDUCCIONESPORIRREGULARIDAD182 As Decimal
    Private _REDUCCIONESPORIRREGULARIDAD183 As Decimal
    Private _GASTOSDEDUCIBLES As Decimal
    Private _DATANTERRENDIOBTENCEUOMEL As Boolean
    Private _PENSCOMPENFAVORCONYUGE As Decimal
    Private _ANUALPORALIFAVORHIJOS As Decimal
    Private _RETRIINTEINFER33MIL As Boolean
    ''' <summary>
    ''' Eleven separate flags. No code in this class relates one to another, and each is stored and
    ''' tracked on its own.
    ''' </summary>
    Private _CAUSAREGULARIZACION1 As Boolean
    Private _CAUSAREGULARIZACION2 As Boolean
    Private _CAUSAREGULARIZACION3 As Boolean
    Private _CAUSAREGULARIZACION4 As Boolean
    Private _CAUSAREGULARIZACION5 As Boolean
    Private _CAUSAREGULARIZACION6 As Boolean
    Private _CAUSAREGULARIZACION7 As Boolean
    Private _CAUSAREGULARIZACION8 As Boolean
    Private _CAUSAREGULARIZACION9 As Boolean
    Private _CAUSAREGULARIZACION10 As Boolean
    Private _CAUSAREGULARIZACION11 As Boolean
    Private _RETRIYASATISCONANTERAREGULAR As Decimal
    Private _RETEINGRACUENTAPRACTANTAREG As Decimal
    Private _RETRIANUALCONSICONANTREG As Decimal
    Private _IMPANURETEINGRACUENDETANTREG As Decimal
    Private _RENDANTFUERONCEUOMEL As Boolean
    Private _BASECALCTIPRETDETANTREGULAR As Decimal
    Private _MINPERSYFAMCALCRETANTREGU As Decimal
    Private _TIPRETENCALCANTREGU As Decimal
    Private _ANTREGSEAPLMINORPAGPRESVIV As Boolean
    Private _IMPMINPAGPRESTVIVANTREG As Decimal
    ''' <summary>
    ''' Of this field and the ones after it, only MINPERSYFAMCALCRETEN and MINPAGPRESTVIVHA have
    ''' aliases in the closing region. Code that needs the others uses the mapped names directly.
    ''' </summary>
    Private _BASECALCULOTIPORETENCION As Decimal
    Private _MINPERSYFAMCALCRETEN As Decimal
    Private _DEDUCCIONART80BISLIRPF As Decimal
    Private _MINPAGPRESTVIVHA As Boolean
    Private _TIPODERETENCIONCALCULADO As Decimal
    Private _IMPORTEANUALRETENCIONES As Decimal
    ''' <summary>
    ''' CONSERVATIPO, SOLICITATIPO and TIPOSOLICITADO are plain stored values. No code in this class
    ''' derives TIPODERETENCIONAAPLICAR from them or from TIPODERETENCIONCALCULADO.
    ''' </summary>
    Private _CONSERVATIPO As Boolean
    Private _TIPODERETENCIONAAPLICAR As Decimal
    Private _SOLICITATIPO As Boolean
    Private _TIPOSOLICITADO As Decimal

    ''' <summary>
    ''' Leaves every field at its default: 0, False or Nothing. Entity Framework materialization and
    ''' the serializers create the object through this parameterless constructor before they fill
    ''' its properties, so it must stay public and take no arguments.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Builds a detached entity from one argument per non-nullable property. Each value goes
    ''' through its public setter, so SetValidValue and the notifications run just as they do for
    ''' later changes. The five nullable properties (ANNO, FECHACALCULO, IDDISCAPACIDAD, NIFCONYUGE,
    ''' IDCONTRATOORELACION) are not parameters and stay Nothing. No relationship is set, so the
    ''' four ENUMERACIONES navigations return Nothing and PERSONAS is empty until related entities
    ''' are attached.
    ''' </summary>
    Public Overloads Shared Function CreateSITUACIONACTUALIRPF(iDSITUACIONACTUALIRPF As Integer, nECEAYUDATERCPERSOMOVILRED As Boolean, iDSITUACIONFAMILIAR As Integer, iDSITUACIONLABORAL As Integer, mOVILIDADGEOGRAFICA As Boolean, pROLONGACTLABORAL As Boolean, rETRTOTALESIMPORTEINTEGRO As Decimal, rEDUCCIONESPORIRREGULARIDAD182 As Decimal, rEDUCCIONESPORIRREGULARIDAD183 As Decimal, gASTOSDEDUCIBLES As Decimal, dATANTERRENDIOBTENCEUOMEL As Boolean, pENSCOMPENFAVORCONYUGE As Decimal, aNUALPORALIFAVORHIJOS As Decimal, rETRIINTEINFER33MIL As Boolean, cAUSAREGULARIZACION1 As Boolean, cAUSAREGULARIZACION2 As Boolean, cAUSAREGULARIZACION3 As Boolean, cAUSAREGULARIZACION4 As Boolean, cAUSAREGULARIZACION5 As Boolean, cAUSAREGULARIZACION6 As Boolean, cAUSAREGULARIZACION7 As Boolean, cAUSAREGULARIZACION8 As Boolean, cAUSAREGULARIZACION9 As Boolean, cAUSAREGULARIZACION10 As Boolean, cAUSAREGULARIZACION11 As Boolean, rETRIYASATISCONANTERAREGULAR As Decimal, rETEINGRACUENTAPRACTANTAREG As Decimal, rETRIANUALCONSICONANTREG As Decimal, iMPANURETEINGRACUENDETANTREG As Decimal, rENDANTFUERONCEUOMEL As Boolean, bASECALCTIPRETDETANTREGULAR As Decimal, mINPERSYFAMCALCRETANTREGU As Decimal, tIPRETENCALCANTREGU As Decimal, aNTREGSEAPLMINORPAGPRESVIV As Boolean, iMPMINPAGPRESTVIVANTREG As Decimal, bASECALCULOTIPORETENCION As Decimal, mINPERSYFAMCALCRETEN As Decimal, dEDUCCIONART80BISLIRPF As Decimal, mINPAGPRESTVIVHA As Boolean, tIPODERETENCIONCALCULADO As Decimal, iMPORTEANUALRETENCIONES As Decimal, cONSERVATIPO As Boolean, tIPODERETENCIONAAPLICAR As Decimal, sOLICITATIPO As Boolean, tIPOSOLICITADO As Decimal) As SITUACIONACTUALIRPF
        ' The new object is not attached to any context yet. The notifications raised by the
        ' assignments below reach no change tracker; they only update fields.
        Dim entidad As New SITUACIONACTUALIRPF()
        ' The key is assigned first. The field of a new object is already 0, so passing 0 here
        ' meets the setter's equality guard: no notification is raised and the field stays 0.
        ' Passing 42 runs the full report sequence and stores 42.
        entidad.IDSITUACIONACTUALIRPF = iDSITUACIONACTUALIRPF
        entidad.NECEAYUDATERCPERSOMOVILRED = nECEAYUDATERCPERSOMOVILRED
        entidad.IDSITUACIONFAMILIAR = iDSITUACIONFAMILIAR
        entidad.IDSITUACIONLABORAL = iDSITUACIONLABORAL
        entidad.MOVILIDADGEOGRAFICA = mOVILIDADGEOGRAFICA
        entidad.PROLONGACTLABORAL = pROLONGACTLABORAL
        entidad.RETRTOTALESIMPORTEINTEGRO = rETRTOTALESIMPORTEINTEGRO
        entidad.REDUCCIONESPORIRREGULARIDAD182 = rEDUCCIONESPORIRREGULARIDAD182
        entidad.REDUCCIONESPORIRREGULARIDAD183 = rEDUCCIONESPORIRREGULARIDAD183
        entidad.GASTOSDEDUCIBLES = gASTOSDEDUCIBLES
        entidad.DATANTERRENDIOBTENCEUOMEL = dATANTERRENDIOBTENCEUOMEL
        entidad.PENSCOMPENFAVORCONYUGE = pENSCOMPENFAVORCONYUGE
        entidad.ANUALPORALIFAVORHIJOS = aNUALPORALIFAVORHIJOS
        entidad.RETRIINTEINFER33MIL = rETRIINTEINFER33MIL
        entidad.CAUSAREGULARIZACION1 = cAUSAREGULARIZACION1
        entidad.CAUSAREGULARIZACION2 = cAUSAREGULARIZACION2
        entidad.CAUSAREGULARIZACION3 = cAUSAREGULARIZACION3
        entidad.CAUSAREGULARIZACION4 = cAUSAREGULARIZACION4
        entidad.CAUSAREGULARIZACION5 = cAUSAREGULARIZACION5
        entidad.CAUSAREGULARIZACION6 = cAUSAREGULARIZACION6
        entidad.CAUSAREGULARIZACION7 = cAUSAREGULARIZACION7
        entidad.CAUSAREGULARIZACION8 = cAUSAREGULARIZACION8
        entidad.CAUSAREGULARIZACION9 = cAUSAREGULARIZACION9
        entidad.CAUSAREGULARIZACION10 = cAUSAREGULARIZACION10
        entidad.CAUSAREGULARIZACION11 = cAUSAREGULARIZACION11
        entidad.RETRIYASATISCONANTERAREGULAR = rETRIYASATISCONANTERAREGULAR
        entidad.RETEINGRACUENTAPRACTANTAREG = rETEINGRACUENTAPRACTANTAREG
        entidad.RETRIANUALCONSICONANTREG = rETRIANUALCONSICONANTREG
        entidad.IMPANURETEINGRACUENDETANTREG = iMPANURETEINGRACUENDETANTREG
        entidad.RENDANTFUERONCEUOMEL = rENDANTFUERONCEUOMEL
        entidad.BASECALCTIPRETDETANTREGULAR = bASECALCTIPRETDETANTREGULAR
        entidad.MINPERSYFAMCALCRETANTREGU = mINPERSYFAMCALCRETANTREGU
        entidad.TIPRETENCALCANTREGU = tIPRETENCALCANTREGU
        entidad.ANTREGSEAPLMINORPAGPRESVIV = aNTREGSEAPLMINORPAGPRESVIV
        entidad.IMPMINPAGPRESTVIVANTREG = iMPMINPAGPRESTVIVANTREG
        entidad.BASECALCULOTIPORETENCION = bASECALCULOTIPORETENCION
        entidad.MINPERSYFAMCALCRETEN = mINPERSYFAMCALCRETEN
        entidad.DEDUCCIONART80BISLIRPF = dEDUCCIONART80BISLIRPF
        entidad.MINPAGPRESTVIVHA = mINPAGPRESTVIVHA
        entidad.TIPODERETENCIONCALCULADO = tIPODERETENCIONCALCULADO
        entidad.IMPORTEANUALRETENCIONES = iMPORTEANUALRETENCIONES
        entidad.CONSERVATIPO = cONSERVATIPO
        entidad.TIPODERETENCIONAAPLICAR = tIPODERETENCIONAAPLICAR
        entidad.SOLICITATIPO = sOLICITATIPO
        entidad.TIPOSOLICITADO = tIPOSOLICITADO
        ' The entity returned is only in memory. It is inserted only after the caller adds it to
        ' an ObjectContext and saves changes.
        Return entidad
    End Function

    ''' <summary>
    ''' EntityKeyProperty:=True makes this the identity EF uses for the entity key.
    ''' IsNullable:=False matches the non-nullable Integer storage.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property IDSITUACIONACTUALIRPF As Integer
        Get
            Return _IDSITUACIONACTUALIRPF
        End Get
        Set(value As Integer)
            ' This is the only scalar setter that returns early when the value is unchanged:
            ' writing 5 over 5 raises nothing, while 5 to 7 runs all three steps. Entity Framework
            ' rejects a real key change on an entity it is already tracking, so this guard is also
            ' what lets callers reassign the same key without error.
            If Not (_IDSITUACIONACTUALIRPF = value) Then
                ' Changing must come before the assignment so the tracker can save the old value,
                ' and Changed must come after it to record the modification and raise
                ' PropertyChanged. If the order were reversed, the new value would be saved as the
                ' original.
                ReportPropertyChanging("IDSITUACIONACTUALIRPF")
                ' For a non-nullable value type, SetValidValue just returns the value it is given.
                ' The property name string is used only when SetValidValue reports an error.
                _IDSITUACIONACTUALIRPF = StructuralObject.SetValidValue(value, "IDSITUACIONACTUALIRPF")
                ReportPropertyChanged("IDSITUACIONACTUALIRPF")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ANNO As Nullable(Of Integer)
        Get
            Return _ANNO
        End Get
        Set(value As Nullable(Of Integer))
            ' Neither this setter nor any later scalar setter has an equality guard. Writing the
            ' value already stored still raises both notifications, so the tracker is told ANNO
            ' changed even when it did not.
            ReportPropertyChanging("ANNO")
            ' Nothing is accepted here: the Nullable overload of SetValidValue passes it through,
            ' leaving ANNO without a year.
            _ANNO = StructuralObject.SetValidValue(value, "ANNO")
            ReportPropertyChanged("ANNO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHACALCULO As Nullable(Of DateTime)
        Get
            Return _FECHACALCULO
        End Get
        Set(value As Nullable(Of DateTime))
            ' FECHACALCULO is only stored. No code in this class stamps it, so it holds whatever
            ' the caller assigns, or Nothing.
            ReportPropertyChanging("FECHACALCULO")
            _FECHACALCULO = StructuralObject.SetValidValue(value, "FECHACALCULO")
            ReportPropertyChanged("FECHACALCULO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDDISCAPACIDAD As Nullable(Of Integer)
        Get
            Return _IDDISCAPACIDAD
        End Get
        Set(value As Nullable(Of Integer))
            ' Nothing and 0 are different values for this nullable ID. Nothing means no value is
            ' recorded; 0 is stored as an ordinary number.
            ReportPropertyChanging("IDDISCAPACIDAD")
            _IDDISCAPACIDAD = StructuralObject.SetValidValue(value, "IDDISCAPACIDAD")
            ReportPropertyChanged("IDDISCAPACIDAD")
        End Set
    End Property

    ''' <summary>
    ''' A non-nullable Boolean has no third state, so a flag that was never assigned reads False,
    ''' including on an entity created with New().
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property NECEAYUDATERCPERSOMOVILRED As Boolean
        Get
            Return _NECEAYUDATERCPERSOMOVILRED
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("NECEAYUDATERCPERSOMOVILRED")
            _NECEAYUDATERCPERSOMOVILRED = StructuralObject.SetValidValue(value, "NECEAYUDATERCPERSOMOVILRED")
            ReportPropertyChanged("NECEAYUDATERCPERSOMOVILRED")
        End Set
    End Property

    ''' <summary>
    ''' IDSITUACIONFAMILIAR and IDSITUACIONLABORAL are plain Integers. An entity made with New()
    ''' that never had them set holds 0, and no Nothing state marks the value as absent.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property IDSITUACIONFAMILIAR As Integer
        Get
            Return _IDSITUACIONFAMILIAR
        End Get
        Set(value As Integer)
            ReportPropertyChanging("IDSITUACIONFAMILIAR")
            _IDSITUACIONFAMILIAR = StructuralObject.SetValidValue(value, "IDSITUACIONFAMILIAR")
            ReportPropertyChanged("IDSITUACIONFAMILIAR")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NIFCONYUGE As String
        Get
            Return _NIFCONYUGE
        End Get
        Set(value As String)
            ReportPropertyChanging("NIFCONYUGE")
            ' The True argument tells SetValidValue that Nothing is allowed. With False, a Nothing
            ' value would throw ConstraintException before the field changed. No length or format
            ' check is applied to the string here.
            _NIFCONYUGE = StructuralObject.SetValidValue(value, True, "NIFCONYUGE")
            ReportPropertyChanged("NIFCONYUGE")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property IDSITUACIONLABORAL As Integer
        Get
            Return _IDSITUACIONLABORAL
        End Get
        Set(value As Integer)
            ReportPropertyChanging("IDSITUACIONLABORAL")
            _IDSITUACIONLABORAL = StructuralObject.SetValidValue(value, "IDSITUACIONLABORAL")
            ReportPropertyChanged("IDSITUACIONLABORAL")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDCONTRATOORELACION As Nullable(Of Integer)
        Get
            Return _IDCONTRATOORELACION
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDCONTRATOORELACION")
            _IDCONTRATOORELACION = StructuralObject.SetValidValue(value, "IDCONTRATOORELACION")
            ReportPropertyChanged("IDCONTRATOORELACION")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property MOVILIDADGEOGRAFICA As Boolean
        Get
            Return _MOVILIDADGEOGRAFICA
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("MOVILIDADGEOGRAFICA")
            _MOVILIDADGEOGRAFICA = StructuralObject.SetValidValue(value, "MOVILIDADGEOGRAFICA")
            ReportPropertyChanged("MOVILIDADGEOGRAFICA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property PROLONGACTLABORAL As Boolean
        Get
            Return _PROLONGACTLABORAL
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("PROLONGACTLABORAL")
            _PROLONGACTLABORAL = StructuralObject.SetValidValue(value, "PROLONGACTLABORAL")
            ReportPropertyChanged("PROLONGACTLABORAL")
        End Set
    End Property

    ''' <summary>
    ''' Decimal amounts are stored exactly as given. The setter performs no rounding, sign check or
    ''' range check, so negative or oversized values are accepted at this level.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RETRTOTALESIMPORTEINTEGRO As Decimal
        Get
            Return _RETRTOTALESIMPORTEINTEGRO
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("RETRTOTALESIMPORTEINTEGRO")
            _RETRTOTALESIMPORTEINTEGRO = StructuralObject.SetValidValue(value, "RETRTOTALESIMPORTEINTEGRO")
            ReportPropertyChanged("RETRTOTALESIMPORTEINTEGRO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property REDUCCIONESPORIRREGULARIDAD182 As Decimal
        Get
            Return _REDUCCIONESPORIRREGULARIDAD182
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("REDUCCIONESPORIRREGULARIDAD182")
            _REDUCCIONESPORIRREGULARIDAD182 = StructuralObject.SetValidValue(value, "REDUCCIONESPORIRREGULARIDAD182")
            ReportPropertyChanged("REDUCCIONESPORIRREGULARIDAD182")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property REDUCCIONESPORIRREGULARIDAD183 As Decimal
        Get
            Return _REDUCCIONESPORIRREGULARIDAD183
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("REDUCCIONESPORIRREGULARIDAD183")
            _REDUCCIONESPORIRREGULARIDAD183 = StructuralObject.SetValidValue(value, "REDUCCIONESPORIRREGULARIDAD183")
            ReportPropertyChanged("REDUCCIONESPORIRREGULARIDAD183")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property GASTOSDEDUCIBLES As Decimal
        Get
            Return _GASTOSDEDUCIBLES
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("GASTOSDEDUCIBLES")
            _GASTOSDEDUCIBLES = StructuralObject.SetValidValue(value, "GASTOSDEDUCIBLES")
            ReportPropertyChanged("GASTOSDEDUCIBLES")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DATANTERRENDIOBTENCEUOMEL As Boolean
        Get
            Return _DATANTERRENDIOBTENCEUOMEL
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("DATANTERRENDIOBTENCEUOMEL")
            _DATANTERRENDIOBTENCEUOMEL = StructuralObject.SetValidValue(value, "DATANTERRENDIOBTENCEUOMEL")
            ReportPropertyChanged("DATANTERRENDIOBTENCEUOMEL")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property PENSCOMPENFAVORCONYUGE As Decimal
        Get
            Return _PENSCOMPENFAVORCONYUGE
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("PENSCOMPENFAVORCONYUGE")
            _PENSCOMPENFAVORCONYUGE = StructuralObject.SetValidValue(value, "PENSCOMPENFAVORCONYUGE")
            ReportPropertyChanged("PENSCOMPENFAVORCONYUGE")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ANUALPORALIFAVORHIJOS As Decimal
        Get
            Return _ANUALPORALIFAVORHIJOS
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("ANUALPORALIFAVORHIJOS")
            _ANUALPORALIFAVORHIJOS = StructuralObject.SetValidValue(value, "ANUALPORALIFAVORHIJOS")
            ReportPropertyChanged("ANUALPORALIFAVORHIJOS")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RETRIINTEINFER33MIL As Boolean
        Get
            Return _RETRIINTEINFER33MIL
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("RETRIINTEINFER33MIL")
            _RETRIINTEINFER33MIL = StructuralObject.SetValidValue(value, "RETRIINTEINFER33MIL")
            ReportPropertyChanged("RETRIINTEINFER33MIL")
        End Set
    End Property

    ''' <summary>
    ''' The CAUSAREGULARIZACION1 to 11 setters differ only in their name string. When adding or
    ''' renaming one, the string passed to both Report calls and to SetValidValue must match the
    ''' mapped property name exactly, because the tracker looks the member up by that string.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION1 As Boolean
        Get
            Return _CAUSAREGULARIZACION1
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CAUSAREGULARIZACION1")
            _CAUSAREGULARIZACION1 = StructuralObject.SetValidValue(value, "CAUSAREGULARIZACION1")
            ReportPropertyChanged("CAUSAREGULARIZACION1")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION2 As Boolean
        Get
            Return _CAUSAREGULARIZACION2
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CAUSAREGULARIZACION2")
            _CAUSAREGULARIZACION2 = StructuralObject.SetValidValue(value, "CAUSAREGULARIZACION2")
            ReportPropertyChanged("CAUSAREGULARIZACION2")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION3 As Boolean
        Get
            Return _CAUSAREGULARIZACION3
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CAUSAREGULARIZACION3")
            _CAUSAREGULARIZACION3 = StructuralObject.SetValidValue(value, "CAUSAREGULARIZACION3")
            ReportPropertyChanged("CAUSAREGULARIZACION3")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION4 As Boolean
        Get
            Return _CAUSAREGULARIZACION4
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CAUSAREGULARIZACION4")
            _CAUSAREGULARIZACION4 = StructuralObject.SetValidValue(value, "CAUSAREGULARIZACION4")
            ReportPropertyChanged("CAUSAREGULARIZACION4")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION5 As Boolean
        Get
            Return _CAUSAREGULARIZACION5
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CAUSAREGULARIZACION5")
            _CAUSAREGULARIZACION5 = StructuralObject.SetValidValue(value, "CAUSAREGULARIZACION5")
            ReportPropertyChanged("CAUSAREGULARIZACION5")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION6 As Boolean
        Get
            Return _CAUSAREGULARIZACION6
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CAUSAREGULARIZACION6")
            _CAUSAREGULARIZACION6 = StructuralObject.SetValidValue(value, "CAUSAREGULARIZACION6")
            ReportPropertyChanged("CAUSAREGULARIZACION6")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION7 As Boolean
        Get
            Return _CAUSAREGULARIZACION7
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CAUSAREGULARIZACION7")
            _CAUSAREGULARIZACION7 = StructuralObject.SetValidValue(value, "CAUSAREGULARIZACION7")
            ReportPropertyChanged("CAUSAREGULARIZACION7")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION8 As Boolean
        Get
            Return _CAUSAREGULARIZACION8
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CAUSAREGULARIZACION8")
            _CAUSAREGULARIZACION8 = StructuralObject.SetValidValue(value, "CAUSAREGULARIZACION8")
            ReportPropertyChanged("CAUSAREGULARIZACION8")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION9 As Boolean
        Get
            Return _CAUSAREGULARIZACION9
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CAUSAREGULARIZACION9")
            _CAUSAREGULARIZACION9 = StructuralObject.SetValidValue(value, "CAUSAREGULARIZACION9")
            ReportPropertyChanged("CAUSAREGULARIZACION9")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION10 As Boolean
        Get
            Return _CAUSAREGULARIZACION10
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CAUSAREGULARIZACION10")
            _CAUSAREGULARIZACION10 = StructuralObject.SetValidValue(value, "CAUSAREGULARIZACION10")
            ReportPropertyChanged("CAUSAREGULARIZACION10")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CAUSAREGULARIZACION11 As Boolean
        Get
            Return _CAUSAREGULARIZACION11
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CAUSAREGULARIZACION11")
            _CAUSAREGULARIZACION11 = StructuralObject.SetValidValue(value, "CAUSAREGULARIZACION11")
            ReportPropertyChanged("CAUSAREGULARIZACION11")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RETRIYASATISCONANTERAREGULAR As Decimal
        Get
            Return _RETRIYASATISCONANTERAREGULAR
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("RETRIYASATISCONANTERAREGULAR")
            _RETRIYASATISCONANTERAREGULAR = StructuralObject.SetValidValue(value, "RETRIYASATISCONANTERAREGULAR")
            ReportPropertyChanged("RETRIYASATISCONANTERAREGULAR")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RETEINGRACUENTAPRACTANTAREG As Decimal
        Get
            Return _RETEINGRACUENTAPRACTANTAREG
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("RETEINGRACUENTAPRACTANTAREG")
            _RETEINGRACUENTAPRACTANTAREG = StructuralObject.SetValidValue(value, "RETEINGRACUENTAPRACTANTAREG")
            ReportPropertyChanged("RETEINGRACUENTAPRACTANTAREG")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RETRIANUALCONSICONANTREG As Decimal
        Get
            Return _RETRIANUALCONSICONANTREG
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("RETRIANUALCONSICONANTREG")
            _RETRIANUALCONSICONANTREG = StructuralObject.SetValidValue(value, "RETRIANUALCONSICONANTREG")
            ReportPropertyChanged("RETRIANUALCONSICONANTREG")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property IMPANURETEINGRACUENDETANTREG As Decimal
        Get
            Return _IMPANURETEINGRACUENDETANTREG
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("IMPANURETEINGRACUENDETANTREG")
            _IMPANURETEINGRACUENDETANTREG = StructuralObject.SetValidValue(value, "IMPANURETEINGRACUENDETANTREG")
            ReportPropertyChanged("IMPANURETEINGRACUENDETANTREG")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RENDANTFUERONCEUOMEL As Boolean
        Get
            Return _RENDANTFUERONCEUOMEL
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("RENDANTFUERONCEUOMEL")
            _RENDANTFUERONCEUOMEL = StructuralObject.SetValidValue(value, "RENDANTFUERONCEUOMEL")
            ReportPropertyChanged("RENDANTFUERONCEUOMEL")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property BASECALCTIPRETDETANTREGULAR As Decimal
        Get
            Return _BASECALCTIPRETDETANTREGULAR
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("BASECALCTIPRETDETANTREGULAR")
            _BASECALCTIPRETDETANTREGULAR = StructuralObject.SetValidValue(value, "BASECALCTIPRETDETANTREGULAR")
            ReportPropertyChanged("BASECALCTIPRETDETANTREGULAR")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property MINPERSYFAMCALCRETANTREGU As Decimal
        Get
            Return _MINPERSYFAMCALCRETANTREGU
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("MINPERSYFAMCALCRETANTREGU")
            _MINPERSYFAMCALCRETANTREGU = StructuralObject.SetValidValue(value, "MINPERSYFAMCALCRETANTREGU")
            ReportPropertyChanged("MINPERSYFAMCALCRETANTREGU")
        End Set
    End Property

    ''' <summary>
    ''' Rates are held as Decimal with no scale imposed. Whether 15 or 0.15 is stored depends
    ''' entirely on the caller, and this class never converts between the two.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property TIPRETENCALCANTREGU As Decimal
        Get
            Return _TIPRETENCALCANTREGU
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("TIPRETENCALCANTREGU")
            _TIPRETENCALCANTREGU = StructuralObject.SetValidValue(value, "TIPRETENCALCANTREGU")
            ReportPropertyChanged("TIPRETENCALCANTREGU")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ANTREGSEAPLMINORPAGPRESVIV As Boolean
        Get
            Return _ANTREGSEAPLMINORPAGPRESVIV
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ANTREGSEAPLMINORPAGPRESVIV")
            _ANTREGSEAPLMINORPAGPRESVIV = StructuralObject.SetValidValue(value, "ANTREGSEAPLMINORPAGPRESVIV")
            ReportPropertyChanged("ANTREGSEAPLMINORPAGPRESVIV")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property IMPMINPAGPRESTVIVANTREG As Decimal
        Get
            Return _IMPMINPAGPRESTVIVANTREG
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("IMPMINPAGPRESTVIVANTREG")
            _IMPMINPAGPRESTVIVANTREG = StructuralObject.SetValidValue(value, "IMPMINPAGPRESTVIVANTREG")
            ReportPropertyChanged("IMPMINPAGPRESTVIVANTREG")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property BASECALCULOTIPORETENCION As Decimal
        Get
            Return _BASECALCULOTIPORETENCION
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("BASECALCULOTIPORETENCION")
            _BASECALCULOTIPORETENCION = StructuralObject.SetValidValue(value, "BASECALCULOTIPORETENCION")
            ReportPropertyChanged("BASECALCULOTIPORETENCION")
        End Set
    End Property

    ''' <summary>
    ''' MINPERSYFAMCALCRETEN and MINPERSYFAMCALCRETANTREGU are separate columns. Writing one never
    ''' updates the other.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property MINPERSYFAMCALCRETEN As Decimal
        Get
            Return _MINPERSYFAMCALCRETEN
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("MINPERSYFAMCALCRETEN")
            _MINPERSYFAMCALCRETEN = StructuralObject.SetValidValue(value, "MINPERSYFAMCALCRETEN")
            ReportPropertyChanged("MINPERSYFAMCALCRETEN")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DEDUCCIONART80BISLIRPF As Decimal
        Get
            Return _DEDUCCIONART80BISLIRPF
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("DEDUCCIONART80BISLIRPF")
            _DEDUCCIONART80BISLIRPF = StructuralObject.SetValidValue(value, "DEDUCCIONART80BISLIRPF")
            ReportPropertyChanged("DEDUCCIONART80BISLIRPF")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property MINPAGPRESTVIVHA As Boolean
        Get
            Return _MINPAGPRESTVIVHA
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("MINPAGPRESTVIVHA")
            _MINPAGPRESTVIVHA = StructuralObject.SetValidValue(value, "MINPAGPRESTVIVHA")
            ReportPropertyChanged("MINPAGPRESTVIVHA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property TIPODERETENCIONCALCULADO As Decimal
        Get
            Return _TIPODERETENCIONCALCULADO
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("TIPODERETENCIONCALCULADO")
            _TIPODERETENCIONCALCULADO = StructuralObject.SetValidValue(value, "TIPODERETENCIONCALCULADO")
            ReportPropertyChanged("TIPODERETENCIONCALCULADO")
        End Set
    End Property

    ''' <summary>
    ''' IMPORTEANUALRETENCIONES is not computed here from BASECALCULOTIPORETENCION,
    ''' TIPODERETENCIONCALCULADO or any other property. All of these are independent stored values,
    ''' and the caller must keep them consistent.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property IMPORTEANUALRETENCIONES As Decimal
        Get
            Return _IMPORTEANUALRETENCIONES
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("IMPORTEANUALRETENCIONES")
            _IMPORTEANUALRETENCIONES = StructuralObject.SetValidValue(value, "IMPORTEANUALRETENCIONES")
            ReportPropertyChanged("IMPORTEANUALRETENCIONES")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CONSERVATIPO As Boolean
        Get
            Return _CONSERVATIPO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CONSERVATIPO")
            _CONSERVATIPO = StructuralObject.SetValidValue(value, "CONSERVATIPO")
            ReportPropertyChanged("CONSERVATIPO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property TIPODERETENCIONAAPLICAR As Decimal
        Get
            Return _TIPODERETENCIONAAPLICAR
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("TIPODERETENCIONAAPLICAR")
            _TIPODERETENCIONAAPLICAR = StructuralObject.SetValidValue(value, "TIPODERETENCIONAAPLICAR")
            ReportPropertyChanged("TIPODERETENCIONAAPLICAR")
        End Set
    End Property

    ''' <summary>
    ''' SOLICITATIPO and TIPOSOLICITADO are set independently. The setter of one never touches the
    ''' other, so a True flag with a rate of 0, or False with a non-zero rate, can be stored.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property SOLICITATIPO As Boolean
        Get
            Return _SOLICITATIPO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("SOLICITATIPO")
            _SOLICITATIPO = StructuralObject.SetValidValue(value, "SOLICITATIPO")
            ReportPropertyChanged("SOLICITATIPO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property TIPOSOLICITADO As Decimal
        Get
            Return _TIPOSOLICITADO
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("TIPOSOLICITADO")
            _TIPOSOLICITADO = StructuralObject.SetValidValue(value, "TIPOSOLICITADO")
            ReportPropertyChanged("TIPOSOLICITADO")
        End Set
    End Property

    ''' <summary>
    ''' Navigation to the ENUMERACIONES row on relationship SITUACIONACTUALIRPF_FK_01. XmlIgnore and
    ''' SoapIgnore keep XML and SOAP serialization from following the link. DataMember keeps it in
    ''' DataContract serialization, which IsReference:=True protects against cycles.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "SITUACIONACTUALIRPF_FK_01", "ENUMERACIONES")>
    Public Property ENUMERACIONES As ENUMERACIONES
        Get
            ' The getter makes no explicit Load call. It returns whatever the EntityReference
            ' currently holds, which is Nothing when the related row has not been loaded or
            ' attached.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SITUACIONACTUALIRPF_FK_01", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            ' Assigning an entity replaces the FK_01 link, and the RelationshipManager keeps the
            ' other end of the relationship in step. Assigning Nothing removes the link.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SITUACIONACTUALIRPF_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself, so callers can Load it or read its EntityKey without
    ''' fetching the related row. Browsable(False) hides it from designers and property grids.
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONESReference As EntityReference(Of ENUMERACIONES)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SITUACIONACTUALIRPF_FK_01", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            ' A Nothing assignment is ignored rather than clearing the link. A non-Nothing
            ' reference is passed to InitializeRelatedReference, which reattaches a deserialized
            ' reference to this entity.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.SITUACIONACTUALIRPF_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as ENUMERACIONES, but over SITUACIONACTUALIRPF_FK_02. All four of these
    ''' navigations target the same entity type, so only the relationship name string tells them
    ''' apart.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "SITUACIONACTUALIRPF_FK_02", "ENUMERACIONES")>
    Public Property ENUMERACIONES1 As ENUMERACIONES
        Get
            ' The relationship name and role strings must match the EDM metadata exactly. A typo
            ' shows up only at run time, when the RelationshipManager cannot find the
            ' relationship.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SITUACIONACTUALIRPF_FK_02", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SITUACIONACTUALIRPF_FK_02", "ENUMERACIONES").Value = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONES1Reference As EntityReference(Of ENUMERACIONES)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SITUACIONACTUALIRPF_FK_02", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            ' As with FK_01, Nothing is ignored here, so an existing reference cannot be cleared
            ' through this setter.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.SITUACIONACTUALIRPF_FK_02", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Third ENUMERACIONES link, over SITUACIONACTUALIRPF_FK_03. It is serialized and loaded the
    ''' same way as the other three.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "SITUACIONACTUALIRPF_FK_03", "ENUMERACIONES")>
    Public Property ENUMERACIONES2 As ENUMERACIONES
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SITUACIONACTUALIRPF_FK_03", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SITUACIONACTUALIRPF_FK_03", "ENUMERACIONES").Value = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONES2Reference As EntityReference(Of ENUMERACIONES)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SITUACIONACTUALIRPF_FK_03", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.SITUACIONACTUALIRPF_FK_03", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Fourth ENUMERACIONES link, over SITUACIONACTUALIRPF_FK_04. It is independent of the other
    ''' three, so the same ENUMERACIONES row may sit behind several of them at once.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "SITUACIONACTUALIRPF_FK_04", "ENUMERACIONES")>
    Public Property ENUMERACIONES3 As ENUMERACIONES
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SITUACIONACTUALIRPF_FK_04", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SITUACIONACTUALIRPF_FK_04", "ENUMERACIONES").Value = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONES3Reference As EntityReference(Of ENUMERACIONES)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SITUACIONACTUALIRPF_FK_04", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.SITUACIONACTUALIRPF_FK_04", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Collection side of PERSONAS_FK_01: the PERSONAS rows related to this entity. The getter
    ''' returns an EntityCollection, which is empty rather than Nothing when no related rows are
    ''' loaded.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_01", "PERSONAS")>
    Public Property PERSONAS As EntityCollection(Of PERSONAS)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_01", "PERSONAS")
        End Get
        Set(value As EntityCollection(Of PERSONAS))
            ' As with the reference setters, Nothing is ignored. A non-Nothing collection is
            ' attached through InitializeRelatedCollection, which is used when a deserialized
            ' graph is rebuilt.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_01", "PERSONAS", value)
            End If
        End Set
    End Property

#Region " propiedades"

    ''' <summary>
    ''' Nothing in this region is mapped: there are no Edm or DataMember attributes, so these
    ''' properties are not columns and DataContract serialization skips them. DISCAPACIDAD is
    ''' another name for the FK_01 navigation, so setting it changes the same relationship as
    ''' ENUMERACIONES.
    ''' </summary>
    Public Property DISCAPACIDAD As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES
        End Get
        Set(value As ENUMERACIONES)
            Me.ENUMERACIONES = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean aliases pass values straight through. Writes go through the mapped setter, so the
    ''' change notifications name NECEAYUDATERCPERSOMOVILRED, not this alias.
    ''' </summary>
    Public Property NECESITAAYUDADETERCERASPERSONASOMOVILIDADREDUCIDA As Boolean
        Get
            Return NECEAYUDATERCPERSOMOVILRED
        End Get
        Set(value As Boolean)
            NECEAYUDATERCPERSOMOVILRED = value
        End Set
    End Property

    Public Property PROLONGACIONDELAACTIVIDADLABORAL As Boolean
        Get
            Return PROLONGACTLABORAL
        End Get
        Set(value As Boolean)
            PROLONGACTLABORAL = value
        End Set
    End Property

    ''' <summary>
    ''' Double view of the Decimal property RETRTOTALESIMPORTEINTEGRO. Reading widens Decimal to
    ''' Double and can lose digits beyond about 15 significant figures. Writing narrows Double to
    ''' Decimal implicitly, which compiles only with Option Strict Off.
    ''' </summary>
    Public Property RETRIBUCIONESTOTALESIMPORTEINTEGRO As Double
        Get
            ' Example: a stored Decimal 1234.56 is returned as the nearest Double. A value with
            ' more significant digits than a Double holds comes back rounded.
            Return RETRTOTALESIMPORTEINTEGRO
        End Get
        Set(value As Double)
            ' Double-to-Decimal conversion rounds to 15 significant digits, so 1/3 is stored as
            ' 0.333333333333333. NaN, infinities and magnitudes beyond Decimal's range throw
            ' OverflowException before the mapped setter runs.
            RETRTOTALESIMPORTEINTEGRO = value
        End Set
    End Property

    Public Property DATOSANTERIORESRENDIMIENTOSOBTENIDOSCEUTAOMELILLA As Boolean
        Get
            Return DATANTERRENDIOBTENCEUOMEL
        End Get
        Set(value As Boolean)
            DATANTERRENDIOBTENCEUOMEL = value
        End Set
    End Property

    ''' <summary>
    ''' Same Double-Decimal round trip as RETRIBUCIONESTOTALESIMPORTEINTEGRO. Reading a value and
    ''' writing it back can change the stored Decimal through rounding, and the write counts as a
    ''' change either way.
    ''' </summary>
    Public Property PENSIONCOMPENSATORIAAFAVORDELCONYUGE As Double
        Get
            Return PENSCOMPENFAVORCONYUGE
        End Get
        Set(value As Double)
            PENSCOMPENFAVORCONYUGE = value
        End Set
    End Property

    ''' <summary>
    ''' Same conversion rules as the other Double aliases. Reads and writes both go through the
    ''' mapped property, so change tracking covers ANUALPORALIFAVORHIJOS whichever name the caller
    ''' uses.
    ''' </summary>
    Public Property ANUALIDADESPORALIMENTOSENFAVORDELOSHIJOS As Double
        Get
            Return ANUALPORALIFAVORHIJOS
        End Get
        Set(value As Double)
            ANUALPORALIFAVORHIJOS = value
        End Set
    End Property

    ''' <summary>
    ''' Alias for the Boolean RETRIINTEINFER33MIL. No code here derives it from any stored amount,
    ''' so keeping it consistent with those amounts is up to the caller.
    ''' </summary>
    Public Property RETRIBUCIONESINTEGRASINFERIORES33MIL As Boolean
        Get
            Return RETRIINTEINFER33MIL
        End Get
        Set(value As Boolean)
            RETRIINTEINFER33MIL = value
        End Set
    End Property

    ''' <summary>
    ''' From here to the end of the region, each Double alias wraps exactly one Decimal mapped
    ''' property. None of them combines, derives or validates values.
    ''' </summary>
    Public Property RETRIBUCIONESYASATISFECHASCONANTERIORIDADALAREGULARIZACION As Double
        Get
            Return RETRIYASATISCONANTERAREGULAR
        End Get
        Set(value As Double)
            RETRIYASATISCONANTERAREGULAR = value
        End Set
    End Property

    Public Property RETENCIONESEINGRESOSACUENTAYAPRACTICADOSCONANTAREGULA As Double
        Get
            Return RETEINGRACUENTAPRACTANTAREG
        End Get
        Set(value As Double)
            RETEINGRACUENTAPRACTANTAREG = value
        End Set
    End Property

    Public Property RETRIBUCIONESANUALESCONSIDERADASCONANTERIORIDADREGULARIZACION As Double
        Get
            Return RETRIANUALCONSICONANTREG
        End Get
        Set(value As Double)
            RETRIANUALCONSICONANTREG = value
        End Set
    End Property

    Public Property IMPORTEANUALDELASRETENCIONESEINGRESOSACUENTADETERMINADASANTESREG As Double
        Get
            Return IMPANURETEINGRACUENDETANTREG
        End Get
        Set(value As Double)
            IMPANURETEINGRACUENDETANTREG = value
        End Set
    End Property

    Public Property LOSRENDIMIENTOSANTERIORESFUERONENCEUTAOMELILLA As Boolean
        Get
            Return RENDANTFUERONCEUOMEL
        End Get
        Set(value As Boolean)
            RENDANTFUERONCEUOMEL = value
        End Set
    End Property

    ''' <summary>
    ''' The conversion is exact when the Double has few digits: 12000.5 is stored as the Decimal
    ''' 12000.5, because it is exactly representable and well under 15 significant digits.
    ''' </summary>
    Public Property BASEPARACALCULARELTIPORETENCIONDETERMINADOANTESREGULARIZACION As Double
        Get
            Return BASECALCTIPRETDETANTREGULAR
        End Get
        Set(value As Double)
            BASECALCTIPRETDETANTREGULAR = value
        End Set
    End Property

    Public Property MINIMOPERSONALYFAMILIARPARACALCULARRETENCIONANTESREGULARIZACION As Double
        Get
            Return MINPERSYFAMCALCRETANTREGU
        End Get
        Set(value As Double)
            MINPERSYFAMCALCRETANTREGU = value
        End Set
    End Property

    ''' <summary>
    ''' Rate alias: the Double is stored with its scale unchanged, so whatever unit the caller uses
    ''' carries through to TIPRETENCALCANTREGU.
    ''' </summary>
    Public Property TIPODERETENCIONCALCULADOANTESREGULARIZACION As Double
        Get
            Return TIPRETENCALCANTREGU
        End Get
        Set(value As Double)
            TIPRETENCALCANTREGU = value
        End Set
    End Property

    ''' <summary>
    ''' Alias for the flag ANTREGSEAPLMINORPAGPRESVIV. It is independent of IMPMINPAGPRESTVIVANTREG:
    ''' a False flag with a non-zero amount can be stored.
    ''' </summary>
    Public Property ANTESDELAREGSEAPLICOMINORACIONPORPAGOSDEPRESTAMOSVIVIENDA As Boolean
        Get
            Return ANTREGSEAPLMINORPAGPRESVIV
        End Get
        Set(value As Boolean)
            ANTREGSEAPLMINORPAGPRESVIV = value
        End Set
    End Property

    Public Property IMPORTEMINORACIONPORPAGOSPRESTAMOSPARALAVIVIENDAANTESREG As Double
        Get
            Return IMPMINPAGPRESTVIVANTREG
        End Get
        Set(value As Double)
            IMPMINPAGPRESTVIVANTREG = value
        End Set
    End Property



    ''' <summary>
    ''' Alias for MINPERSYFAMCALCRETEN. This alias and
    ''' MINIMOPERSONALYFAMILIARPARACALCULARRETENCIONANTESREGULARIZACION wrap two separate columns,
    ''' so writing one never updates the other.
    ''' </summary>
    Public Property MINIMOPERSONALYFAMILIARPARACALCULARRETENCION As Double
        Get
            Return MINPERSYFAMCALCRETEN
        End Get
        Set(value As Double)
            MINPERSYFAMCALCRETEN = value
        End Set
    End Property

    ''' <summary>
    ''' Alias for MINPAGPRESTVIVHA. ANTESDELAREGSEAPLICOMINORACIONPORPAGOSDEPRESTAMOSVIVIENDA wraps
    ''' the separate flag ANTREGSEAPLMINORPAGPRESVIV, and this class keeps no link between the two.
    ''' </summary>
    Public Property MINORACIONPORPAGOSPRESTAMOSVIVIENDAHABITUAL As Boolean
        Get
            Return MINPAGPRESTVIVHA
        End Get
        Set(value As Boolean)
            MINPAGPRESTVIVHA = value
        End Set
    End Property

#End Region


End Class
