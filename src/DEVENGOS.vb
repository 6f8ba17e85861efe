Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' One payroll payment row mapped to the DEVENGOS entity type of the Model namespace. IsReference
''' on the data contract lets graphs that point back to the same instance serialize each object once
''' instead of recursing.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="DEVENGOS")>
<DataContractAttribute(IsReference:=True)>
Public Class DEVENGOS
    Inherits EntityObject

    ''' <summary>
    ''' Backing storage for the mapped properties. In this class these fields are written only
    ''' inside the property setters, so every change passes through ReportPropertyChanging and
    ''' ReportPropertyChanged.
    ''' </summary>
    Private _IDDEVENGO As Integer
    ''' <summary>
    ''' Nullable fields like this one start as Nothing, not 0, on every instance from New or
    ''' CreateDEVENGOS. Code that looks for a missing recipient id must test HasValue rather than
    ''' compare with 0, because comparing a Nothing Integer? with 0 in VB gives Nothing, not True.
    ''' </summary>
    Private _IDPERCEPTOR As Integer?
    ''' <summary>
    ''' AÑOMES reads this value through FECHA three times on each get. With the default
    ''' Date.MinValue, that property yields "1 01 - " followed by the month text for 1, because the
    ''' year is not padded.
    ''' </summary>
    Private _FECHA As Date
    ''' <summary>
    ''' No code in this class ties this id to the CLAVE alias or to any ENUMERACIONES navigation.
    ''' Setting either one leaves the other as it was.
    ''' </summary>
    Private _IDCLAVE As Integer?
    Private _IDSUBCLAVE As Integer?
    ''' <summary>
    ''' The amount fields from here to _INGRESOSACUENTAREPERCUTIDOS use Decimal rather than Double,
    ''' so decimal fractions are exact. For example, 0.10 plus 0.20 gives exactly 0.30, where Double
    ''' would not.
    ''' </summary>
    Private _PERCEPCIONESINTEGRAS As Decimal?
    Private _RETENCIONES As Decimal?
    Private _VALORACION As Decimal?
    Private _INGRESOSACUENTAEFECTUADOS As Decimal?
    Private _INGRESOSACUENTAREPERCUTIDOS As Decimal?
    ''' <summary>
    ''' This holds a whole date, so two rows with the same birth year but different days compare
    ''' unequal. Code that groups or compares by year must take .Value.Year after checking HasValue.
    ''' </summary>
    Private _AÑONACIMIENTO As Date?
    Private _IDSITUACIONFAMILIAR As Integer?
    Private _NIFCONYUGE As String
    Private _IDDISCAPACIDAD As Integer?
    Private _IDCONTRATOORELACION As Integer?
    ''' <summary>
    ''' The two movilidad flags are independent. No code here sets one from the other, so True in
    ''' one and False in the other is a valid stored state.
    ''' </summary>
    Private _MOVILIDADGEOGRAFICA2014 As Boolean
    Private _MOVILIDADGEOGRAFICA As Boolean
    ''' <summary>
    ''' The mapped short property and the long-name alias near the end of the class both reach this
    ''' one field. Both paths go through the short property's setter.
    ''' </summary>
    Private _ADQOREHVIVIENDAFINANAJENA As Integer?
    Private _REDUCCIONES As Decimal?
    Private _GASTOSDEDUCIBLES As Decimal?
    Private _PENSIONESCOMPENSATORIAS As Decimal?
    Private _ANUALIDADESALIMENTOS As Decimal?
    ''' <summary>
    ''' The counts from here to _DAMAYORIGUAL65PORENT come in adjacent TOTAL and PORENTERO (or
    ''' PORENT) pairs, except the three COMPUTODEHIJO fields. Some pairs carry shortened names that
    ''' long-name aliases at the end of the class forward to.
    ''' </summary>
    Private _DESCENDIENTEMENOR3AÑOSTOTAL As Integer?
    Private _DMENOR3AÑOSPORENTERO As Integer?
    Private _DESCENDIENTESRESTOTOTAL As Integer?
    Private _DESCENDIENTESRESTOPORENTERO As Integer?
    Private _ASCENDIENTESMENOR75TOTAL As Integer?
    Private _ASCENDIENTESMENOR75PORENTERO As Integer?
    Private _ASCENDIENTESMAYORIGUAL75TOTAL As Integer?
    Private _AMAYORIGUAL75PORENTERO As Integer?
    ''' <summary>
    ''' The three COMPUTODEHIJO fields are separate nullable counts. This class enforces no relation
    ''' among them or with any descendant count.
    ''' </summary>
    Private _COMPUTODEHIJO1 As Integer?
    Private _COMPUTODEHIJO2 As Integer?
    Private _COMPUTODEHIJO3 As Integer?
    ''' <summary>
    ''' The DD fields are reached both through their own mapped properties and through the
    ''' DISCAPACIDADDESCENDIENTE aliases. The DA fields are reached the same way through the
    ''' DISCAPACIDADASCENDIENTE aliases. Each field still has only the one mapped property that
    ''' reports its changes.
    ''' </summary>
    Private _DDMAYORIGUAL33YMENOR65TOTAL As Integer?
    Private _DDMAYORIGUAL33YMENOR65PORENT As Integer?
    Private _DDMOVILIDADREDUCIDATOTAL As Integer?
    Private _DDMOVILIDADREDUCIDAPORENT As Integer?
    Private _DDMAYORIGUAL65TOTAL As Integer?
    Private _DDMAYORIGUAL65PORENT As Integer?
    Private _DAMAYORIGUAL33YMENOR65TOTAL As Integer?
    Private _DAMAYORIGUAL33YMENOR65PORENT As Integer?
    Private _DAMOVILIDADREDUCIDATOTAL As Integer?
    Private _DAMOVILIDADREDUCIDAPORENT As Integer?
    Private _DAMAYORIGUAL65TOTAL As Integer?
    Private _DAMAYORIGUAL65PORENT As Integer?
    Private _EJERCICIO As Integer?
    Private _MES As Integer?
    Private _CONCEPTO As String
    Private _ORIGENDATO As String
    Private _IDNOMINA As Integer?
    ''' <summary>
    ''' Fiscalizada reads only this field, through its property. HasValue alone decides that flag,
    ''' and this class never compares the stored date with anything.
    ''' </summary>
    Private _FECHAFISCALIZACION As Date?
    Private _IDDECLARACION As Integer?

    ''' <summary>
    ''' With this constructor FECHA stays at Date.MinValue and both Boolean flags stay False until
    ''' something sets them.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets only the four non-nullable scalars. Every other scalar stays Nothing and every
    ''' navigation stays unset, so a record built here has no recipient, payroll, declaration or
    ''' category link until one is assigned.
    ''' </summary>
    Public Shared Function CreateDEVENGOS(idDevengoValue As Integer, fechaValue As Date, movilidadGeografica2014Value As Boolean, movilidadGeograficaValue As Boolean) As DEVENGOS
        ' New leaves every field at its default before the four assignments below. Each assignment
        ' then runs the full property setter, Report calls included, rather than writing the field
        ' directly.
        Dim e As New DEVENGOS()
        ' _IDDEVENGO starts at 0. Passing 0 as idDevengoValue therefore skips the key setter's
        ' body and raises no notification. Passing 42 raises Changing, stores 42 and raises
        ' Changed.
        e.IDDEVENGO = idDevengoValue
        ' This assignment runs even when fechaValue is Date.MinValue, which reads the same as the
        ' default. The FECHA setter still reports a change, because it does not compare old and
        ' new values.
        e.FECHA = fechaValue
        ' Both flags are assigned explicitly, so passing False still runs the setter and reports a
        ' change, although the stored value stays False.
        e.MOVILIDADGEOGRAFICA2014 = movilidadGeografica2014Value
        e.MOVILIDADGEOGRAFICA = movilidadGeograficaValue
        ' The instance is returned without being added to any context. Attaching it or adding it
        ' is up to the caller, and until then the Report calls in the setters go to no tracked
        ' entry.
        Return e
    End Function

    ''' <summary>
    ''' The entity key: the only property marked EntityKeyProperty, and it cannot be Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDDEVENGO As Integer
        Get
            ' The getter reads the field directly, so a get never calls into the change tracker
            ' and never raises an event. Every scalar getter below works the same way.
            Return _IDDEVENGO
        End Get
        Set(value As Integer)
            ' Only the key setter skips equal values. Reassigning the same key therefore raises no
            ' change notification. Entity Framework refuses a real key change on an entity it
            ' already tracks.
            If (_IDDEVENGO <> value) Then
                ' This call comes before the field changes so the tracker can still read the old
                ' value. If it ran after the assignment, the new value would be recorded as the
                ' original and the change could be lost on save.
                ReportPropertyChanging("IDDEVENGO")
                ' For an Integer, SetValidValue returns the value as given. No range is enforced
                ' on the key, so negative or zero keys pass through this setter.
                _IDDEVENGO = StructuralObject.SetValidValue(value, "IDDEVENGO")
                ' This is raised only after the field holds the new value. A PropertyChanged
                ' listener that reads IDDEVENGO when 5 is replaced by 7 therefore sees 7, not 5.
                ReportPropertyChanged("IDDEVENGO")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This scalar and the PERCEPTORES navigation further down are separate properties. Nothing in
    ''' this class copies one into the other. IDNOMINA with NOMINAS and IDDECLARACION with
    ''' DECLARACIONESDEVENGOS stand in the same relation.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDPERCEPTOR As Integer?
        Get
            Return _IDPERCEPTOR
        End Get
        Set(value As Integer?)
            ' Unlike the key setter, this setter and every other scalar setter below report a
            ' change even when the new value equals the old one. A repeated assignment of the same
            ' value still reaches the change tracker.
            ReportPropertyChanging("IDPERCEPTOR")
            ' Nothing passes through unchanged, so assigning Nothing here is how the recipient id
            ' is cleared. That assignment also reports a change.
            _IDPERCEPTOR = StructuralObject.SetValidValue(value, "IDPERCEPTOR")
            ReportPropertyChanged("IDPERCEPTOR")
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable, so it always holds a date. AÑOMES reads its year and month.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FECHA As Date
        Get
            ' For a row whose FECHA was never set, this returns Date.MinValue, never Nothing.
            ' Callers cannot tell "unset" apart from a real Date.MinValue.
            Return _FECHA
        End Get
        Set(value As Date)
            ReportPropertyChanging("FECHA")
            ' SetValidValue checks no range for a Date, so Date.MinValue and far-future dates are
            ' both stored as given.
            _FECHA = StructuralObject.SetValidValue(value, "FECHA")
            ReportPropertyChanged("FECHA")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDCLAVE As Integer?
        Get
            Return _IDCLAVE
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("IDCLAVE")
            ' The setter accepts any Integer or Nothing. Nothing here checks that the id matches
            ' an existing ENUMERACIONES row.
            _IDCLAVE = StructuralObject.SetValidValue(value, "IDCLAVE")
            ReportPropertyChanged("IDCLAVE")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDSUBCLAVE As Integer?
        Get
            Return _IDSUBCLAVE
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("IDSUBCLAVE")
            ' IDSUBCLAVE is set independently of IDCLAVE. No code here requires the sub-id to fit
            ' the chosen IDCLAVE, and clearing IDCLAVE leaves IDSUBCLAVE as it was.
            _IDSUBCLAVE = StructuralObject.SetValidValue(value, "IDSUBCLAVE")
            ReportPropertyChanged("IDSUBCLAVE")
        End Set
    End Property

    ''' <summary>
    ''' Amounts are Decimal?, and Nothing stays distinct from zero. In VB, arithmetic with a Nothing
    ''' operand gives Nothing, so sums over these fields must handle Nothing explicitly or the whole
    ''' total becomes Nothing. The setter checks no sign or range.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PERCEPCIONESINTEGRAS As Decimal?
        Get
            ' When a missing amount should count as zero, read it with GetValueOrDefault(). That
            ' returns 0 for Nothing, so 1000 plus the result gives 1000 rather than Nothing.
            Return _PERCEPCIONESINTEGRAS
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("PERCEPCIONESINTEGRAS")
            ' Decimal keeps the scale it is given: 100.50 is stored as 100.50 and keeps its
            ' trailing zero. Two equal amounts with different scales still compare equal.
            _PERCEPCIONESINTEGRAS = StructuralObject.SetValidValue(value, "PERCEPCIONESINTEGRAS")
            ReportPropertyChanged("PERCEPCIONESINTEGRAS")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RETENCIONES As Decimal?
        Get
            Return _RETENCIONES
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("RETENCIONES")
            _RETENCIONES = StructuralObject.SetValidValue(value, "RETENCIONES")
            ReportPropertyChanged("RETENCIONES")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property VALORACION As Decimal?
        Get
            Return _VALORACION
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("VALORACION")
            _VALORACION = StructuralObject.SetValidValue(value, "VALORACION")
            ReportPropertyChanged("VALORACION")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property INGRESOSACUENTAEFECTUADOS As Decimal?
        Get
            Return _INGRESOSACUENTAEFECTUADOS
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("INGRESOSACUENTAEFECTUADOS")
            ' INGRESOSACUENTAEFECTUADOS and INGRESOSACUENTAREPERCUTIDOS are separate fields.
            ' Setting one never updates the other, and no total of the two is kept.
            _INGRESOSACUENTAEFECTUADOS = StructuralObject.SetValidValue(value, "INGRESOSACUENTAEFECTUADOS")
            ReportPropertyChanged("INGRESOSACUENTAEFECTUADOS")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property INGRESOSACUENTAREPERCUTIDOS As Decimal?
        Get
            Return _INGRESOSACUENTAREPERCUTIDOS
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("INGRESOSACUENTAREPERCUTIDOS")
            _INGRESOSACUENTAREPERCUTIDOS = StructuralObject.SetValidValue(value, "INGRESOSACUENTAREPERCUTIDOS")
            ReportPropertyChanged("INGRESOSACUENTAREPERCUTIDOS")
        End Set
    End Property

    ''' <summary>
    ''' Holds a full Date? value, not an integer year, even though the name refers to a year.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AÑONACIMIENTO As Date?
        Get
            ' Any time of day in the assigned value is kept. Two values for the same birth date
            ' can differ in their time part and then compare unequal.
            Return _AÑONACIMIENTO
        End Get
        Set(value As Date?)
            ReportPropertyChanging("AÑONACIMIENTO")
            _AÑONACIMIENTO = StructuralObject.SetValidValue(value, "AÑONACIMIENTO")
            ReportPropertyChanged("AÑONACIMIENTO")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDSITUACIONFAMILIAR As Integer?
        Get
            ' Nothing here means no situation id has been set. The property is independent of the
            ' SITUACIONFAMILIAR alias, which reads the ENUMERACIONES2 navigation instead of this
            ' id.
            Return _IDSITUACIONFAMILIAR
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("IDSITUACIONFAMILIAR")
            _IDSITUACIONFAMILIAR = StructuralObject.SetValidValue(value, "IDSITUACIONFAMILIAR")
            ReportPropertyChanged("IDSITUACIONFAMILIAR")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NIFCONYUGE As String
        Get
            ' The string is returned exactly as it was assigned. This class does no trimming, case
            ' change or format check.
            Return _NIFCONYUGE
        End Get
        Set(value As String)
            ReportPropertyChanging("NIFCONYUGE")
            ' The True argument lets Nothing through for this string. CONCEPTO and ORIGENDATO
            ' below are treated the same way.
            _NIFCONYUGE = StructuralObject.SetValidValue(value, True, "NIFCONYUGE")
            ReportPropertyChanged("NIFCONYUGE")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDDISCAPACIDAD As Integer?
        Get
            ' The property is independent of the DISCAPACIDAD alias, which reads the
            ' ENUMERACIONES1 navigation rather than this id. Writing one leaves the other
            ' unchanged.
            Return _IDDISCAPACIDAD
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("IDDISCAPACIDAD")
            _IDDISCAPACIDAD = StructuralObject.SetValidValue(value, "IDDISCAPACIDAD")
            ReportPropertyChanged("IDDISCAPACIDAD")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDCONTRATOORELACION As Integer?
        Get
            ' The property is independent of the CONTRATO alias, which reads ENUMERACIONES over
            ' DEVENGOS_FK_01. No code here copies one into the other.
            Return _IDCONTRATOORELACION
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("IDCONTRATOORELACION")
            _IDCONTRATOORELACION = StructuralObject.SetValidValue(value, "IDCONTRATOORELACION")
            ReportPropertyChanged("IDCONTRATOORELACION")
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable, so every row has a definite True or False here. The value is False on an
    ''' instance from New() that was never assigned.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property MOVILIDADGEOGRAFICA2014 As Boolean
        Get
            Return _MOVILIDADGEOGRAFICA2014
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("MOVILIDADGEOGRAFICA2014")
            ' For a Boolean, SetValidValue returns the value as given. The Report pair around it
            ' is the only side effect of the setter.
            _MOVILIDADGEOGRAFICA2014 = StructuralObject.SetValidValue(value, "MOVILIDADGEOGRAFICA2014")
            ReportPropertyChanged("MOVILIDADGEOGRAFICA2014")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ADQOREHVIVIENDAFINANAJENA As Integer?
        Get
            ' ADQUISICIONOREHABILITACIONVIVIENDAFINANCIACIONAJENA returns this same value by
            ' calling this getter.
            Return _ADQOREHVIVIENDAFINANAJENA
        End Get
        Set(value As Integer?)
            ' Writes made through the long-name alias also land in this setter. This Report pair
            ' therefore fires for a change made through either name, always under the short name.
            ReportPropertyChanging("ADQOREHVIVIENDAFINANAJENA")
            _ADQOREHVIVIENDAFINANAJENA = StructuralObject.SetValidValue(value, "ADQOREHVIVIENDAFINANAJENA")
            ReportPropertyChanged("ADQOREHVIVIENDAFINANAJENA")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property REDUCCIONES As Decimal?
        Get
            Return _REDUCCIONES
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("REDUCCIONES")
            _REDUCCIONES = StructuralObject.SetValidValue(value, "REDUCCIONES")
            ReportPropertyChanged("REDUCCIONES")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property GASTOSDEDUCIBLES As Decimal?
        Get
            ' REDUCCIONES, GASTOSDEDUCIBLES, PENSIONESCOMPENSATORIAS and ANUALIDADESALIMENTOS are
            ' each stored on their own. This class computes no total or net amount from them.
            Return _GASTOSDEDUCIBLES
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("GASTOSDEDUCIBLES")
            _GASTOSDEDUCIBLES = StructuralObject.SetValidValue(value, "GASTOSDEDUCIBLES")
            ReportPropertyChanged("GASTOSDEDUCIBLES")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PENSIONESCOMPENSATORIAS As Decimal?
        Get
            Return _PENSIONESCOMPENSATORIAS
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("PENSIONESCOMPENSATORIAS")
            _PENSIONESCOMPENSATORIAS = StructuralObject.SetValidValue(value, "PENSIONESCOMPENSATORIAS")
            ReportPropertyChanged("PENSIONESCOMPENSATORIAS")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ANUALIDADESALIMENTOS As Decimal?
        Get
            Return _ANUALIDADESALIMENTOS
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("ANUALIDADESALIMENTOS")
            _ANUALIDADESALIMENTOS = StructuralObject.SetValidValue(value, "ANUALIDADESALIMENTOS")
            ReportPropertyChanged("ANUALIDADESALIMENTOS")
        End Set
    End Property

    ''' <summary>
    ''' This class does not tie any PORENTERO count to its TOTAL partner. Either value may be
    ''' Nothing, and neither limits the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DESCENDIENTEMENOR3AÑOSTOTAL As Integer?
        Get
            ' Unlike DMENOR3AÑOSPORENTERO, this TOTAL property has no long-name alias. It is
            ' reached only by this name.
            Return _DESCENDIENTEMENOR3AÑOSTOTAL
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("DESCENDIENTEMENOR3AÑOSTOTAL")
            _DESCENDIENTEMENOR3AÑOSTOTAL = StructuralObject.SetValidValue(value, "DESCENDIENTEMENOR3AÑOSTOTAL")
            ReportPropertyChanged("DESCENDIENTEMENOR3AÑOSTOTAL")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DMENOR3AÑOSPORENTERO As Integer?
        Get
            ' DESCENDIENTEMENOR3AÑOSPORENTERO returns this same value through this getter.
            Return _DMENOR3AÑOSPORENTERO
        End Get
        Set(value As Integer?)
            ' Changes made through DESCENDIENTEMENOR3AÑOSPORENTERO arrive here, so they are
            ' reported under the name DMENOR3AÑOSPORENTERO.
            ReportPropertyChanging("DMENOR3AÑOSPORENTERO")
            _DMENOR3AÑOSPORENTERO = StructuralObject.SetValidValue(value, "DMENOR3AÑOSPORENTERO")
            ReportPropertyChanged("DMENOR3AÑOSPORENTERO")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DESCENDIENTESRESTOTOTAL As Integer?
        Get
            Return _DESCENDIENTESRESTOTOTAL
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("DESCENDIENTESRESTOTOTAL")
            _DESCENDIENTESRESTOTOTAL = StructuralObject.SetValidValue(value, "DESCENDIENTESRESTOTOTAL")
            ReportPropertyChanged("DESCENDIENTESRESTOTOTAL")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DESCENDIENTESRESTOPORENTERO As Integer?
        Get
            Return _DESCENDIENTESRESTOPORENTERO
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("DESCENDIENTESRESTOPORENTERO")
            _DESCENDIENTESRESTOPORENTERO = StructuralObject.SetValidValue(value, "DESCENDIENTESRESTOPORENTERO")
            ReportPropertyChanged("DESCENDIENTESRESTOPORENTERO")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ASCENDIENTESMENOR75TOTAL As Integer?
        Get
            Return _ASCENDIENTESMENOR75TOTAL
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("ASCENDIENTESMENOR75TOTAL")
            _ASCENDIENTESMENOR75TOTAL = StructuralObject.SetValidValue(value, "ASCENDIENTESMENOR75TOTAL")
            ReportPropertyChanged("ASCENDIENTESMENOR75TOTAL")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ASCENDIENTESMENOR75PORENTERO As Integer?
        Get
            Return _ASCENDIENTESMENOR75PORENTERO
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("ASCENDIENTESMENOR75PORENTERO")
            _ASCENDIENTESMENOR75PORENTERO = StructuralObject.SetValidValue(value, "ASCENDIENTESMENOR75PORENTERO")
            ReportPropertyChanged("ASCENDIENTESMENOR75PORENTERO")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ASCENDIENTESMAYORIGUAL75TOTAL As Integer?
        Get
            Return _ASCENDIENTESMAYORIGUAL75TOTAL
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("ASCENDIENTESMAYORIGUAL75TOTAL")
            _ASCENDIENTESMAYORIGUAL75TOTAL = StructuralObject.SetValidValue(value, "ASCENDIENTESMAYORIGUAL75TOTAL")
            ReportPropertyChanged("ASCENDIENTESMAYORIGUAL75TOTAL")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AMAYORIGUAL75PORENTERO As Integer?
        Get
            ' ASCENDIENTESMAYORIGUAL75PORENTERO returns this same value through this getter.
            Return _AMAYORIGUAL75PORENTERO
        End Get
        Set(value As Integer?)
            ' Changes made through ASCENDIENTESMAYORIGUAL75PORENTERO arrive here and are reported
            ' under AMAYORIGUAL75PORENTERO.
            ReportPropertyChanging("AMAYORIGUAL75PORENTERO")
            _AMAYORIGUAL75PORENTERO = StructuralObject.SetValidValue(value, "AMAYORIGUAL75PORENTERO")
            ReportPropertyChanged("AMAYORIGUAL75PORENTERO")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMPUTODEHIJO1 As Integer?
        Get
            ' Nothing and 0 are distinct here. A row with Nothing has no recorded value, which is
            ' not the same as a recorded zero.
            Return _COMPUTODEHIJO1
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("COMPUTODEHIJO1")
            _COMPUTODEHIJO1 = StructuralObject.SetValidValue(value, "COMPUTODEHIJO1")
            ReportPropertyChanged("COMPUTODEHIJO1")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMPUTODEHIJO2 As Integer?
        Get
            Return _COMPUTODEHIJO2
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("COMPUTODEHIJO2")
            _COMPUTODEHIJO2 = StructuralObject.SetValidValue(value, "COMPUTODEHIJO2")
            ReportPropertyChanged("COMPUTODEHIJO2")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMPUTODEHIJO3 As Integer?
        Get
            Return _COMPUTODEHIJO3
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("COMPUTODEHIJO3")
            _COMPUTODEHIJO3 = StructuralObject.SetValidValue(value, "COMPUTODEHIJO3")
            ReportPropertyChanged("COMPUTODEHIJO3")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DDMAYORIGUAL33YMENOR65TOTAL As Integer?
        Get
            ' DISCAPACIDADDESCENDIENTEMAYORIGUAL33YMENOR65TOTAL returns this same value through
            ' this getter.
            Return _DDMAYORIGUAL33YMENOR65TOTAL
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("DDMAYORIGUAL33YMENOR65TOTAL")
            _DDMAYORIGUAL33YMENOR65TOTAL = StructuralObject.SetValidValue(value, "DDMAYORIGUAL33YMENOR65TOTAL")
            ReportPropertyChanged("DDMAYORIGUAL33YMENOR65TOTAL")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DDMAYORIGUAL33YMENOR65PORENT As Integer?
        Get
            ' DISCAPACIDADDESCENDIENTEMAYORIGUAL33YMENOR65PORENTERO returns this value. Note that
            ' this mapped name ends in PORENT, while the alias name ends in PORENTERO.
            Return _DDMAYORIGUAL33YMENOR65PORENT
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("DDMAYORIGUAL33YMENOR65PORENT")
            _DDMAYORIGUAL33YMENOR65PORENT = StructuralObject.SetValidValue(value, "DDMAYORIGUAL33YMENOR65PORENT")
            ReportPropertyChanged("DDMAYORIGUAL33YMENOR65PORENT")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DDMOVILIDADREDUCIDATOTAL As Integer?
        Get
            Return _DDMOVILIDADREDUCIDATOTAL
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("DDMOVILIDADREDUCIDATOTAL")
            _DDMOVILIDADREDUCIDATOTAL = StructuralObject.SetValidValue(value, "DDMOVILIDADREDUCIDATOTAL")
            ReportPropertyChanged("DDMOVILIDADREDUCIDATOTAL")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DDMOVILIDADREDUCIDAPORENT As Integer?
        Get
            Return _DDMOVILIDADREDUCIDAPORENT
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("DDMOVILIDADREDUCIDAPORENT")
            _DDMOVILIDADREDUCIDAPORENT = StructuralObject.SetValidValue(value, "DDMOVILIDADREDUCIDAPORENT")
            ReportPropertyChanged("DDMOVILIDADREDUCIDAPORENT")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DDMAYORIGUAL65TOTAL As Integer?
        Get
            Return _DDMAYORIGUAL65TOTAL
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("DDMAYORIGUAL65TOTAL")
            _DDMAYORIGUAL65TOTAL = StructuralObject.SetValidValue(value, "DDMAYORIGUAL65TOTAL")
            ReportPropertyChanged("DDMAYORIGUAL65TOTAL")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DDMAYORIGUAL65PORENT As Integer?
        Get
            Return _DDMAYORIGUAL65PORENT
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("DDMAYORIGUAL65PORENT")
            _DDMAYORIGUAL65PORENT = StructuralObject.SetValidValue(value, "DDMAYORIGUAL65PORENT")
            ReportPropertyChanged("DDMAYORIGUAL65PORENT")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DAMAYORIGUAL33YMENOR65TOTAL As Integer?
        Get
            ' DISCAPACIDADASCENDIENTEMAYORIGUAL33YMENOR65TOTAL returns this same value through
            ' this getter.
            Return _DAMAYORIGUAL33YMENOR65TOTAL
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("DAMAYORIGUAL33YMENOR65TOTAL")
            _DAMAYORIGUAL33YMENOR65TOTAL = StructuralObject.SetValidValue(value, "DAMAYORIGUAL33YMENOR65TOTAL")
            ReportPropertyChanged("DAMAYORIGUAL33YMENOR65TOTAL")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DAMAYORIGUAL33YMENOR65PORENT As Integer?
        Get
            Return _DAMAYORIGUAL33YMENOR65PORENT
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("DAMAYORIGUAL33YMENOR65PORENT")
            _DAMAYORIGUAL33YMENOR65PORENT = StructuralObject.SetValidValue(value, "DAMAYORIGUAL33YMENOR65PORENT")
            ReportPropertyChanged("DAMAYORIGUAL33YMENOR65PORENT")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DAMOVILIDADREDUCIDATOTAL As Integer?
        Get
            Return _DAMOVILIDADREDUCIDATOTAL
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("DAMOVILIDADREDUCIDATOTAL")
            _DAMOVILIDADREDUCIDATOTAL = StructuralObject.SetValidValue(value, "DAMOVILIDADREDUCIDATOTAL")
            ReportPropertyChanged("DAMOVILIDADREDUCIDATOTAL")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DAMOVILIDADREDUCIDAPORENT As Integer?
        Get
            Return _DAMOVILIDADREDUCIDAPORENT
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("DAMOVILIDADREDUCIDAPORENT")
            _DAMOVILIDADREDUCIDAPORENT = StructuralObject.SetValidValue(value, "DAMOVILIDADREDUCIDAPORENT")
            ReportPropertyChanged("DAMOVILIDADREDUCIDAPORENT")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DAMAYORIGUAL65TOTAL As Integer?
        Get
            Return _DAMAYORIGUAL65TOTAL
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("DAMAYORIGUAL65TOTAL")
            _DAMAYORIGUAL65TOTAL = StructuralObject.SetValidValue(value, "DAMAYORIGUAL65TOTAL")
            ReportPropertyChanged("DAMAYORIGUAL65TOTAL")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DAMAYORIGUAL65PORENT As Integer?
        Get
            Return _DAMAYORIGUAL65PORENT
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("DAMAYORIGUAL65PORENT")
            _DAMAYORIGUAL65PORENT = StructuralObject.SetValidValue(value, "DAMAYORIGUAL65PORENT")
            ReportPropertyChanged("DAMAYORIGUAL65PORENT")
        End Set
    End Property

    ''' <summary>
    ''' EJERCICIO and MES are stored as given, with no range check. Nothing here derives them from
    ''' FECHA or keeps them in step with it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EJERCICIO As Integer?
        Get
            Return _EJERCICIO
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("EJERCICIO")
            ' Setting EJERCICIO changes nothing in AÑOMES, which always takes its year from FECHA.
            _EJERCICIO = StructuralObject.SetValidValue(value, "EJERCICIO")
            ReportPropertyChanged("EJERCICIO")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MES As Integer?
        Get
            Return _MES
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("MES")
            ' AÑOMES takes its month from FECHA, never from this value. Setting MES to 4 on a row
            ' whose FECHA falls in month 3 still leaves AÑOMES showing 03.
            _MES = StructuralObject.SetValidValue(value, "MES")
            ReportPropertyChanged("MES")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CONCEPTO As String
        Get
            Return _CONCEPTO
        End Get
        Set(value As String)
            ReportPropertyChanging("CONCEPTO")
            ' As with NIFCONYUGE, Nothing is accepted and the text is stored unchanged. This
            ' setter checks no length.
            _CONCEPTO = StructuralObject.SetValidValue(value, True, "CONCEPTO")
            ReportPropertyChanged("CONCEPTO")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ORIGENDATO As String
        Get
            Return _ORIGENDATO
        End Get
        Set(value As String)
            ReportPropertyChanging("ORIGENDATO")
            _ORIGENDATO = StructuralObject.SetValidValue(value, True, "ORIGENDATO")
            ReportPropertyChanged("ORIGENDATO")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDNOMINA As Integer?
        Get
            Return _IDNOMINA
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("IDNOMINA")
            _IDNOMINA = StructuralObject.SetValidValue(value, "IDNOMINA")
            ReportPropertyChanged("IDNOMINA")
        End Set
    End Property

    ''' <summary>
    ''' Assigning a date here is what makes Fiscalizada True.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAFISCALIZACION As Date?
        Get
            ' HasValue on this result is the whole test behind Fiscalizada.
            Return _FECHAFISCALIZACION
        End Get
        Set(value As Date?)
            ' Each set here also changes what Fiscalizada returns, but only FECHAFISCALIZACION is
            ' reported. Views bound to Fiscalizada are not told of the change.
            ReportPropertyChanging("FECHAFISCALIZACION")
            _FECHAFISCALIZACION = StructuralObject.SetValidValue(value, "FECHAFISCALIZACION")
            ReportPropertyChanged("FECHAFISCALIZACION")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDDECLARACION As Integer?
        Get
            Return _IDDECLARACION
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("IDDECLARACION")
            _IDDECLARACION = StructuralObject.SetValidValue(value, "IDDECLARACION")
            ReportPropertyChanged("IDDECLARACION")
        End Set
    End Property

    ''' <summary>
    ''' Navigation properties are excluded from XML and SOAP serialization but kept as data members.
    ''' Only DataContract serialization carries the related entities. The getter can return Nothing
    ''' when the related declaration has not been loaded.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "DEVENGOS_FK_08", "DECLARACIONESDEVENGOS")>
    Public Property DECLARACIONESDEVENGOS As DECLARACIONESDEVENGOS
        Get
            ' The cast is needed because RelationshipManager is reached through the
            ' IEntityWithRelationships interface. The reference is looked up on every get by the
            ' namespace-qualified association name and the target role name.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DECLARACIONESDEVENGOS)("Model.DEVENGOS_FK_08", "DECLARACIONESDEVENGOS").Value
        End Get
        Set(value As DECLARACIONESDEVENGOS)
            ' The setter writes through the same reference the getter reads, so the next get
            ' returns the object just assigned.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DECLARACIONESDEVENGOS)("Model.DEVENGOS_FK_08", "DECLARACIONESDEVENGOS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property DECLARACIONESDEVENGOSReference As EntityReference(Of DECLARACIONESDEVENGOS)
        Get
            ' This returns the reference object itself, which is not Nothing even while its Value
            ' is Nothing. Callers can test IsLoaded or call Load on it without first checking for
            ' a link.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DECLARACIONESDEVENGOS)("Model.DEVENGOS_FK_08", "DECLARACIONESDEVENGOS")
        End Get
        Set(value As EntityReference(Of DECLARACIONESDEVENGOS))
            ' A Nothing value is ignored, so assigning Nothing here never clears the link. Setting
            ' DECLARACIONESDEVENGOS itself to Nothing clears it through the reference's Value.
            If (Not value Is Nothing) Then
                ' Both string arguments must match the ones the DECLARACIONESDEVENGOS property
                ' uses. Otherwise the reference handed in would belong to a different association
                ' than the one its getter reads.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DECLARACIONESDEVENGOS)("Model.DEVENGOS_FK_08", "DECLARACIONESDEVENGOS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The five ENUMERACIONES links differ only by association name, DEVENGOS_FK_01 to
    ''' DEVENGOS_FK_05. The numbers in the property names carry no meaning of their own. The aliases
    ''' CONTRATO, DISCAPACIDAD, SITUACIONFAMILIAR, CLAVE and SUBCLAVE further down map to them in
    ''' that order.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "DEVENGOS_FK_01", "ENUMERACIONES")>
    Public Property ENUMERACIONES As ENUMERACIONES
        Get
            ' The role name ENUMERACIONES is the same in all five links. When this pattern is
            ' copied for another link, the association name in every string of that property must
            ' be changed as well.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_01", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            ' Assigning here also changes what CONTRATO returns, because CONTRATO forwards to this
            ' property.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ENUMERACIONESReference As EntityReference(Of ENUMERACIONES)
        Get
            ' The returned reference is not Nothing even when no category is linked. Check its
            ' Value or EntityKey to find out whether a link exists.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_01", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            ' As with the declaration reference, Nothing is ignored. The same holds for every
            ' Reference setter below.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "DEVENGOS_FK_02", "ENUMERACIONES")>
    Public Property ENUMERACIONES1 As ENUMERACIONES
        Get
            ' The DISCAPACIDAD alias reads this property. DEVENGOS_FK_02 is the only string that
            ' separates this link from the one behind ENUMERACIONES.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_02", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            ' Assignments made through the DISCAPACIDAD alias land here and replace any category
            ' linked over DEVENGOS_FK_02.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_02", "ENUMERACIONES").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ENUMERACIONES1Reference As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_02", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If (Not value Is Nothing) Then
                ' This repeats the FK_01 logic with DEVENGOS_FK_02 in both strings. If a string
                ' here named another association, ENUMERACIONES1Reference would bind to a
                ' different link than ENUMERACIONES1 reads.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_02", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "DEVENGOS_FK_03", "ENUMERACIONES")>
    Public Property ENUMERACIONES2 As ENUMERACIONES
        Get
            ' The SITUACIONFAMILIAR alias reads this property, and its setter writes here.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_03", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            ' Assigning here changes only the DEVENGOS_FK_03 link. The other four ENUMERACIONES
            ' links are untouched.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_03", "ENUMERACIONES").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ENUMERACIONES2Reference As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_03", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_03", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "DEVENGOS_FK_04", "ENUMERACIONES")>
    Public Property ENUMERACIONES3 As ENUMERACIONES
        Get
            ' The CLAVE alias reads this property, and its setter writes here.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_04", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_04", "ENUMERACIONES").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ENUMERACIONES3Reference As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_04", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_04", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "DEVENGOS_FK_05", "ENUMERACIONES")>
    Public Property ENUMERACIONES4 As ENUMERACIONES
        Get
            ' The SUBCLAVE alias reads this property, and its setter writes here.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_05", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_05", "ENUMERACIONES").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ENUMERACIONES4Reference As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_05", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.DEVENGOS_FK_05", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Association DEVENGOS_FK_06. The getter returns Nothing when no recipient is linked or the
    ''' recipient has not been loaded.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "DEVENGOS_FK_06", "PERCEPTORES")>
    Public Property PERCEPTORES As PERCEPTORES
        Get
            ' Each get goes through the relationship manager again. Code that reads the recipient
            ' many times in a loop can hold the result in a local variable.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERCEPTORES)("Model.DEVENGOS_FK_06", "PERCEPTORES").Value
        End Get
        Set(value As PERCEPTORES)
            ' The reference holds at most one recipient. Assigning another PERCEPTORES replaces
            ' the current one, and assigning Nothing removes the link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERCEPTORES)("Model.DEVENGOS_FK_06", "PERCEPTORES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from property browsers like the other Reference properties. It exposes the
    ''' EntityReference so callers can load or inspect the recipient link without going through
    ''' Value.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property PERCEPTORESReference As EntityReference(Of PERCEPTORES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERCEPTORES)("Model.DEVENGOS_FK_06", "PERCEPTORES")
        End Get
        Set(value As EntityReference(Of PERCEPTORES))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERCEPTORES)("Model.DEVENGOS_FK_06", "PERCEPTORES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Association DEVENGOS_FK_07. The getter returns Nothing when no payroll is linked or the
    ''' payroll has not been loaded.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "DEVENGOS_FK_07", "NOMINAS")>
    Public Property NOMINAS As NOMINAS
        Get
            ' A payroll that is linked but not loaded can be filled by calling
            ' NOMINASReference.Load or by an Include on the query that loaded this row.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.DEVENGOS_FK_07", "NOMINAS").Value
        End Get
        Set(value As NOMINAS)
            ' Assigning here replaces any earlier payroll link, since the reference holds at most
            ' one NOMINAS.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.DEVENGOS_FK_07", "NOMINAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property NOMINASReference As EntityReference(Of NOMINAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.DEVENGOS_FK_07", "NOMINAS")
        End Get
        Set(value As EntityReference(Of NOMINAS))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINAS)("Model.DEVENGOS_FK_07", "NOMINAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Alias over ENUMERACIONES, association DEVENGOS_FK_01. It has no Edm or DataMember attribute,
    ''' so the model and DataContract serialization ignore it. The link is stored and serialized
    ''' only through ENUMERACIONES.
    ''' </summary>
    Public Property CONTRATO As ENUMERACIONES
        Get
            ' The alias reads through the ENUMERACIONES getter, so it returns Nothing in the same
            ' cases: no link, or a link that has not been loaded.
            Return Me.ENUMERACIONES
        End Get
        Set(value As ENUMERACIONES)
            ' Assigning Nothing here clears the DEVENGOS_FK_01 link, exactly as assigning Nothing
            ' to ENUMERACIONES would. No code here writes IDCONTRATOORELACION.
            Me.ENUMERACIONES = value
        End Set
    End Property

    ''' <summary>
    ''' Alias over ENUMERACIONES1, association DEVENGOS_FK_02. Renaming or swapping the numbered
    ''' properties silently changes which link each alias reads.
    ''' </summary>
    Public Property DISCAPACIDAD As ENUMERACIONES
        Get
            ' DISCAPACIDAD returns Nothing in the same cases as ENUMERACIONES1.
            Return Me.ENUMERACIONES1
        End Get
        Set(value As ENUMERACIONES)
            ' Writing DISCAPACIDAD changes only the navigation link. No code here writes
            ' IDDISCAPACIDAD.
            Me.ENUMERACIONES1 = value
        End Set
    End Property
    ''' <summary>
    ''' Alias over ENUMERACIONES2, association DEVENGOS_FK_03.
    ''' </summary>
    Public Property SITUACIONFAMILIAR As ENUMERACIONES
        Get
            ' SITUACIONFAMILIAR returns Nothing in the same cases as ENUMERACIONES2.
            Return Me.ENUMERACIONES2
        End Get
        Set(value As ENUMERACIONES)
            ' Writing SITUACIONFAMILIAR changes only the navigation link. No code here writes
            ' IDSITUACIONFAMILIAR.
            Me.ENUMERACIONES2 = value
        End Set
    End Property
    ''' <summary>
    ''' Alias over ENUMERACIONES3, association DEVENGOS_FK_04.
    ''' </summary>
    Public Property CLAVE As ENUMERACIONES
        Get
            ' CLAVE returns Nothing in the same cases as ENUMERACIONES3.
            Return Me.ENUMERACIONES3
        End Get
        Set(value As ENUMERACIONES)
            ' Writing CLAVE changes only the DEVENGOS_FK_04 link. No code here writes IDCLAVE.
            Me.ENUMERACIONES3 = value
        End Set
    End Property
    ''' <summary>
    ''' Alias over ENUMERACIONES4, association DEVENGOS_FK_05.
    ''' </summary>
    Public Property SUBCLAVE As ENUMERACIONES
        Get
            ' SUBCLAVE returns Nothing in the same cases as ENUMERACIONES4.
            Return Me.ENUMERACIONES4
        End Get
        Set(value As ENUMERACIONES)
            ' Writing SUBCLAVE changes only the DEVENGOS_FK_05 link. No code here writes
            ' IDSUBCLAVE.
            Me.ENUMERACIONES4 = value
        End Set
    End Property
    ''' <summary>
    ''' Built from FECHA alone, so it can disagree with EJERCICIO and MES. The year comes first and
    ''' the month is padded to two digits, so month 3 becomes "03" and month 11 stays "11". That
    ''' keeps these strings in date order when sorted as text, for four-digit years. A FECHA in
    ''' month 3 of year Y gives "Y 03 - " followed by whatever tsl5.Utilidades.MesCastellano returns
    ''' for 3. The property is not mapped and not a data member, and no change is ever reported
    ''' under this name, so bound views do not refresh it when FECHA changes.
    ''' </summary>
    Public ReadOnly Property AÑOMES As String
        Get
            ' Every operand here is a String, so + concatenates. If one operand became a number,
            ' VB's + could try numeric addition instead. Only the month is padded and the year is
            ' not, so a FECHA in year 999 gives "999 ..." and sorts after "2021 ..." as text. The
            ' "0" argument to PadLeft is a one-character string used as the padding Char.
            Return Me.FECHA.Year.ToString + " " + Me.FECHA.Month.ToString.PadLeft(2, "0") + " - " + tsl5.Utilidades.MesCastellano(Me.FECHA.Month)
        End Get
    End Property

    ''' <summary>
    ''' True exactly when FECHAFISCALIZACION holds a value. Clearing that date back to Nothing makes
    ''' the row count as not audited again. The property is derived: it is never persisted and never
    ''' reports a change of its own.
    ''' </summary>
    Public ReadOnly Property Fiscalizada As Boolean
        Get
            ' FECHAFISCALIZACION is read through its property on each get, so the result follows
            ' any later assignment at once. A row with no fiscalization date returns False.
            Return Me.FECHAFISCALIZACION.HasValue()
        End Get
    End Property


    ''' <summary>
    ''' Long-name alias for ADQOREHVIVIENDAFINANAJENA. Both names share one field, and a change made
    ''' here is reported under the short mapped name. Only the short name is mapped and serialized.
    ''' </summary>
    Public Property ADQUISICIONOREHABILITACIONVIVIENDAFINANCIACIONAJENA As Integer?
        Get
            ' The getter goes through the mapped property rather than the field, so it always
            ' returns the same value as the short name.
            Return Me.ADQOREHVIVIENDAFINANAJENA
        End Get
        Set(value As Integer?)
            ' A change made here runs the short property's setter and raises PropertyChanged only
            ' under ADQOREHVIVIENDAFINANAJENA. A binding on this long name is therefore not told
            ' of the change.
            Me.ADQOREHVIVIENDAFINANAJENA = value
        End Set
    End Property

    ''' <summary>
    ''' Long-name alias for DMENOR3AÑOSPORENTERO, following the same rule as the alias above.
    ''' </summary>
    Public Property DESCENDIENTEMENOR3AÑOSPORENTERO As Integer?
        Get
            ' This returns exactly what DMENOR3AÑOSPORENTERO returns, Nothing included.
            Return Me.DMENOR3AÑOSPORENTERO
        End Get
        Set(value As Integer?)
            ' The change is reported under DMENOR3AÑOSPORENTERO only, so bindings on this long
            ' name are not notified.
            Me.DMENOR3AÑOSPORENTERO = value
        End Set
    End Property

    ''' <summary>
    ''' Long-name alias for AMAYORIGUAL75PORENTERO, following the same rule.
    ''' </summary>
    Public Property ASCENDIENTESMAYORIGUAL75PORENTERO As Integer?
        Get
            ' This returns exactly what AMAYORIGUAL75PORENTERO returns, Nothing included.
            Return Me.AMAYORIGUAL75PORENTERO
        End Get
        Set(value As Integer?)
            ' The change is reported under AMAYORIGUAL75PORENTERO only, so bindings on this long
            ' name are not notified.
            Me.AMAYORIGUAL75PORENTERO = value
        End Set
    End Property

    ''' <summary>
    ''' This and each long-name property after it alias one abbreviated DD or DA property one to
    ''' one. Each getter and setter only forwards, so the abbreviated property stays the one that is
    ''' tracked, persisted and serialized.
    ''' </summary>
    Public Property DISCAPACIDADDESCENDIENTEMAYORIGUAL33YMENOR65TOTAL As Integer?
        Get
            Return Me.DDMAYORIGUAL33YMENOR65TOTAL
        End Get
        Set(value As Integer?)
            ' The change is reported under DDMAYORIGUAL33YMENOR65TOTAL, not under this long name.
            Me.DDMAYORIGUAL33YMENOR65TOTAL = value
        End Set
    End Property

    ''' <summary>
    ''' Forwards to DDMAYORIGUAL33YMENOR65PORENT. The mapped name ends in PORENT, while this one
    ''' ends in PORENTERO.
    ''' </summary>
    Public Property DISCAPACIDADDESCENDIENTEMAYORIGUAL33YMENOR65PORENTERO As Integer?
        Get
            Return Me.DDMAYORIGUAL33YMENOR65PORENT
        End Get
        Set(value As Integer?)
            ' Changes made here are reported under DDMAYORIGUAL33YMENOR65PORENT only.
            Me.DDMAYORIGUAL33YMENOR65PORENT = value
        End Set
    End Property
    ''' <summary>
    ''' Forwards to DDMOVILIDADREDUCIDATOTAL, and its changes are reported under that name.
    ''' </summary>
    Public Property DISCAPACIDADDESCENDIENTEMOVILIDADREDUCIDATOTAL As Integer?
        Get
            Return Me.DDMOVILIDADREDUCIDATOTAL
        End Get
        Set(value As Integer?)
            Me.DDMOVILIDADREDUCIDATOTAL = value
        End Set
    End Property

    ''' <summary>
    ''' Forwards to DDMOVILIDADREDUCIDAPORENT, and its changes are reported under that name.
    ''' </summary>
    Public Property DISCAPACIDADDESCENDIENTEMOVILIDADREDUCIDAPORENTERO As Integer?
        Get
            Return Me.DDMOVILIDADREDUCIDAPORENT
        End Get
        Set(value As Integer?)
            Me.DDMOVILIDADREDUCIDAPORENT = value
        End Set
    End Property
    ''' <summary>
    ''' Forwards to DDMAYORIGUAL65TOTAL, and its changes are reported under that name.
    ''' </summary>
    Public Property DISCAPACIDADDESCENDIENTEMAYORIGUAL65TOTAL As Integer?
        Get
            Return Me.DDMAYORIGUAL65TOTAL
        End Get
        Set(value As Integer?)
            Me.DDMAYORIGUAL65TOTAL = value
        End Set
    End Property

    ''' <summary>
    ''' Forwards to DDMAYORIGUAL65PORENT, and its changes are reported under that name.
    ''' </summary>
    Public Property DISCAPACIDADDESCENDIENTEMAYORIGUAL65PORENTERO As Integer?
        Get
            Return Me.DDMAYORIGUAL65PORENT
        End Get
        Set(value As Integer?)
            Me.DDMAYORIGUAL65PORENT = value
        End Set
    End Property
    ''' <summary>
    ''' From here on the aliases forward to the DA properties. This one forwards to
    ''' DAMAYORIGUAL33YMENOR65TOTAL, and its changes are reported under that name.
    ''' </summary>
    Public Property DISCAPACIDADASCENDIENTEMAYORIGUAL33YMENOR65TOTAL As Integer?
        Get
            Return Me.DAMAYORIGUAL33YMENOR65TOTAL
        End Get
        Set(value As Integer?)
            Me.DAMAYORIGUAL33YMENOR65TOTAL = value
        End Set
    End Property

    ''' <summary>
    ''' Forwards to DAMAYORIGUAL33YMENOR65PORENT, and its changes are reported under that name.
    ''' </summary>
    Public Property DISCAPACIDADASCENDIENTEMAYORIGUAL33YMENOR65PORENTERO As Integer?
        Get
            Return Me.DAMAYORIGUAL33YMENOR65PORENT
        End Get
        Set(value As Integer?)
            Me.DAMAYORIGUAL33YMENOR65PORENT = value
        End Set
    End Property
    ''' <summary>
    ''' Forwards to DAMOVILIDADREDUCIDATOTAL, and its changes are reported under that name.
    ''' </summary>
    Public Property DISCAPACIDADASCENDIENTEMOVILIDADREDUCIDATOTAL As Integer?
        Get
            Return Me.DAMOVILIDADREDUCIDATOTAL
        End Get
        Set(value As Integer?)
            Me.DAMOVILIDADREDUCIDATOTAL = value
        End Set
    End Property

    ''' <summary>
    ''' Forwards to DAMOVILIDADREDUCIDAPORENT, and its changes are reported under that name.
    ''' </summary>
    Public Property DISCAPACIDADASCENDIENTEMOVILIDADREDUCIDAPORENTERO As Integer?
        Get
            Return Me.DAMOVILIDADREDUCIDAPORENT
        End Get
        Set(value As Integer?)
            Me.DAMOVILIDADREDUCIDAPORENT = value
        End Set
    End Property
    ''' <summary>
    ''' Forwards to DAMAYORIGUAL65TOTAL, and its changes are reported under that name.
    ''' </summary>
    Public Property DISCAPACIDADASCENDIENTEMAYORIGUAL65TOTAL As Integer?
        Get
            Return Me.DAMAYORIGUAL65TOTAL
        End Get
        Set(value As Integer?)
            Me.DAMAYORIGUAL65TOTAL = value
        End Set
    End Property

    ''' <summary>
    ''' Forwards to DAMAYORIGUAL65PORENT, and its changes are reported under that name. This is the
    ''' last alias, and no derived total of the DD or DA counts is kept in this class.
    ''' </summary>
    Public Property DISCAPACIDADASCENDIENTEMAYORIGUAL65PORENTERO As Integer?
        Get
            Return Me.DAMAYORIGUAL65PORENT
        End Get
        Set(value As Integer?)
            Me.DAMAYORIGUAL65PORENT = value
        End Set
    End Property
End Class
