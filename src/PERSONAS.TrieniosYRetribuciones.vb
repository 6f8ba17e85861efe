' Defines the scalar columns of the PERSONAS Entity Framework entity as change-tracked properties,
' each backed by a private field. Every setter runs the same three steps in a fixed order:
' ReportPropertyChanging lets the state manager of an attached entity capture the original value,
' StructuralObject.SetValidValue applies the nullability rule, and ReportPropertyChanged marks the
' property modified and raises PropertyChanged. Tracking happens only inside these setters, so
' writing a backing field directly leaves the entity unmarked and SaveChanges will not persist
' that change. EdmScalarProperty binds each property to the conceptual model by its name, and
' DataMember lets a data contract serializer carry the values.
Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Linq.Expressions
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Partial Public Class PERSONAS
    Inherits EntityObject

#Region "Propiedades de primitivos escalares"

    ''' <summary>
    ''' EntityKeyProperty:=False means changing this value never alters the entity's identity in the
    ''' state manager. IsNullable:=False matches the plain Integer type, so a newly constructed
    ''' PERSONAS holds 0 here until it is assigned, and 0 cannot be told apart from "never set".
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property TRIENIOSADMINISTRACIONA1() As Integer
        Get
            ' Reads go straight to the backing field and raise no notification; only writes are
            ' tracked.
            Return _TRIENIOSADMINISTRACIONA1
        End Get
        Set(ByVal value As Integer)
            ' Must run before the field is overwritten: on an attached entity the state manager
            ' snapshots the current value here as the original, which SaveChanges needs in order
            ' to emit an UPDATE. Calling ReportPropertyChanged on an attached entity without this
            ' matching call first makes Entity Framework throw InvalidOperationException.
            ReportPropertyChanging("TRIENIOSADMINISTRACIONA1")
            ' For an Integer, SetValidValue returns the value unchanged; no range check is made,
            ' so negatives or Integer.MaxValue are stored as given.
            _TRIENIOSADMINISTRACIONA1 = StructuralObject.SetValidValue(value, "TRIENIOSADMINISTRACIONA1")
            ' Marks the property Modified and raises PropertyChanged so bound controls refresh.
            ' The string must equal the model property name exactly, because the state manager
            ' looks the property up by it.
            ReportPropertyChanged("TRIENIOSADMINISTRACIONA1")
        End Set
    End Property
    ''' <summary>
    ''' Backing field; assigning it directly skips the notifications in the setter and the change is
    ''' neither marked nor saved.
    ''' </summary>
    Private _TRIENIOSADMINISTRACIONA1 As Integer

    ''' <summary>
    ''' Each of the three name literals in this setter must stay in step with the property name; a
    ''' literal left pointing at another property would mark that other column modified instead of
    ''' this one.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property TRIENIOSADMINISTRACIONA2() As Integer
        Get
            Return _TRIENIOSADMINISTRACIONA2
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("TRIENIOSADMINISTRACIONA2")
            _TRIENIOSADMINISTRACIONA2 = StructuralObject.SetValidValue(value, "TRIENIOSADMINISTRACIONA2")
            ReportPropertyChanged("TRIENIOSADMINISTRACIONA2")
        End Set
    End Property
    Private _TRIENIOSADMINISTRACIONA2 As Integer

    ''' <summary>
    ''' The setter never compares the old and new values, so assigning the value already held still
    ''' fires both notifications.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property TRIENIOSADMINISTRACIONC1() As Integer
        Get
            Return _TRIENIOSADMINISTRACIONC1
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("TRIENIOSADMINISTRACIONC1")
            _TRIENIOSADMINISTRACIONC1 = StructuralObject.SetValidValue(value, "TRIENIOSADMINISTRACIONC1")
            ReportPropertyChanged("TRIENIOSADMINISTRACIONC1")
        End Set
    End Property
    Private _TRIENIOSADMINISTRACIONC1 As Integer

    ''' <summary>
    ''' Same pattern as TRIENIOSADMINISTRACIONC1; the values are independent columns and nothing
    ''' here checks one against another.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property TRIENIOSADMINISTRACIONC2() As Integer
        Get
            Return _TRIENIOSADMINISTRACIONC2
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("TRIENIOSADMINISTRACIONC2")
            _TRIENIOSADMINISTRACIONC2 = StructuralObject.SetValidValue(value, "TRIENIOSADMINISTRACIONC2")
            ReportPropertyChanged("TRIENIOSADMINISTRACIONC2")
        End Set
    End Property
    Private _TRIENIOSADMINISTRACIONC2 As Integer

    ''' <summary>
    ''' Closes the ADMINISTRACION group A1, A2, C1, C2, E; no sum or cross-check across the five is
    ''' kept by these properties.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property TRIENIOSADMINISTRACIONE() As Integer
        Get
            Return _TRIENIOSADMINISTRACIONE
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("TRIENIOSADMINISTRACIONE")
            _TRIENIOSADMINISTRACIONE = StructuralObject.SetValidValue(value, "TRIENIOSADMINISTRACIONE")
            ReportPropertyChanged("TRIENIOSADMINISTRACIONE")
        End Set
    End Property
    Private _TRIENIOSADMINISTRACIONE As Integer

    ''' <summary>
    ''' The PARLAMENTO group repeats the ADMINISTRACION group field for field, but nothing here
    ''' keeps the two groups in step; updating one leaves the other untouched.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property TRIENIOSPARLAMENTOA1() As Integer
        Get
            Return _TRIENIOSPARLAMENTOA1
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("TRIENIOSPARLAMENTOA1")
            _TRIENIOSPARLAMENTOA1 = StructuralObject.SetValidValue(value, "TRIENIOSPARLAMENTOA1")
            ReportPropertyChanged("TRIENIOSPARLAMENTOA1")
        End Set
    End Property
    Private _TRIENIOSPARLAMENTOA1 As Integer

    ''' <summary>
    ''' Non-nullable Integer like its siblings, so a new entity starts at 0 here.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property TRIENIOSPARLAMENTOA2() As Integer
        Get
            Return _TRIENIOSPARLAMENTOA2
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("TRIENIOSPARLAMENTOA2")
            _TRIENIOSPARLAMENTOA2 = StructuralObject.SetValidValue(value, "TRIENIOSPARLAMENTOA2")
            ReportPropertyChanged("TRIENIOSPARLAMENTOA2")
        End Set
    End Property
    Private _TRIENIOSPARLAMENTOA2 As Integer

    ''' <summary>
    ''' Same tracked-setter pattern; any Int32 is accepted without bounds checking.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property TRIENIOSPARLAMENTOC1() As Integer
        Get
            Return _TRIENIOSPARLAMENTOC1
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("TRIENIOSPARLAMENTOC1")
            _TRIENIOSPARLAMENTOC1 = StructuralObject.SetValidValue(value, "TRIENIOSPARLAMENTOC1")
            ReportPropertyChanged("TRIENIOSPARLAMENTOC1")
        End Set
    End Property
    Private _TRIENIOSPARLAMENTOC1 As Integer

    ''' <summary>
    ''' Independent column; a change here does not touch TRIENIOSPARLAMENTOC1 or the ADMINISTRACION
    ''' values.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property TRIENIOSPARLAMENTOC2() As Integer
        Get
            Return _TRIENIOSPARLAMENTOC2
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("TRIENIOSPARLAMENTOC2")
            _TRIENIOSPARLAMENTOC2 = StructuralObject.SetValidValue(value, "TRIENIOSPARLAMENTOC2")
            ReportPropertyChanged("TRIENIOSPARLAMENTOC2")
        End Set
    End Property
    Private _TRIENIOSPARLAMENTOC2 As Integer

    ''' <summary>
    ''' Last of the PARLAMENTO group; as with the others, the name literal must match the property
    ''' exactly.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property TRIENIOSPARLAMENTOE() As Integer
        Get
            Return _TRIENIOSPARLAMENTOE
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("TRIENIOSPARLAMENTOE")
            _TRIENIOSPARLAMENTOE = StructuralObject.SetValidValue(value, "TRIENIOSPARLAMENTOE")
            ReportPropertyChanged("TRIENIOSPARLAMENTOE")
        End Set
    End Property
    Private _TRIENIOSPARLAMENTOE As Integer

    ''' <summary>
    ''' First Decimal column. SetValidValue returns a Decimal unchanged, with no rounding or scale
    ''' check, so 12.345 is kept in the field exactly as 12.345.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property IMPORTETRIENIOADMINISTRACION() As Decimal
        Get
            Return _IMPORTETRIENIOADMINISTRACION
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("IMPORTETRIENIOADMINISTRACION")
            ' Unlike the String setters, the Decimal overload takes no nullability flag, because a
            ' plain Decimal cannot be Nothing.
            _IMPORTETRIENIOADMINISTRACION = StructuralObject.SetValidValue(value, "IMPORTETRIENIOADMINISTRACION")
            ReportPropertyChanged("IMPORTETRIENIOADMINISTRACION")
        End Set
    End Property
    Private _IMPORTETRIENIOADMINISTRACION As Decimal

    ''' <summary>
    ''' IsNullable:=True pairs with Nullable(Of Date): assigning Nothing clears the value, and
    ''' SetValidValue passes it through as null. The Date is stored as passed, with no time-zone or
    ''' Kind conversion.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property FECHACUMPLIMIENTOTRIENIO() As Nullable(Of Date)
        Get
            Return _FECHACUMPLIMIENTOTRIENIO
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHACUMPLIMIENTOTRIENIO")
            _FECHACUMPLIMIENTOTRIENIO = StructuralObject.SetValidValue(value, "FECHACUMPLIMIENTOTRIENIO")
            ReportPropertyChanged("FECHACUMPLIMIENTOTRIENIO")
        End Set
    End Property
    Private _FECHACUMPLIMIENTOTRIENIO As Nullable(Of Date)

    ''' <summary>
    ''' Holds only the raw Integer? value; assigning it does not check that any related row exists,
    ''' and Nothing clears it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property IDSINDICATO1() As Nullable(Of Integer)
        Get
            Return _IDSINDICATO1
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDSINDICATO1")
            _IDSINDICATO1 = StructuralObject.SetValidValue(value, "IDSINDICATO1")
            ReportPropertyChanged("IDSINDICATO1")
        End Set
    End Property
    Private _IDSINDICATO1 As Nullable(Of Integer)

    ''' <summary>
    ''' Independent of IDSINDICATO1; setting one neither copies to nor clears the other, and both
    ''' may hold the same value.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property IDSINDICATO2() As Nullable(Of Integer)
        Get
            Return _IDSINDICATO2
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDSINDICATO2")
            _IDSINDICATO2 = StructuralObject.SetValidValue(value, "IDSINDICATO2")
            ReportPropertyChanged("IDSINDICATO2")
        End Set
    End Property
    Private _IDSINDICATO2 As Nullable(Of Integer)

    ''' <summary>
    ''' Nullable Decimal, so Nothing and 0 are different states. In VB arithmetic Nothing
    ''' propagates: CUOTASINDICAL1 + 1 yields Nothing when no value is set, so callers needing a
    ''' number should use GetValueOrDefault or check HasValue.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property CUOTASINDICAL1() As Nullable(Of Decimal)
        Get
            Return _CUOTASINDICAL1
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("CUOTASINDICAL1")
            _CUOTASINDICAL1 = StructuralObject.SetValidValue(value, "CUOTASINDICAL1")
            ReportPropertyChanged("CUOTASINDICAL1")
        End Set
    End Property
    Private _CUOTASINDICAL1 As Nullable(Of Decimal)

    ''' <summary>
    ''' Same nullable rules as CUOTASINDICAL1; the two values are tracked separately.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property CUOTASINDICAL2() As Nullable(Of Decimal)
        Get
            Return _CUOTASINDICAL2
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("CUOTASINDICAL2")
            _CUOTASINDICAL2 = StructuralObject.SetValidValue(value, "CUOTASINDICAL2")
            ReportPropertyChanged("CUOTASINDICAL2")
        End Set
    End Property
    Private _CUOTASINDICAL2 As Nullable(Of Decimal)

    ''' <summary>
    ''' Typed as a nullable Decimal rather than text, so leading zeros are not kept: assigning 0012
    ''' stores 12.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property NUMEROTARJETA() As Nullable(Of Decimal)
        Get
            Return _NUMEROTARJETA
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("NUMEROTARJETA")
            _NUMEROTARJETA = StructuralObject.SetValidValue(value, "NUMEROTARJETA")
            ReportPropertyChanged("NUMEROTARJETA")
        End Set
    End Property
    Private _NUMEROTARJETA As Nullable(Of Decimal)

    ''' <summary>
    ''' Nullable Integer; Nothing is a valid state distinct from 0.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property IDTIPO() As Nullable(Of Integer)
        Get
            Return _IDTIPO
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDTIPO")
            _IDTIPO = StructuralObject.SetValidValue(value, "IDTIPO")
            ReportPropertyChanged("IDTIPO")
        End Set
    End Property
    Private _IDTIPO As Nullable(Of Integer)

    ''' <summary>
    ''' Nullable Decimal with no range check in the setter; negative or fractional values are stored
    ''' as given.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property RETENCIONAAPLICAR() As Nullable(Of Decimal)
        Get
            Return _RETENCIONAAPLICAR
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("RETENCIONAAPLICAR")
            _RETENCIONAAPLICAR = StructuralObject.SetValidValue(value, "RETENCIONAAPLICAR")
            ReportPropertyChanged("RETENCIONAAPLICAR")
        End Set
    End Property
    Private _RETENCIONAAPLICAR As Nullable(Of Decimal)

    ''' <summary>
    ''' String column marked IsNullable:=True, so the model allows Nothing here.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property NIVEL() As String
        Get
            Return _NIVEL
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("NIVEL")
            ' The True argument is the isNullable flag, so SetValidValue accepts Nothing; with
            ' False it would throw ConstraintException for Nothing. No length check is made in
            ' this setter.
            _NIVEL = StructuralObject.SetValidValue(value, True, "NIVEL")
            ReportPropertyChanged("NIVEL")
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing on a new entity.
    ''' </summary>
    Private _NIVEL As String

    ''' <summary>
    ''' Nothing and an empty string are different values and each is stored as given; no trimming or
    ''' case change is applied.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property CODIGO() As String
        Get
            Return _CODIGO
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CODIGO")
            ' Same nullable-string validation as NIVEL.
            _CODIGO = StructuralObject.SetValidValue(value, True, "CODIGO")
            ReportPropertyChanged("CODIGO")
        End Set
    End Property
    Private _CODIGO As String

    ''' <summary>
    ''' Non-nullable Decimal, so a new PERSONAS reads 0D here and must be assigned explicitly if 0
    ''' is not the intended value.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property SEGUROACCIDENTE() As Decimal
        Get
            Return _SEGUROACCIDENTE
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("SEGUROACCIDENTE")
            _SEGUROACCIDENTE = StructuralObject.SetValidValue(value, "SEGUROACCIDENTE")
            ReportPropertyChanged("SEGUROACCIDENTE")
        End Set
    End Property
    Private _SEGUROACCIDENTE As Decimal

    ''' <summary>
    ''' Non-nullable Decimal with the same 0D default; the value is stored without any rounding.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property BASESSJUN2010() As Decimal
        Get
            Return _BASESSJUN2010
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("BASESSJUN2010")
            _BASESSJUN2010 = StructuralObject.SetValidValue(value, "BASESSJUN2010")
            ReportPropertyChanged("BASESSJUN2010")
        End Set
    End Property
    Private _BASESSJUN2010 As Decimal

    ''' <summary>
    ''' Decimal column; NUMEROSEXENIO is a separate Integer column, and neither setter updates the
    ''' other.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property SEXENIOS() As Decimal
        Get
            Return _SEXENIOS
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("SEXENIOS")
            _SEXENIOS = StructuralObject.SetValidValue(value, "SEXENIOS")
            ReportPropertyChanged("SEXENIOS")
        End Set
    End Property
    Private _SEXENIOS As Decimal

    ''' <summary>
    ''' Typed Decimal rather than Integer, so fractional values such as 2.5 are held as given.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property DIASENFERMEDAD60() As Decimal
        Get
            Return _DIASENFERMEDAD60
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("DIASENFERMEDAD60")
            _DIASENFERMEDAD60 = StructuralObject.SetValidValue(value, "DIASENFERMEDAD60")
            ReportPropertyChanged("DIASENFERMEDAD60")
        End Set
    End Property
    Private _DIASENFERMEDAD60 As Decimal

    ''' <summary>
    ''' Independent of DIASENFERMEDAD60; nothing here derives one from the other, so both must be
    ''' set by the caller.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property IMPORTEENFERMEDAD60() As Decimal
        Get
            Return _IMPORTEENFERMEDAD60
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("IMPORTEENFERMEDAD60")
            _IMPORTEENFERMEDAD60 = StructuralObject.SetValidValue(value, "IMPORTEENFERMEDAD60")
            ReportPropertyChanged("IMPORTEENFERMEDAD60")
        End Set
    End Property
    Private _IMPORTEENFERMEDAD60 As Decimal

    ''' <summary>
    ''' Decimal like DIASENFERMEDAD60 and stored separately from it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property DIASENFERMEDAD75() As Decimal
        Get
            Return _DIASENFERMEDAD75
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("DIASENFERMEDAD75")
            _DIASENFERMEDAD75 = StructuralObject.SetValidValue(value, "DIASENFERMEDAD75")
            ReportPropertyChanged("DIASENFERMEDAD75")
        End Set
    End Property
    Private _DIASENFERMEDAD75 As Decimal

    ''' <summary>
    ''' Kept apart from IMPORTEENFERMEDAD60; changing one leaves the other as it was.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property IMPORTEENFERMEDAD75() As Decimal
        Get
            Return _IMPORTEENFERMEDAD75
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("IMPORTEENFERMEDAD75")
            _IMPORTEENFERMEDAD75 = StructuralObject.SetValidValue(value, "IMPORTEENFERMEDAD75")
            ReportPropertyChanged("IMPORTEENFERMEDAD75")
        End Set
    End Property
    Private _IMPORTEENFERMEDAD75 As Decimal

    ''' <summary>
    ''' Non-nullable Decimal; the name is used as it stands, and the three literals in the setter
    ''' must repeat it exactly.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property IMPORTEDECUCCIONGRUPO() As Decimal
        Get
            Return _IMPORTEDECUCCIONGRUPO
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("IMPORTEDECUCCIONGRUPO")
            _IMPORTEDECUCCIONGRUPO = StructuralObject.SetValidValue(value, "IMPORTEDECUCCIONGRUPO")
            ReportPropertyChanged("IMPORTEDECUCCIONGRUPO")
        End Set
    End Property
    Private _IMPORTEDECUCCIONGRUPO As Decimal

    ''' <summary>
    ''' Non-nullable Decimal defaulting to 0D on a new entity.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property IMPTRIADMPAGAEXTRA() As Decimal
        Get
            Return _IMPTRIADMPAGAEXTRA
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("IMPTRIADMPAGAEXTRA")
            _IMPTRIADMPAGAEXTRA = StructuralObject.SetValidValue(value, "IMPTRIADMPAGAEXTRA")
            ReportPropertyChanged("IMPTRIADMPAGAEXTRA")
        End Set
    End Property
    Private _IMPTRIADMPAGAEXTRA As Decimal

    ''' <summary>
    ''' Nullable String; Nothing is accepted through the True flag passed to SetValidValue.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property TRATAMIENTO() As String
        Get
            Return _TRATAMIENTO
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("TRATAMIENTO")
            _TRATAMIENTO = StructuralObject.SetValidValue(value, True, "TRATAMIENTO")
            ReportPropertyChanged("TRATAMIENTO")
        End Set
    End Property
    Private _TRATAMIENTO As String

    ''' <summary>
    ''' Nullable Integer; Nothing clears it and no lookup is made on assignment.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property IDDISCAPACIDAD() As Nullable(Of Integer)
        Get
            Return _IDDISCAPACIDAD
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDDISCAPACIDAD")
            _IDDISCAPACIDAD = StructuralObject.SetValidValue(value, "IDDISCAPACIDAD")
            ReportPropertyChanged("IDDISCAPACIDAD")
        End Set
    End Property
    Private _IDDISCAPACIDAD As Nullable(Of Integer)

    ''' <summary>
    ''' Boolean with IsNullable:=False: there is no third state, so a new entity reads False until
    ''' it is assigned.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property PENSIONISTAS() As Boolean
        Get
            Return _PENSIONISTAS
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("PENSIONISTAS")
            _PENSIONISTAS = StructuralObject.SetValidValue(value, "PENSIONISTAS")
            ReportPropertyChanged("PENSIONISTAS")
        End Set
    End Property
    Private _PENSIONISTAS As Boolean

    ''' <summary>
    ''' Nullable Integer, distinct from IDSITUACIONACTUAL-style flags elsewhere in its lack of a
    ''' default: an unset value reads Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property IDSITUACIONACTUALIRPF() As Nullable(Of Integer)
        Get
            Return _IDSITUACIONACTUALIRPF
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDSITUACIONACTUALIRPF")
            _IDSITUACIONACTUALIRPF = StructuralObject.SetValidValue(value, "IDSITUACIONACTUALIRPF")
            ReportPropertyChanged("IDSITUACIONACTUALIRPF")
        End Set
    End Property
    Private _IDSITUACIONACTUALIRPF As Nullable(Of Integer)

    ''' <summary>
    ''' Non-nullable Boolean defaulting to False; setting it to False again still fires both
    ''' notifications.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property MOVILIDADREDUCIDA() As Boolean
        Get
            Return _MOVILIDADREDUCIDA
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("MOVILIDADREDUCIDA")
            _MOVILIDADREDUCIDA = StructuralObject.SetValidValue(value, "MOVILIDADREDUCIDA")
            ReportPropertyChanged("MOVILIDADREDUCIDA")
        End Set
    End Property
    Private _MOVILIDADREDUCIDA As Boolean

    ''' <summary>
    ''' The name contains the letter Ñ, and the literal in each notification must keep it exactly,
    ''' since the state manager matches the property by that string. As a plain Integer, an unset
    ''' value reads 0.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property AÑOCAMBIORESIDENCIA() As Integer
        Get
            Return _AÑOCAMBIORESIDENCIA
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("AÑOCAMBIORESIDENCIA")
            _AÑOCAMBIORESIDENCIA = StructuralObject.SetValidValue(value, "AÑOCAMBIORESIDENCIA")
            ReportPropertyChanged("AÑOCAMBIORESIDENCIA")
        End Set
    End Property
    Private _AÑOCAMBIORESIDENCIA As Integer

    ''' <summary>
    ''' Nullable Integer holding only the identifier; assigning it loads or checks nothing else.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property IDFICHEROFOTO() As Nullable(Of Integer)
        Get
            Return _IDFICHEROFOTO
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDFICHEROFOTO")
            _IDFICHEROFOTO = StructuralObject.SetValidValue(value, "IDFICHEROFOTO")
            ReportPropertyChanged("IDFICHEROFOTO")
        End Set
    End Property
    Private _IDFICHEROFOTO As Nullable(Of Integer)

    ''' <summary>
    ''' Integer count stored apart from the Decimal SEXENIOS; neither is recomputed when the other
    ''' changes.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property NUMEROSEXENIO() As Integer
        Get
            Return _NUMEROSEXENIO
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("NUMEROSEXENIO")
            _NUMEROSEXENIO = StructuralObject.SetValidValue(value, "NUMEROSEXENIO")
            ReportPropertyChanged("NUMEROSEXENIO")
        End Set
    End Property
    Private _NUMEROSEXENIO As Integer

    ''' <summary>
    ''' Integer column paired by name with the Decimal QUINQUENIO below, with no link kept between
    ''' them.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property NUMEROQUINQUENIO() As Integer
        Get
            Return _NUMEROQUINQUENIO
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("NUMEROQUINQUENIO")
            _NUMEROQUINQUENIO = StructuralObject.SetValidValue(value, "NUMEROQUINQUENIO")
            ReportPropertyChanged("NUMEROQUINQUENIO")
        End Set
    End Property
    Private _NUMEROQUINQUENIO As Integer

    ''' <summary>
    ''' Decimal column; assigning NUMEROQUINQUENIO does not recalculate it, nor does this setter
    ''' change that count.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property QUINQUENIO() As Decimal
        Get
            Return _QUINQUENIO
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("QUINQUENIO")
            _QUINQUENIO = StructuralObject.SetValidValue(value, "QUINQUENIO")
            ReportPropertyChanged("QUINQUENIO")
        End Set
    End Property
    Private _QUINQUENIO As Decimal

    ''' <summary>
    ''' Nullable Date; Nothing is allowed, and no ordering against FECHABAJA is enforced here.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property FECHAALTA() As Nullable(Of Date)
        Get
            Return _FECHAALTA
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHAALTA")
            _FECHAALTA = StructuralObject.SetValidValue(value, "FECHAALTA")
            ReportPropertyChanged("FECHAALTA")
        End Set
    End Property
    Private _FECHAALTA As Nullable(Of Date)

    ''' <summary>
    ''' Accepted independently of FECHAALTA, so a value earlier than FECHAALTA is stored without
    ''' complaint; both may also be Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property FECHABAJA() As Nullable(Of Date)
        Get
            Return _FECHABAJA
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHABAJA")
            _FECHABAJA = StructuralObject.SetValidValue(value, "FECHABAJA")
            ReportPropertyChanged("FECHABAJA")
        End Set
    End Property
    Private _FECHABAJA As Nullable(Of Date)

    ''' <summary>
    ''' Nullable Decimal; Nothing means no value, distinct from 0.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property BASEANTERIORALABAJA() As Nullable(Of Decimal)
        Get
            Return _BASEANTERIORALABAJA
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("BASEANTERIORALABAJA")
            _BASEANTERIORALABAJA = StructuralObject.SetValidValue(value, "BASEANTERIORALABAJA")
            ReportPropertyChanged("BASEANTERIORALABAJA")
        End Set
    End Property
    Private _BASEANTERIORALABAJA As Nullable(Of Decimal)

    ''' <summary>
    ''' Separate from BASEANTERIORALABAJA; nothing here copies or compares the two.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property BASEMESANTERIOR() As Nullable(Of Decimal)
        Get
            Return _BASEMESANTERIOR
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("BASEMESANTERIOR")
            _BASEMESANTERIOR = StructuralObject.SetValidValue(value, "BASEMESANTERIOR")
            ReportPropertyChanged("BASEMESANTERIOR")
        End Set
    End Property
    Private _BASEMESANTERIOR As Nullable(Of Decimal)

    ''' <summary>
    ''' Non-nullable Boolean defaulting to False on a new entity.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property NOCOTIZADESEMPLEO() As Boolean
        Get
            Return _NOCOTIZADESEMPLEO
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("NOCOTIZADESEMPLEO")
            _NOCOTIZADESEMPLEO = StructuralObject.SetValidValue(value, "NOCOTIZADESEMPLEO")
            ReportPropertyChanged("NOCOTIZADESEMPLEO")
        End Set
    End Property
    Private _NOCOTIZADESEMPLEO As Boolean

    ''' <summary>
    ''' Nullable String, stored as given with no trimming or length check in this setter.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property PUESTOTRABAJOENTARJETA() As String
        Get
            Return _PUESTOTRABAJOENTARJETA
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PUESTOTRABAJOENTARJETA")
            _PUESTOTRABAJOENTARJETA = StructuralObject.SetValidValue(value, True, "PUESTOTRABAJOENTARJETA")
            ReportPropertyChanged("PUESTOTRABAJOENTARJETA")
        End Set
    End Property
    Private _PUESTOTRABAJOENTARJETA As String

    ''' <summary>
    ''' Nullable Integer; Nothing clears it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property IDSEXO() As Nullable(Of Integer)
        Get
            Return _IDSEXO
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDSEXO")
            _IDSEXO = StructuralObject.SetValidValue(value, "IDSEXO")
            ReportPropertyChanged("IDSEXO")
        End Set
    End Property
    Private _IDSEXO As Nullable(Of Integer)

    ''' <summary>
    ''' Nullable Integer holding only the raw identifier; no related row is checked on assignment.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property IDCONTRATO() As Nullable(Of Integer)
        Get
            Return _IDCONTRATO
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDCONTRATO")
            _IDCONTRATO = StructuralObject.SetValidValue(value, "IDCONTRATO")
            ReportPropertyChanged("IDCONTRATO")
        End Set
    End Property
    Private _IDCONTRATO As Nullable(Of Integer)

    ''' <summary>
    ''' Nullable Integer tracked like the other identifiers; the model name literal must match
    ''' exactly.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property IDCUENTACOTIZACIONPATRONAL() As Nullable(Of Integer)
        Get
            Return _IDCUENTACOTIZACIONPATRONAL
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDCUENTACOTIZACIONPATRONAL")
            _IDCUENTACOTIZACIONPATRONAL = StructuralObject.SetValidValue(value, "IDCUENTACOTIZACIONPATRONAL")
            ReportPropertyChanged("IDCUENTACOTIZACIONPATRONAL")
        End Set
    End Property
    Private _IDCUENTACOTIZACIONPATRONAL As Nullable(Of Integer)

    ''' <summary>
    ''' Independent of FECHAALTA; the two dates are separate columns and neither setter updates the
    ''' other.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property FECHAALTADIETAS() As Nullable(Of Date)
        Get
            Return _FECHAALTADIETAS
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHAALTADIETAS")
            _FECHAALTADIETAS = StructuralObject.SetValidValue(value, "FECHAALTADIETAS")
            ReportPropertyChanged("FECHAALTADIETAS")
        End Set
    End Property
    Private _FECHAALTADIETAS As Nullable(Of Date)

    ''' <summary>
    ''' No ordering against FECHAALTADIETAS is enforced; any pair of values, or Nothing for either,
    ''' is accepted.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property FECHABAJADIETAS() As Nullable(Of Date)
        Get
            Return _FECHABAJADIETAS
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHABAJADIETAS")
            _FECHABAJADIETAS = StructuralObject.SetValidValue(value, "FECHABAJADIETAS")
            ReportPropertyChanged("FECHABAJADIETAS")
        End Set
    End Property
    Private _FECHABAJADIETAS As Nullable(Of Date)

    ''' <summary>
    ''' Nullable String using the same isNullable True validation as the other text columns.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property PROFESION() As String
        Get
            Return _PROFESION
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PROFESION")
            _PROFESION = StructuralObject.SetValidValue(value, True, "PROFESION")
            ReportPropertyChanged("PROFESION")
        End Set
    End Property
    Private _PROFESION As String

    ''' <summary>
    ''' Last scalar property; follows the same Changing, SetValidValue, Changed order, which any new
    ''' property added to this region must keep.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property EMPRESA() As String
        Get
            Return _EMPRESA
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("EMPRESA")
            _EMPRESA = StructuralObject.SetValidValue(value, True, "EMPRESA")
            ReportPropertyChanged("EMPRESA")
        End Set
    End Property
    Private _EMPRESA As String

#End Region

End Class
