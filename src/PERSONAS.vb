' Defines a person record as an Entity Framework ObjectContext entity. The attributes map the
' class to the conceptual entity type PERSONAS in namespace Model and make it serializable;
' DataContract IsReference:=True writes shared or cyclic references once rather than duplicating
' them. The shared CreatePERSONAS factory builds an instance and assigns the values passed to it
' through the public properties. Each property keeps its value in a private backing field and
' wraps writes in a ReportPropertyChanging, SetValidValue, ReportPropertyChanged sequence, which
' is how an owning context's change tracker learns the old and new values. IDPERSONA is the entity
' key, and its setter is the only one here that skips that sequence when the value is unchanged.
<Global.System.Serializable()>
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="PERSONAS")>
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Partial Public Class PERSONAS
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    ''' Crear un nuevo objeto PERSONAS.
    ''' </summary>
    ''' <param name="IDPERSONA">Valor inicial de la propiedad IDPERSONA.</param>
    ''' <param name="CEUTAMELILLA">Valor inicial de la propiedad CEUTAMELILLA.</param>
    ''' <param name="PLURIEMPLEO">Valor inicial de la propiedad PLURIEMPLEO.</param>
    ''' <param name="TRIENIOSADMINISTRACIONA1">Valor inicial de la propiedad TRIENIOSADMINISTRACIONA1.</param>
    ''' <param name="TRIENIOSADMINISTRACIONA2">Valor inicial de la propiedad TRIENIOSADMINISTRACIONA2.</param>
    ''' <param name="TRIENIOSADMINISTRACIONC1">Valor inicial de la propiedad TRIENIOSADMINISTRACIONC1.</param>
    ''' <param name="TRIENIOSADMINISTRACIONC2">Valor inicial de la propiedad TRIENIOSADMINISTRACIONC2.</param>
    ''' <param name="TRIENIOSADMINISTRACIONE">Valor inicial de la propiedad TRIENIOSADMINISTRACIONE.</param>
    ''' <param name="TRIENIOSPARLAMENTOA1">Valor inicial de la propiedad TRIENIOSPARLAMENTOA1.</param>
    ''' <param name="TRIENIOSPARLAMENTOA2">Valor inicial de la propiedad TRIENIOSPARLAMENTOA2.</param>
    ''' <param name="TRIENIOSPARLAMENTOC1">Valor inicial de la propiedad TRIENIOSPARLAMENTOC1.</param>
    ''' <param name="TRIENIOSPARLAMENTOC2">Valor inicial de la propiedad TRIENIOSPARLAMENTOC2.</param>
    ''' <param name="TRIENIOSPARLAMENTOE">Valor inicial de la propiedad TRIENIOSPARLAMENTOE.</param>
    ''' <param name="IMPORTETRIENIOADMINISTRACION">Valor inicial de la propiedad IMPORTETRIENIOADMINISTRACION.</param>
    ''' <param name="SEGUROACCIDENTE">Valor inicial de la propiedad SEGUROACCIDENTE.</param>
    ''' <param name="BASESSJUN2010">Valor inicial de la propiedad BASESSJUN2010.</param>
    ''' <param name="SEXENIOS">Valor inicial de la propiedad SEXENIOS.</param>
    ''' <param name="DIASENFERMEDAD60">Valor inicial de la propiedad DIASENFERMEDAD60.</param>
    ''' <param name="IMPORTEENFERMEDAD60">Valor inicial de la propiedad IMPORTEENFERMEDAD60.</param>
    ''' <param name="DIASENFERMEDAD75">Valor inicial de la propiedad DIASENFERMEDAD75.</param>
    ''' <param name="IMPORTEENFERMEDAD75">Valor inicial de la propiedad IMPORTEENFERMEDAD75.</param>
    ''' <param name="IMPORTEDECUCCIONGRUPO">Valor inicial de la propiedad IMPORTEDECUCCIONGRUPO.</param>
    ''' <param name="IMPTRIADMPAGAEXTRA">Valor inicial de la propiedad IMPTRIADMPAGAEXTRA.</param>
    ''' <param name="PENSIONISTAS">Valor inicial de la propiedad PENSIONISTAS.</param>
    ''' <param name="MOVILIDADREDUCIDA">Valor inicial de la propiedad MOVILIDADREDUCIDA.</param>
    ''' <param name="AÑOCAMBIORESIDENCIA">Valor inicial de la propiedad AÑOCAMBIORESIDENCIA.</param>
    ''' <param name="NUMEROSEXENIO">Valor inicial de la propiedad NUMEROSEXENIO.</param>
    ''' <param name="NUMEROQUINQUENIO">Valor inicial de la propiedad NUMEROQUINQUENIO.</param>
    ''' <param name="QUINQUENIO">Valor inicial de la propiedad QUINQUENIO.</param>
    ''' <param name="NOCOTIZADESEMPLEO">Valor inicial de la propiedad NOCOTIZADESEMPLEO.</param>
    ''' <param name="PERTENECEAMESA">Valor inicial de la propiedad PERTENECEAMESA.</param>
    ''' <param name="RENUNCIADIETA">Valor inicial de la propiedad RENUNCIADIETA.</param>
    ''' <param name="RENUNCIACESANTIA">Valor inicial de la propiedad RENUNCIACESANTIA.</param>
    ''' <param name="RENUNCIAKMS">Valor inicial de la propiedad RENUNCIAKMS.</param>
    ''' <param name="QUINQUENIOEXTRA">Valor inicial de la propiedad QUINQUENIOEXTRA.</param>
    ''' <param name="TRIENIOSADMINISTRACIONB">Valor inicial de la propiedad TRIENIOSADMINISTRACIONB.</param>
    ''' <param name="TRIENIOSPARLAMENTOB">Valor inicial de la propiedad TRIENIOSPARLAMENTOB.</param>
    ''' <param name="SUPERVISORDETODO">Valor inicial de la propiedad SUPERVISORDETODO.</param>
    ''' <param name="SUPERVISORDEPARTAMENTO">Valor inicial de la propiedad SUPERVISORDEPARTAMENTO.</param>
    ''' <param name="DELEGADO">Valor inicial de la propiedad DELEGADO.</param>
    ''' <param name="ADMINISTRADORCONTROLHORARIO">Valor inicial de la propiedad ADMINISTRADORCONTROLHORARIO.</param>
    ''' <param name="ADMINISTRADORTOTAL">Valor inicial de la propiedad ADMINISTRADORTOTAL.</param>
    ''' <param name="ADMINISTRARPTYREGISTRO">Valor inicial de la propiedad ADMINISTRARPTYREGISTRO.</param>
    ''' <param name="TRIENIOSADMINISTRACIONA1A">Valor inicial de la propiedad TRIENIOSADMINISTRACIONA1A.</param>
    ''' <param name="TRIENIOSADMINISTRACIONA2A">Valor inicial de la propiedad TRIENIOSADMINISTRACIONA2A.</param>
    ''' <param name="TRIENIOSADMINISTRACIONC1A">Valor inicial de la propiedad TRIENIOSADMINISTRACIONC1A.</param>
    ''' <param name="TRIENIOSADMINISTRACIONC2A">Valor inicial de la propiedad TRIENIOSADMINISTRACIONC2A.</param>
    ''' <param name="TRIENIOSADMINISTRACIONEA">Valor inicial de la propiedad TRIENIOSADMINISTRACIONEA.</param>
    ''' <param name="IMPORTETRIENIOADMINISTRACIONA">Valor inicial de la propiedad IMPORTETRIENIOADMINISTRACIONA.</param>
    ''' <param name="IMPTRIADMPAGAEXTRAA">Valor inicial de la propiedad IMPTRIADMPAGAEXTRAA.</param>
    ''' <param name="TRIENIOSADMINISTRACIONBA">Valor inicial de la propiedad TRIENIOSADMINISTRACIONBA.</param>
    ''' <param name="DELEGADOINFORMES">Valor inicial de la propiedad DELEGADOINFORMES.</param>
    ''' <param name="PERMITESALDONEGATIVOHE">Valor inicial de la propiedad PERMITESALDONEGATIVOHE.</param>
    ''' <param name="REPRESENTANTESINDICAL">Valor inicial de la propiedad REPRESENTANTESINDICAL.</param>
    ''' <param name="PUEDETELETRABAJAR">Valor inicial de la propiedad PUEDETELETRABAJAR.</param>
    Public Shared Function CreatePERSONAS(ByVal iDPERSONA As Global.System.Int32, ByVal cEUTAMELILLA As Global.System.Boolean, ByVal pLURIEMPLEO As Global.System.Decimal, ByVal tRIENIOSADMINISTRACIONA1 As Global.System.Int32, ByVal tRIENIOSADMINISTRACIONA2 As Global.System.Int32, ByVal tRIENIOSADMINISTRACIONC1 As Global.System.Int32, ByVal tRIENIOSADMINISTRACIONC2 As Global.System.Int32, ByVal tRIENIOSADMINISTRACIONE As Global.System.Int32, ByVal tRIENIOSPARLAMENTOA1 As Global.System.Int32, ByVal tRIENIOSPARLAMENTOA2 As Global.System.Int32, ByVal tRIENIOSPARLAMENTOC1 As Global.System.Int32, ByVal tRIENIOSPARLAMENTOC2 As Global.System.Int32, ByVal tRIENIOSPARLAMENTOE As Global.System.Int32, ByVal iMPORTETRIENIOADMINISTRACION As Global.System.Decimal, ByVal sEGUROACCIDENTE As Global.System.Decimal, ByVal bASESSJUN2010 As Global.System.Decimal, ByVal sEXENIOS As Global.System.Decimal, ByVal dIASENFERMEDAD60 As Global.System.Decimal, ByVal iMPORTEENFERMEDAD60 As Global.System.Decimal, ByVal dIASENFERMEDAD75 As Global.System.Decimal, ByVal iMPORTEENFERMEDAD75 As Global.System.Decimal, ByVal iMPORTEDECUCCIONGRUPO As Global.System.Decimal, ByVal iMPTRIADMPAGAEXTRA As Global.System.Decimal, ByVal pENSIONISTAS As Global.System.Boolean, ByVal mOVILIDADREDUCIDA As Global.System.Boolean, ByVal aÑOCAMBIORESIDENCIA As Global.System.Int32, ByVal nUMEROSEXENIO As Global.System.Int32, ByVal nUMEROQUINQUENIO As Global.System.Int32, ByVal qUINQUENIO As Global.System.Decimal, ByVal nOCOTIZADESEMPLEO As Global.System.Boolean, ByVal pERTENECEAMESA As Global.System.Boolean, ByVal rENUNCIADIETA As Global.System.Boolean, ByVal rENUNCIACESANTIA As Global.System.Boolean, ByVal rENUNCIAKMS As Global.System.Boolean, ByVal qUINQUENIOEXTRA As Global.System.Decimal, ByVal tRIENIOSADMINISTRACIONB As Global.System.Int32, ByVal tRIENIOSPARLAMENTOB As Global.System.Int32, ByVal sUPERVISORDETODO As Global.System.Boolean, ByVal sUPERVISORDEPARTAMENTO As Global.System.Boolean, ByVal dELEGADO As Global.System.Boolean, ByVal aDMINISTRADORCONTROLHORARIO As Global.System.Boolean, ByVal aDMINISTRADORTOTAL As Global.System.Boolean, ByVal aDMINISTRARPTYREGISTRO As Global.System.Boolean, ByVal tRIENIOSADMINISTRACIONA1A As Global.System.Int32, ByVal tRIENIOSADMINISTRACIONA2A As Global.System.Int32, ByVal tRIENIOSADMINISTRACIONC1A As Global.System.Int32, ByVal tRIENIOSADMINISTRACIONC2A As Global.System.Int32, ByVal tRIENIOSADMINISTRACIONEA As Global.System.Int32, ByVal iMPORTETRIENIOADMINISTRACIONA As Global.System.Decimal, ByVal iMPTRIADMPAGAEXTRAA As Global.System.Decimal, ByVal tRIENIOSADMINISTRACIONBA As Global.System.Int32, ByVal dELEGADOINFORMES As Global.System.Boolean, ByVal pERMITESALDONEGATIVOHE As Global.System.Boolean, ByVal rEPRESENTANTESINDICAL As Global.System.Boolean, ByVal pUEDETELETRABAJAR As Global.System.Boolean) As PERSONAS
        ' Starts from a fresh instance, so every backing field holds its type default (0, 0D,
        ' False or Nothing) until the assignments below overwrite it. The object is created with
        ' New and is not attached to any context, so nothing is persisted until the caller adds it
        ' to one.
        Dim perOut As New PERSONAS
        ' Goes through the IDPERSONA setter, whose equality guard compares against the default 0.
        ' For example, CreatePERSONAS(0, ...) leaves the field at 0 and raises no change pair,
        ' while CreatePERSONAS(12, ...) raises PropertyChanging, stores 12, then raises
        ' PropertyChanged.
        perOut.IDPERSONA = iDPERSONA
        ' Every remaining assignment also uses the public setter rather than the backing field, so
        ' each one raises the change notifications a later edit would. These setters have no
        ' equality guard, so even an argument equal to the default, such as False here, still
        ' raises them.
        perOut.CEUTAMELILLA = cEUTAMELILLA
        ' Decimal arguments such as this one are stored exactly as given. The value-type overloads
        ' of SetValidValue only return their argument, so no range check happens, and a negative
        ' or zero amount is kept as is.
        perOut.PLURIEMPLEO = pLURIEMPLEO
        perOut.TRIENIOSADMINISTRACIONA1 = tRIENIOSADMINISTRACIONA1
        perOut.TRIENIOSADMINISTRACIONA2 = tRIENIOSADMINISTRACIONA2
        perOut.TRIENIOSADMINISTRACIONC1 = tRIENIOSADMINISTRACIONC1
        perOut.TRIENIOSADMINISTRACIONC2 = tRIENIOSADMINISTRACIONC2
        perOut.TRIENIOSADMINISTRACIONE = tRIENIOSADMINISTRACIONE
        perOut.TRIENIOSPARLAMENTOA1 = tRIENIOSPARLAMENTOA1
        perOut.TRIENIOSPARLAMENTOA2 = tRIENIOSPARLAMENTOA2
        perOut.TRIENIOSPARLAMENTOC1 = tRIENIOSPARLAMENTOC1
        perOut.TRIENIOSPARLAMENTOC2 = tRIENIOSPARLAMENTOC2
        perOut.TRIENIOSPARLAMENTOE = tRIENIOSPARLAMENTOE
        ' This amount and the decimal arguments that follow are independent of the trienio counts
        ' above. Nothing in the factory derives one from another, so the caller must supply values
        ' that agree with each other.
        perOut.IMPORTETRIENIOADMINISTRACION = iMPORTETRIENIOADMINISTRACION
        perOut.SEGUROACCIDENTE = sEGUROACCIDENTE
        perOut.BASESSJUN2010 = bASESSJUN2010
        perOut.SEXENIOS = sEXENIOS
        perOut.DIASENFERMEDAD60 = dIASENFERMEDAD60
        perOut.IMPORTEENFERMEDAD60 = iMPORTEENFERMEDAD60
        perOut.DIASENFERMEDAD75 = dIASENFERMEDAD75
        perOut.IMPORTEENFERMEDAD75 = iMPORTEENFERMEDAD75
        perOut.IMPORTEDECUCCIONGRUPO = iMPORTEDECUCCIONGRUPO
        perOut.IMPTRIADMPAGAEXTRA = iMPTRIADMPAGAEXTRA
        ' Boolean arguments map to non-nullable flags. Passing False is the same as leaving the
        ' field at its default, apart from the notifications the setter raises.
        perOut.PENSIONISTAS = pENSIONISTAS
        perOut.MOVILIDADREDUCIDA = mOVILIDADREDUCIDA
        ' The accented identifier is legal in Visual Basic and must be spelled the same way
        ' everywhere the property is referenced, including the model mapping that the
        ' EdmScalarProperty attributes tie it to.
        perOut.AÑOCAMBIORESIDENCIA = aÑOCAMBIORESIDENCIA
        perOut.NUMEROSEXENIO = nUMEROSEXENIO
        perOut.NUMEROQUINQUENIO = nUMEROQUINQUENIO
        perOut.QUINQUENIO = qUINQUENIO
        perOut.NOCOTIZADESEMPLEO = nOCOTIZADESEMPLEO
        perOut.PERTENECEAMESA = pERTENECEAMESA
        perOut.RENUNCIADIETA = rENUNCIADIETA
        perOut.RENUNCIACESANTIA = rENUNCIACESANTIA
        perOut.RENUNCIAKMS = rENUNCIAKMS
        perOut.QUINQUENIOEXTRA = qUINQUENIOEXTRA
        perOut.TRIENIOSADMINISTRACIONB = tRIENIOSADMINISTRACIONB
        perOut.TRIENIOSPARLAMENTOB = tRIENIOSPARLAMENTOB
        ' This run of Boolean permission-style flags is copied one by one. The factory applies no
        ' rule between them, so any combination of True and False values is accepted.
        perOut.SUPERVISORDETODO = sUPERVISORDETODO
        perOut.SUPERVISORDEPARTAMENTO = sUPERVISORDEPARTAMENTO
        perOut.DELEGADO = dELEGADO
        perOut.ADMINISTRADORCONTROLHORARIO = aDMINISTRADORCONTROLHORARIO
        perOut.ADMINISTRADORTOTAL = aDMINISTRADORTOTAL
        perOut.ADMINISTRARPTYREGISTRO = aDMINISTRARPTYREGISTRO
        ' The trienio and importe values with a trailing A form a second set alongside the ones
        ' assigned earlier. Each set is stored separately, and changing one never updates the
        ' other.
        perOut.TRIENIOSADMINISTRACIONA1A = tRIENIOSADMINISTRACIONA1A
        perOut.TRIENIOSADMINISTRACIONA2A = tRIENIOSADMINISTRACIONA2A
        perOut.TRIENIOSADMINISTRACIONC1A = tRIENIOSADMINISTRACIONC1A
        perOut.TRIENIOSADMINISTRACIONC2A = tRIENIOSADMINISTRACIONC2A
        perOut.TRIENIOSADMINISTRACIONEA = tRIENIOSADMINISTRACIONEA
        perOut.IMPORTETRIENIOADMINISTRACIONA = iMPORTETRIENIOADMINISTRACIONA
        perOut.IMPTRIADMPAGAEXTRAA = iMPTRIADMPAGAEXTRAA
        perOut.TRIENIOSADMINISTRACIONBA = tRIENIOSADMINISTRACIONBA
        perOut.DELEGADOINFORMES = dELEGADOINFORMES
        perOut.PERMITESALDONEGATIVOHE = pERMITESALDONEGATIVOHE
        perOut.REPRESENTANTESINDICAL = rEPRESENTANTESINDICAL
        perOut.PUEDETELETRABAJAR = pUEDETELETRABAJAR
        ' Returns the populated, detached instance. Nullable properties that are not factory
        ' parameters, such as NIF or FECHANACIMIENTO, are still Nothing here, and the caller must
        ' set them afterwards if they are needed.
        Return perOut
    End Function

    ''' <summary>
    ''' EntityKeyProperty:=True makes this the identity a context uses to match the object with its
    ''' stored row. IsNullable:=False, together with the Int32 type, means it always holds a number,
    ''' 0 when unset.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IDPERSONA() As Global.System.Int32
        Get
            ' Returns the backing field directly with no lazy loading or conversion, so a read
            ' never raises change notifications.
            Return Me._IDPERSONA
        End Get
        Set(ByVal value As Global.System.Int32)
            ' The guard means assigning the current key again does nothing. If the field holds 12
            ' and 12 is assigned, no events fire and the tracker sees no key change. Assigning 13
            ' runs the full notify, store, notify sequence.
            If Me._IDPERSONA <> value Then
                ' Must run before the field is overwritten so the change tracker can capture the
                ' original value. If the assignment came first, the tracker would record the new
                ' value as the original, and the change would be lost.
                Me.ReportPropertyChanging("IDPERSONA")
                ' For Int32, SetValidValue returns the value unchanged. The call keeps the setter
                ' on the same pattern as the nullable-aware overloads used by the string
                ' properties.
                Me._IDPERSONA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDPERSONA")
                ' Raised only after the new value is stored, so PropertyChanged listeners and the
                ' tracker read the updated key when they query the object.
                Me.ReportPropertyChanged("IDPERSONA")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Defaults to 0 on a new instance, which is why the factory's guard comparison treats an
    ''' argument of 0 as no change.
    ''' </summary>
    Private _IDPERSONA As Global.System.Int32

    ''' <summary>
    ''' IsNullable:=True lets the stored NIF be Nothing. The factory does not take it as a
    ''' parameter, so a new instance starts with Nothing here.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property NIF() As Global.System.String
        Get
            ' Returns whatever was last stored, including Nothing or an empty string; no trimming
            ' or format check is applied on read or write.
            Return Me._NIF
        End Get
        Set(ByVal value As Global.System.String)
            ' Unlike the key setter, this one has no equality check, so assigning the same text
            ' again still raises PropertyChanging and PropertyChanged.
            Me.ReportPropertyChanging("NIF")
            ' The True argument tells SetValidValue that Nothing is allowed. If it were False,
            ' assigning Nothing would throw a ConstraintException instead of storing it.
            Me._NIF = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "NIF")
            Me.ReportPropertyChanged("NIF")
        End Set
    End Property
    ''' <summary>
    ''' Holds Nothing until a value is assigned; callers reading NIF must handle that case before
    ''' calling string members on it.
    ''' </summary>
    Private _NIF As Global.System.String

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property APELLIDOS() As Global.System.String
        Get
            ' APELLIDOS and NOMBRE are separate nullable fields, and no code here joins or checks
            ' them together. Either can be Nothing while the other is set.
            Return Me._APELLIDOS
        End Get
        Set(ByVal value As Global.System.String)
            ' The notification names are literal strings and must match the property name exactly;
            ' a mismatch would make the tracker or listeners report the wrong member.
            Me.ReportPropertyChanging("APELLIDOS")
            Me._APELLIDOS = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "APELLIDOS")
            Me.ReportPropertyChanged("APELLIDOS")
        End Set
    End Property
    Private _APELLIDOS As Global.System.String

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property NOMBRE() As Global.System.String
        Get
            Return Me._NOMBRE
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("NOMBRE")
            ' Follows the same nullable-string rule as NIF, so Nothing is stored as is and is not
            ' converted to an empty string.
            Me._NOMBRE = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "NOMBRE")
            Me.ReportPropertyChanged("NOMBRE")
        End Set
    End Property
    Private _NOMBRE As Global.System.String

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DOMICILIO() As Global.System.String
        Get
            Return Me._DOMICILIO
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("DOMICILIO")
            ' The address text is stored without validation; any length limit is enforced only
            ' where the value is persisted, not in this setter.
            Me._DOMICILIO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "DOMICILIO")
            Me.ReportPropertyChanged("DOMICILIO")
        End Set
    End Property
    Private _DOMICILIO As Global.System.String

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property CODIGOPOSTAL() As Global.System.String
        Get
            Return Me._CODIGOPOSTAL
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("CODIGOPOSTAL")
            ' The postal code is kept as a String, so characters such as leading zeros survive as
            ' typed instead of being lost to a numeric conversion.
            Me._CODIGOPOSTAL = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "CODIGOPOSTAL")
            Me.ReportPropertyChanged("CODIGOPOSTAL")
        End Set
    End Property
    Private _CODIGOPOSTAL As Global.System.String

    ''' <summary>
    ''' IsNullable:=False with a plain Boolean means this flag always has a value. A new instance
    ''' reads False until the factory or a caller assigns True.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property CEUTAMELILLA() As Global.System.Boolean
        Get
            Return Me._CEUTAMELILLA
        End Get
        Set(ByVal value As Global.System.Boolean)
            ' The notifications fire even when the flag already equals the assigned value, for
            ' example setting False on a fresh instance.
            Me.ReportPropertyChanging("CEUTAMELILLA")
            ' The Boolean overload of SetValidValue has no null handling because a Boolean cannot
            ' be Nothing; it simply returns the value.
            Me._CEUTAMELILLA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "CEUTAMELILLA")
            Me.ReportPropertyChanged("CEUTAMELILLA")
        End Set
    End Property
    Private _CEUTAMELILLA As Global.System.Boolean

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property CORREOELECTRONICO() As Global.System.String
        Get
            Return Me._CORREOELECTRONICO
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("CORREOELECTRONICO")
            ' The mail address is stored verbatim; no format is checked here, so an invalid
            ' address is accepted until something downstream rejects it.
            Me._CORREOELECTRONICO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "CORREOELECTRONICO")
            Me.ReportPropertyChanged("CORREOELECTRONICO")
        End Set
    End Property
    Private _CORREOELECTRONICO As Global.System.String

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property CUENTABANCARIA() As Global.System.String
        Get
            Return Me._CUENTABANCARIA
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("CUENTABANCARIA")
            ' The account number is held as text with no structure check in this setter.
            Me._CUENTABANCARIA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "CUENTABANCARIA")
            Me.ReportPropertyChanged("CUENTABANCARIA")
        End Set
    End Property
    Private _CUENTABANCARIA As Global.System.String

    ''' <summary>
    ''' Nullable(Of Int32) lets this identifier be absent: Nothing means HasValue is False, which is
    ''' distinct from a stored 0.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IDMUTUA() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDMUTUA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            ' Setting Nothing when the field is already Nothing still raises both notifications,
            ' because this setter has no equality check.
            Me.ReportPropertyChanging("IDMUTUA")
            ' The Nullable overload of SetValidValue passes Nothing through, so clearing the value
            ' is allowed here.
            Me._IDMUTUA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDMUTUA")
            Me.ReportPropertyChanged("IDMUTUA")
        End Set
    End Property
    Private _IDMUTUA As Global.System.Nullable(Of Global.System.Int32)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property NUMEROAFILIACIONMUTUA() As Global.System.String
        Get
            Return Me._NUMEROAFILIACIONMUTUA
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("NUMEROAFILIACIONMUTUA")
            ' No code here links this text to IDMUTUA. Setting one does not require or clear the
            ' other.
            Me._NUMEROAFILIACIONMUTUA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "NUMEROAFILIACIONMUTUA")
            Me.ReportPropertyChanged("NUMEROAFILIACIONMUTUA")
        End Set
    End Property
    Private _NUMEROAFILIACIONMUTUA As Global.System.String

    ''' <summary>
    ''' Nullable(Of DateTime) means a missing birth date is Nothing rather than DateTime.MinValue.
    ''' Readers must test HasValue before using Value, or an InvalidOperationException is thrown.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property FECHANACIMIENTO() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHANACIMIENTO
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("FECHANACIMIENTO")
            ' The date is stored with its time part and Kind untouched; no truncation to a
            ' calendar day happens in this setter.
            Me._FECHANACIMIENTO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FECHANACIMIENTO")
            Me.ReportPropertyChanged("FECHANACIMIENTO")
        End Set
    End Property
    Private _FECHANACIMIENTO As Global.System.Nullable(Of Global.System.DateTime)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property FORMACIONACADEMICA() As Global.System.String
        Get
            Return Me._FORMACIONACADEMICA
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("FORMACIONACADEMICA")
            ' Stored as free text with Nothing allowed, following the same nullable-string pattern
            ' as the other descriptive fields.
            Me._FORMACIONACADEMICA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "FORMACIONACADEMICA")
            Me.ReportPropertyChanged("FORMACIONACADEMICA")
        End Set
    End Property
    Private _FORMACIONACADEMICA As Global.System.String

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property TELEFONO1() As Global.System.String
        Get
            Return Me._TELEFONO1
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("TELEFONO1")
            ' TELEFONO1 and TELEFONO2 are independent, and neither is required; either can be
            ' Nothing, and the setters do not check format.
            Me._TELEFONO1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "TELEFONO1")
            Me.ReportPropertyChanged("TELEFONO1")
        End Set
    End Property
    Private _TELEFONO1 As Global.System.String

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property TELEFONO2() As Global.System.String
        Get
            Return Me._TELEFONO2
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("TELEFONO2")
            ' The second phone number follows the same rules as the first, with nothing copied or
            ' cleared between them.
            Me._TELEFONO2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "TELEFONO2")
            Me.ReportPropertyChanged("TELEFONO2")
        End Set
    End Property
    Private _TELEFONO2 As Global.System.String

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property LUGARNACIMIENTO() As Global.System.String
        Get
            Return Me._LUGARNACIMIENTO
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("LUGARNACIMIENTO")
            ' The place of birth is text with Nothing allowed. It has no dependency on
            ' FECHANACIMIENTO.
            Me._LUGARNACIMIENTO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "LUGARNACIMIENTO")
            Me.ReportPropertyChanged("LUGARNACIMIENTO")
        End Set
    End Property
    Private _LUGARNACIMIENTO As Global.System.String

    ''' <summary>
    ''' A nullable date, so Nothing marks an unknown value. The setter does not order it against the
    ''' other ingreso dates.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property INGRADMNAUTO() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._INGRADMNAUTO
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("INGRADMNAUTO")
            ' Same pass-through SetValidValue call as the other nullable dates; an empty value
            ' stays Nothing.
            Me._INGRADMNAUTO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "INGRADMNAUTO")
            Me.ReportPropertyChanged("INGRADMNAUTO")
        End Set
    End Property
    Private _INGRADMNAUTO As Global.System.Nullable(Of Global.System.DateTime)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property INGRESOADMINISTRACIONESTADO() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._INGRESOADMINISTRACIONESTADO
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("INGRESOADMINISTRACIONESTADO")
            ' No comparison with INGRESOADMINISTRACIONLOCAL or INGRADMNAUTO is made, so the three
            ' dates can hold any combination, including none.
            Me._INGRESOADMINISTRACIONESTADO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "INGRESOADMINISTRACIONESTADO")
            Me.ReportPropertyChanged("INGRESOADMINISTRACIONESTADO")
        End Set
    End Property
    Private _INGRESOADMINISTRACIONESTADO As Global.System.Nullable(Of Global.System.DateTime)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property INGRESOADMINISTRACIONLOCAL() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._INGRESOADMINISTRACIONLOCAL
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("INGRESOADMINISTRACIONLOCAL")
            ' Follows the same notify, store, notify order as the other setters, so the tracker
            ' captures the old date before it is replaced.
            Me._INGRESOADMINISTRACIONLOCAL = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "INGRESOADMINISTRACIONLOCAL")
            Me.ReportPropertyChanged("INGRESOADMINISTRACIONLOCAL")
        End Set
    End Property
    Private _INGRESOADMINISTRACIONLOCAL As Global.System.Nullable(Of Global.System.DateTime)

    ''' <summary>
    ''' A nullable integer identifier: Nothing represents no value. This setter does not check that
    ''' the number exists anywhere else.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IDSITUACIONFAMILIAR() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDSITUACIONFAMILIAR
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("IDSITUACIONFAMILIAR")
            ' Assigning Nothing is accepted and clears the stored identifier.
            Me._IDSITUACIONFAMILIAR = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDSITUACIONFAMILIAR")
            Me.ReportPropertyChanged("IDSITUACIONFAMILIAR")
        End Set
    End Property
    Private _IDSITUACIONFAMILIAR As Global.System.Nullable(Of Global.System.Int32)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IDSITUACIONLABORAL() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDSITUACIONLABORAL
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("IDSITUACIONLABORAL")
            ' Stored without any range check, so 0 or a negative number is kept as given. Nothing
            ' remains the only way to express absence.
            Me._IDSITUACIONLABORAL = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDSITUACIONLABORAL")
            Me.ReportPropertyChanged("IDSITUACIONLABORAL")
        End Set
    End Property
    Private _IDSITUACIONLABORAL As Global.System.Nullable(Of Global.System.Int32)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IDPUESTOTRABAJOOPOSICION() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDPUESTOTRABAJOOPOSICION
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("IDPUESTOTRABAJOOPOSICION")
            ' Same nullable-integer pattern as the two properties above; each identifier can be
            ' set or cleared independently.
            Me._IDPUESTOTRABAJOOPOSICION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDPUESTOTRABAJOOPOSICION")
            Me.ReportPropertyChanged("IDPUESTOTRABAJOOPOSICION")
        End Set
    End Property
    Private _IDPUESTOTRABAJOOPOSICION As Global.System.Nullable(Of Global.System.Int32)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property CODIGOMUNICIPIO() As Global.System.String
        Get
            Return Me._CODIGOMUNICIPIO
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("CODIGOMUNICIPIO")
            ' Kept as a nullable String, so the code is never parsed as a number in this class.
            Me._CODIGOMUNICIPIO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "CODIGOMUNICIPIO")
            Me.ReportPropertyChanged("CODIGOMUNICIPIO")
        End Set
    End Property
    Private _CODIGOMUNICIPIO As Global.System.String

    ''' <summary>
    ''' Unlike the neighbouring string properties, this is a non-nullable Decimal, which is why the
    ''' factory requires it as an argument. A new instance reads 0D until it is assigned.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PLURIEMPLEO() As Global.System.Decimal
        Get
            Return Me._PLURIEMPLEO
        End Get
        Set(ByVal value As Global.System.Decimal)
            ' Raises the change pair on every assignment, including one that repeats the current
            ' amount.
            Me.ReportPropertyChanging("PLURIEMPLEO")
            ' The Decimal overload of SetValidValue returns the value unchanged; precision and
            ' scale limits apply only where the value is persisted.
            Me._PLURIEMPLEO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "PLURIEMPLEO")
            Me.ReportPropertyChanged("PLURIEMPLEO")
        End Set
    End Property
    Private _PLURIEMPLEO As Global.System.Decimal

    ''' <summary>
    ''' No code here ties this text to the PLURIEMPLEO amount. Either can be set while the other
    ''' keeps its default, 0D or Nothing.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property NUMEROPLURIEMPLEO() As Global.System.String
        Get
            Return Me._NUMEROPLURIEMPLEO
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("NUMEROPLURIEMPLEO")
            ' Nothing is allowed because of the True argument, matching the IsNullable:=True
            ' attribute above. Both must agree for the setter and the model mapping to accept the
            ' same values.
            Me._NUMEROPLURIEMPLEO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "NUMEROPLURIEMPLEO")
            Me.ReportPropertyChanged("NUMEROPLURIEMPLEO")
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing on every new instance, including those built by the factory, because the
    ''' factory takes no argument for it.
    ''' </summary>
    Private _NUMEROPLURIEMPLEO As Global.System.String

End Class
