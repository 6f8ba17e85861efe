' Declares scalar members of the PERSONAS entity for an Entity Framework ObjectContext model, each
' as a private backing field behind a public property. Every setter runs the same sequence: it
' tells the change tracker the member is about to change, stores the value returned by
' StructuralObject.SetValidValue, then reports the change as complete. The tracker uses that call
' pair to keep the original value and mark the property modified, so the next SaveChanges writes
' it. The attributes on each property tie it to a non-key scalar in the conceptual model and
' include it in data-contract serialization.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

Partial Public Class PERSONAS
    Inherits EntityObject

    #Region "Primitive Properties"

    ''' <summary>
    ''' EdmScalarPropertyAttribute links the property to the model scalar of the same name;
    ''' EntityKeyProperty False keeps it out of the entity key, and IsNullable True lets it hold
    ''' NULL. DataMemberAttribute puts it into DataContractSerializer output. This attribute pair
    ''' repeats on every property below, and across them only IsNullable varies.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CARGOULTIMOPUESTO() As String
        Get
            ' Returns the backing field exactly as stored, with no conversion; on a newly
            ' constructed entity this is Nothing until a value is assigned.
            Return _CARGOULTIMOPUESTO
        End Get
        Set(ByVal value As String)
            ' Must run before the field changes: the tracker reads the current value through the
            ' getter at this point to keep it as the original, so moving the assignment above this
            ' call would make the recorded original equal the new value. The string argument has
            ' to match the model property name exactly.
            ReportPropertyChanging("CARGOULTIMOPUESTO")
            ' With isNullable True this SetValidValue overload accepts Nothing and returns the
            ' string unchanged; with False it would throw ConstraintException on Nothing. No
            ' trimming or length check is done here.
            _CARGOULTIMOPUESTO = StructuralObject.SetValidValue(value, True, "CARGOULTIMOPUESTO")
            ' Completes the pair begun by ReportPropertyChanging: the tracker marks the property
            ' modified and PropertyChanged fires, by which time the getter already returns the new
            ' value. Calling this without the preceding Changing call makes the tracker throw
            ' InvalidOperationException.
            ReportPropertyChanged("CARGOULTIMOPUESTO")
        End Set
    End Property
    ''' <summary>
    ''' Writing this field directly skips both notifications, so the tracker does not see the
    ''' change; assign through the property instead.
    ''' </summary>
    Private _CARGOULTIMOPUESTO As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property KILOMETROS() As Nullable(Of Decimal)
        Get
            ' Returns Nothing (HasValue False) when no value is stored, and VB lifted arithmetic
            ' carries that through: KILOMETROS * 2 is Nothing, not 0, in that case.
            Return _KILOMETROS
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("KILOMETROS")
            ' The Nullable(Of Decimal) overload of SetValidValue takes no nullability flag and
            ' passes the value through, so Nothing is kept and later saved as NULL.
            _KILOMETROS = StructuralObject.SetValidValue(value, "KILOMETROS")
            ReportPropertyChanged("KILOMETROS")
        End Set
    End Property
    ''' <summary>
    ''' Defaults to Nothing, so an entity that never has this property set saves NULL for it.
    ''' </summary>
    Private _KILOMETROS As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property PEAJESAUTOPISTA() As Nullable(Of Decimal)
        Get
            Return _PEAJESAUTOPISTA
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("PEAJESAUTOPISTA")
            _PEAJESAUTOPISTA = StructuralObject.SetValidValue(value, "PEAJESAUTOPISTA")
            ReportPropertyChanged("PEAJESAUTOPISTA")
        End Set
    End Property
    Private _PEAJESAUTOPISTA As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property PERTENECEAMESA() As Boolean
        Get
            ' IsNullable False above matches the non-nullable Boolean type: a new PERSONAS reads
            ' False here until set, and NULL cannot be represented.
            Return _PERTENECEAMESA
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("PERTENECEAMESA")
            ' For Boolean, SetValidValue has nothing to check and returns the value unchanged; no
            ' equality test guards the report calls around it, so assigning the current value
            ' again still raises both notifications.
            _PERTENECEAMESA = StructuralObject.SetValidValue(value, "PERTENECEAMESA")
            ReportPropertyChanged("PERTENECEAMESA")
        End Set
    End Property
    ''' <summary>
    ''' Starts as False, so an entity saved without ever touching this property writes False, not
    ''' NULL.
    ''' </summary>
    Private _PERTENECEAMESA As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property RENUNCIADIETA() As Boolean
        Get
            ' Handlers of PropertyChanging and PropertyChanged receive the name string passed to
            ' the report calls, so renaming this property without changing those strings leaves
            ' bound listeners watching the old name.
            Return _RENUNCIADIETA
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("RENUNCIADIETA")
            _RENUNCIADIETA = StructuralObject.SetValidValue(value, "RENUNCIADIETA")
            ReportPropertyChanged("RENUNCIADIETA")
        End Set
    End Property
    Private _RENUNCIADIETA As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property RENUNCIACESANTIA() As Boolean
        Get
            Return _RENUNCIACESANTIA
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("RENUNCIACESANTIA")
            ' Cannot raise ConstraintException: in VB, assigning Nothing to a Boolean yields
            ' False, so RENUNCIACESANTIA = Nothing stores False before this line runs.
            _RENUNCIACESANTIA = StructuralObject.SetValidValue(value, "RENUNCIACESANTIA")
            ReportPropertyChanged("RENUNCIACESANTIA")
        End Set
    End Property
    Private _RENUNCIACESANTIA As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property ESTANCIAYMANUTENCION() As Nullable(Of Decimal)
        Get
            ' Decimal keeps exact base-10 values, so 0.10 plus 0.20 read back from here sums to
            ' exactly 0.30, which Double would not guarantee.
            Return _ESTANCIAYMANUTENCION
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("ESTANCIAYMANUTENCION")
            _ESTANCIAYMANUTENCION = StructuralObject.SetValidValue(value, "ESTANCIAYMANUTENCION")
            ReportPropertyChanged("ESTANCIAYMANUTENCION")
        End Set
    End Property
    Private _ESTANCIAYMANUTENCION As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CODIGOANTIGUODIPUTADO() As String
        Get
            ' A NULL value comes back as Nothing, so check Is Nothing before calling string
            ' members such as Trim, which would throw NullReferenceException.
            Return _CODIGOANTIGUODIPUTADO
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CODIGOANTIGUODIPUTADO")
            _CODIGOANTIGUODIPUTADO = StructuralObject.SetValidValue(value, True, "CODIGOANTIGUODIPUTADO")
            ReportPropertyChanged("CODIGOANTIGUODIPUTADO")
        End Set
    End Property
    Private _CODIGOANTIGUODIPUTADO As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CUENTABANCARIADIPUTADO() As String
        Get
            Return _CUENTABANCARIADIPUTADO
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CUENTABANCARIADIPUTADO")
            _CUENTABANCARIADIPUTADO = StructuralObject.SetValidValue(value, True, "CUENTABANCARIADIPUTADO")
            ReportPropertyChanged("CUENTABANCARIADIPUTADO")
        End Set
    End Property
    Private _CUENTABANCARIADIPUTADO As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CUENTABANCARIAPARTIDO() As String
        Get
            Return _CUENTABANCARIAPARTIDO
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CUENTABANCARIAPARTIDO")
            _CUENTABANCARIAPARTIDO = StructuralObject.SetValidValue(value, True, "CUENTABANCARIAPARTIDO")
            ReportPropertyChanged("CUENTABANCARIAPARTIDO")
        End Set
    End Property
    Private _CUENTABANCARIAPARTIDO As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property IMPORTEPARTIDO() As Nullable(Of Decimal)
        Get
            ' Comparisons against a Nothing value yield Nothing in VB, and If treats that as
            ' False, so If IMPORTEPARTIDO > 0 Then skips its branch when no amount is stored.
            Return _IMPORTEPARTIDO
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("IMPORTEPARTIDO")
            _IMPORTEPARTIDO = StructuralObject.SetValidValue(value, "IMPORTEPARTIDO")
            ReportPropertyChanged("IMPORTEPARTIDO")
        End Set
    End Property
    Private _IMPORTEPARTIDO As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property RENUNCIAKMS() As Boolean
        Get
            Return _RENUNCIAKMS
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("RENUNCIAKMS")
            _RENUNCIAKMS = StructuralObject.SetValidValue(value, "RENUNCIAKMS")
            ReportPropertyChanged("RENUNCIAKMS")
        End Set
    End Property
    Private _RENUNCIAKMS As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property IDDEPARTAMENTO() As Nullable(Of Integer)
        Get
            Return _IDDEPARTAMENTO
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDDEPARTAMENTO")
            ' Setting Nothing stores NULL; the setter does not check that the number refers to any
            ' existing row.
            _IDDEPARTAMENTO = StructuralObject.SetValidValue(value, "IDDEPARTAMENTO")
            ReportPropertyChanged("IDDEPARTAMENTO")
        End Set
    End Property
    Private _IDDEPARTAMENTO As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FECHABAJASEGURIDADSOCIAL() As Nullable(Of Date)
        Get
            ' Dates keep their time of day, since SetValidValue does not truncate them; a value
            ' set from Now then differs from Today unless .Value.Date is compared.
            Return _FECHABAJASEGURIDADSOCIAL
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHABAJASEGURIDADSOCIAL")
            _FECHABAJASEGURIDADSOCIAL = StructuralObject.SetValidValue(value, "FECHABAJASEGURIDADSOCIAL")
            ReportPropertyChanged("FECHABAJASEGURIDADSOCIAL")
        End Set
    End Property
    Private _FECHABAJASEGURIDADSOCIAL As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property IDCAUSADEBAJA() As Nullable(Of Integer)
        Get
            Return _IDCAUSADEBAJA
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDCAUSADEBAJA")
            _IDCAUSADEBAJA = StructuralObject.SetValidValue(value, "IDCAUSADEBAJA")
            ReportPropertyChanged("IDCAUSADEBAJA")
        End Set
    End Property
    Private _IDCAUSADEBAJA As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property PREMIOJUBILACIONMENSUAL() As Nullable(Of Decimal)
        Get
            ' To get 0 instead of Nothing when unset, use GetValueOrDefault(); for example
            ' PREMIOJUBILACIONMENSUAL.GetValueOrDefault() * 12 gives 1803.00 for 150.25 and 0 when
            ' no value is stored.
            Return _PREMIOJUBILACIONMENSUAL
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("PREMIOJUBILACIONMENSUAL")
            _PREMIOJUBILACIONMENSUAL = StructuralObject.SetValidValue(value, "PREMIOJUBILACIONMENSUAL")
            ReportPropertyChanged("PREMIOJUBILACIONMENSUAL")
        End Set
    End Property
    Private _PREMIOJUBILACIONMENSUAL As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property IDOCUPACION() As Nullable(Of Integer)
        Get
            Return _IDOCUPACION
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDOCUPACION")
            _IDOCUPACION = StructuralObject.SetValidValue(value, "IDOCUPACION")
            ReportPropertyChanged("IDOCUPACION")
        End Set
    End Property
    Private _IDOCUPACION As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property IMPORTEULTIMANOMINA() As Nullable(Of Decimal)
        Get
            ' Reading .Value directly throws InvalidOperationException when HasValue is False, so
            ' test HasValue first.
            Return _IMPORTEULTIMANOMINA
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("IMPORTEULTIMANOMINA")
            _IMPORTEULTIMANOMINA = StructuralObject.SetValidValue(value, "IMPORTEULTIMANOMINA")
            ReportPropertyChanged("IMPORTEULTIMANOMINA")
        End Set
    End Property
    Private _IMPORTEULTIMANOMINA As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property QUINQUENIOEXTRA() As Decimal
        Get
            ' Unlike the nullable amounts, this Decimal can never be Nothing: a new entity reads
            ' 0D, matching IsNullable False in the attribute above.
            Return _QUINQUENIOEXTRA
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("QUINQUENIOEXTRA")
            ' Assigning Nothing to this property stores 0D rather than NULL, because VB converts
            ' Nothing to the Decimal default before the setter runs.
            _QUINQUENIOEXTRA = StructuralObject.SetValidValue(value, "QUINQUENIOEXTRA")
            ReportPropertyChanged("QUINQUENIOEXTRA")
        End Set
    End Property
    Private _QUINQUENIOEXTRA As Decimal

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property IDMUTUA2() As Nullable(Of Integer)
        Get
            Return _IDMUTUA2
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDMUTUA2")
            _IDMUTUA2 = StructuralObject.SetValidValue(value, "IDMUTUA2")
            ReportPropertyChanged("IDMUTUA2")
        End Set
    End Property
    Private _IDMUTUA2 As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property NUMEROAFILIACIONMUTUA2() As String
        Get
            ' Kept separately from IDMUTUA2; neither setter checks or changes the other, so one
            ' can be set while the other stays Nothing.
            Return _NUMEROAFILIACIONMUTUA2
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("NUMEROAFILIACIONMUTUA2")
            _NUMEROAFILIACIONMUTUA2 = StructuralObject.SetValidValue(value, True, "NUMEROAFILIACIONMUTUA2")
            ReportPropertyChanged("NUMEROAFILIACIONMUTUA2")
        End Set
    End Property
    Private _NUMEROAFILIACIONMUTUA2 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property TRIENIOSADMINISTRACIONB() As Integer
        Get
            ' Integer covers -2,147,483,648 to 2,147,483,647; with Option Strict Off, assigning a
            ' Long such as 3000000000 throws OverflowException during the implicit conversion,
            ' before the setter body runs.
            Return _TRIENIOSADMINISTRACIONB
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("TRIENIOSADMINISTRACIONB")
            _TRIENIOSADMINISTRACIONB = StructuralObject.SetValidValue(value, "TRIENIOSADMINISTRACIONB")
            ReportPropertyChanged("TRIENIOSADMINISTRACIONB")
        End Set
    End Property
    Private _TRIENIOSADMINISTRACIONB As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property TRIENIOSPARLAMENTOB() As Integer
        Get
            Return _TRIENIOSPARLAMENTOB
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("TRIENIOSPARLAMENTOB")
            ' SetValidValue on Integer performs no range check, so a value such as -1 is stored
            ' and saved as given.
            _TRIENIOSPARLAMENTOB = StructuralObject.SetValidValue(value, "TRIENIOSPARLAMENTOB")
            ReportPropertyChanged("TRIENIOSPARLAMENTOB")
        End Set
    End Property
    Private _TRIENIOSPARLAMENTOB As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property IDGRUPOFUNCIONARIO() As Nullable(Of Integer)
        Get
            Return _IDGRUPOFUNCIONARIO
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDGRUPOFUNCIONARIO")
            _IDGRUPOFUNCIONARIO = StructuralObject.SetValidValue(value, "IDGRUPOFUNCIONARIO")
            ReportPropertyChanged("IDGRUPOFUNCIONARIO")
        End Set
    End Property
    Private _IDGRUPOFUNCIONARIO As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FECHACUMPLIMIENTOCARRERA() As Nullable(Of Date)
        Get
            ' In VB, If(condition, someDate, Nothing) has type Date and yields #1/1/0001# instead
            ' of Nothing, so assigning it here stores that date rather than NULL; CType(Nothing,
            ' Date?) as the false branch stores NULL.
            Return _FECHACUMPLIMIENTOCARRERA
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHACUMPLIMIENTOCARRERA")
            _FECHACUMPLIMIENTOCARRERA = StructuralObject.SetValidValue(value, "FECHACUMPLIMIENTOCARRERA")
            ReportPropertyChanged("FECHACUMPLIMIENTOCARRERA")
        End Set
    End Property
    Private _FECHACUMPLIMIENTOCARRERA As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property COMPLEMENTOCARRERAA1() As Nullable(Of Integer)
        Get
            ' The six COMPLEMENTOCARRERA members are independent nullable Integers: setting one
            ' leaves the others untouched, and each raises only its own notifications.
            Return _COMPLEMENTOCARRERAA1
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("COMPLEMENTOCARRERAA1")
            _COMPLEMENTOCARRERAA1 = StructuralObject.SetValidValue(value, "COMPLEMENTOCARRERAA1")
            ReportPropertyChanged("COMPLEMENTOCARRERAA1")
        End Set
    End Property
    Private _COMPLEMENTOCARRERAA1 As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property COMPLEMENTOCARRERAB() As Nullable(Of Integer)
        Get
            Return _COMPLEMENTOCARRERAB
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("COMPLEMENTOCARRERAB")
            _COMPLEMENTOCARRERAB = StructuralObject.SetValidValue(value, "COMPLEMENTOCARRERAB")
            ReportPropertyChanged("COMPLEMENTOCARRERAB")
        End Set
    End Property
    Private _COMPLEMENTOCARRERAB As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property COMPLEMENTOCARRERAC1() As Nullable(Of Integer)
        Get
            Return _COMPLEMENTOCARRERAC1
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("COMPLEMENTOCARRERAC1")
            _COMPLEMENTOCARRERAC1 = StructuralObject.SetValidValue(value, "COMPLEMENTOCARRERAC1")
            ReportPropertyChanged("COMPLEMENTOCARRERAC1")
        End Set
    End Property
    Private _COMPLEMENTOCARRERAC1 As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property COMPLEMENTOCARRERAC2() As Nullable(Of Integer)
        Get
            Return _COMPLEMENTOCARRERAC2
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("COMPLEMENTOCARRERAC2")
            _COMPLEMENTOCARRERAC2 = StructuralObject.SetValidValue(value, "COMPLEMENTOCARRERAC2")
            ReportPropertyChanged("COMPLEMENTOCARRERAC2")
        End Set
    End Property
    Private _COMPLEMENTOCARRERAC2 As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property COMPLEMENTOCARRERAE() As Nullable(Of Integer)
        Get
            Return _COMPLEMENTOCARRERAE
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("COMPLEMENTOCARRERAE")
            _COMPLEMENTOCARRERAE = StructuralObject.SetValidValue(value, "COMPLEMENTOCARRERAE")
            ReportPropertyChanged("COMPLEMENTOCARRERAE")
        End Set
    End Property
    Private _COMPLEMENTOCARRERAE As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property COMPLEMENTOCARRERAA2() As Nullable(Of Integer)
        Get
            ' DataContractSerializer writes members that have no Order in alphabetical order, so
            ' this one is serialized right after COMPLEMENTOCARRERAA1 and before
            ' COMPLEMENTOCARRERAB, regardless of declaration order.
            Return _COMPLEMENTOCARRERAA2
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("COMPLEMENTOCARRERAA2")
            _COMPLEMENTOCARRERAA2 = StructuralObject.SetValidValue(value, "COMPLEMENTOCARRERAA2")
            ReportPropertyChanged("COMPLEMENTOCARRERAA2")
        End Set
    End Property
    Private _COMPLEMENTOCARRERAA2 As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property DOMICILIONOTIFICACIONES() As String
        Get
            ' The NOTIFICACIONES strings and CODIGOMUNICIPIONOTIFICACION are separate nullable
            ' fields; no setter checks one against another, so a postal code can be saved with no
            ' address.
            Return _DOMICILIONOTIFICACIONES
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("DOMICILIONOTIFICACIONES")
            _DOMICILIONOTIFICACIONES = StructuralObject.SetValidValue(value, True, "DOMICILIONOTIFICACIONES")
            ReportPropertyChanged("DOMICILIONOTIFICACIONES")
        End Set
    End Property
    Private _DOMICILIONOTIFICACIONES As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property TELEFONO1NOTIFICACIONES() As String
        Get
            ' Held as String, so leading zeros and separators are kept as typed; a numeric type
            ' would drop a leading 0.
            Return _TELEFONO1NOTIFICACIONES
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("TELEFONO1NOTIFICACIONES")
            _TELEFONO1NOTIFICACIONES = StructuralObject.SetValidValue(value, True, "TELEFONO1NOTIFICACIONES")
            ReportPropertyChanged("TELEFONO1NOTIFICACIONES")
        End Set
    End Property
    Private _TELEFONO1NOTIFICACIONES As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CORREONOTIFICACIONES() As String
        Get
            Return _CORREONOTIFICACIONES
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CORREONOTIFICACIONES")
            _CORREONOTIFICACIONES = StructuralObject.SetValidValue(value, True, "CORREONOTIFICACIONES")
            ReportPropertyChanged("CORREONOTIFICACIONES")
        End Set
    End Property
    Private _CORREONOTIFICACIONES As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CODIGOPOSTALNOTIFICACIONES() As String
        Get
            Return _CODIGOPOSTALNOTIFICACIONES
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CODIGOPOSTALNOTIFICACIONES")
            _CODIGOPOSTALNOTIFICACIONES = StructuralObject.SetValidValue(value, True, "CODIGOPOSTALNOTIFICACIONES")
            ReportPropertyChanged("CODIGOPOSTALNOTIFICACIONES")
        End Set
    End Property
    Private _CODIGOPOSTALNOTIFICACIONES As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property TELEFONO2NOTIFICACIONES() As String
        Get
            Return _TELEFONO2NOTIFICACIONES
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("TELEFONO2NOTIFICACIONES")
            _TELEFONO2NOTIFICACIONES = StructuralObject.SetValidValue(value, True, "TELEFONO2NOTIFICACIONES")
            ReportPropertyChanged("TELEFONO2NOTIFICACIONES")
        End Set
    End Property
    Private _TELEFONO2NOTIFICACIONES As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CODIGOMUNICIPIONOTIFICACION() As String
        Get
            ' The name is singular here while its neighbours end in NOTIFICACIONES; the report
            ' calls pass this property's own spelling, and the tracker needs that exact match.
            Return _CODIGOMUNICIPIONOTIFICACION
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CODIGOMUNICIPIONOTIFICACION")
            _CODIGOMUNICIPIONOTIFICACION = StructuralObject.SetValidValue(value, True, "CODIGOMUNICIPIONOTIFICACION")
            ReportPropertyChanged("CODIGOMUNICIPIONOTIFICACION")
        End Set
    End Property
    Private _CODIGOMUNICIPIONOTIFICACION As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property EXTERNO() As Nullable(Of Integer)
        Get
            ' A nullable Integer rather than a Boolean, so this setter accepts any integer as well
            ' as Nothing; callers cannot count on only 0 or 1 coming from it.
            Return _EXTERNO
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("EXTERNO")
            _EXTERNO = StructuralObject.SetValidValue(value, "EXTERNO")
            ReportPropertyChanged("EXTERNO")
        End Set
    End Property
    Private _EXTERNO As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FECHAALTACONTROLHORARIO() As Nullable(Of Date)
        Get
            Return _FECHAALTACONTROLHORARIO
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHAALTACONTROLHORARIO")
            _FECHAALTACONTROLHORARIO = StructuralObject.SetValidValue(value, "FECHAALTACONTROLHORARIO")
            ReportPropertyChanged("FECHAALTACONTROLHORARIO")
        End Set
    End Property
    Private _FECHAALTACONTROLHORARIO As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FECHAALTAPAR() As Nullable(Of Date)
        Get
            Return _FECHAALTAPAR
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHAALTAPAR")
            _FECHAALTAPAR = StructuralObject.SetValidValue(value, "FECHAALTAPAR")
            ReportPropertyChanged("FECHAALTAPAR")
        End Set
    End Property
    Private _FECHAALTAPAR As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FECHABAJAPAR() As Nullable(Of Date)
        Get
            ' Neither setter compares FECHAALTAPAR with FECHABAJAPAR, so a FECHABAJAPAR earlier
            ' than FECHAALTAPAR is accepted and saved.
            Return _FECHABAJAPAR
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHABAJAPAR")
            _FECHABAJAPAR = StructuralObject.SetValidValue(value, "FECHABAJAPAR")
            ReportPropertyChanged("FECHABAJAPAR")
        End Set
    End Property
    Private _FECHABAJAPAR As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FECHACONSOLIDACIONGRADO() As Nullable(Of Date)
        Get
            Return _FECHACONSOLIDACIONGRADO
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHACONSOLIDACIONGRADO")
            _FECHACONSOLIDACIONGRADO = StructuralObject.SetValidValue(value, "FECHACONSOLIDACIONGRADO")
            ReportPropertyChanged("FECHACONSOLIDACIONGRADO")
        End Set
    End Property
    Private _FECHACONSOLIDACIONGRADO As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FECHACUMPLIMIENTOPROXTRIENIO() As Nullable(Of Date)
        Get
            ' A stored value, not a computed one: changing TRIENIOSADMINISTRACIONB or
            ' TRIENIOSPARLAMENTOB does not update it.
            Return _FECHACUMPLIMIENTOPROXTRIENIO
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHACUMPLIMIENTOPROXTRIENIO")
            _FECHACUMPLIMIENTOPROXTRIENIO = StructuralObject.SetValidValue(value, "FECHACUMPLIMIENTOPROXTRIENIO")
            ReportPropertyChanged("FECHACUMPLIMIENTOPROXTRIENIO")
        End Set
    End Property
    Private _FECHACUMPLIMIENTOPROXTRIENIO As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FECHAPOSIBLEJUBILACION() As Nullable(Of Date)
        Get
            Return _FECHAPOSIBLEJUBILACION
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHAPOSIBLEJUBILACION")
            _FECHAPOSIBLEJUBILACION = StructuralObject.SetValidValue(value, "FECHAPOSIBLEJUBILACION")
            ReportPropertyChanged("FECHAPOSIBLEJUBILACION")
        End Set
    End Property
    Private _FECHAPOSIBLEJUBILACION As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FECHATARJETA() As Nullable(Of Date)
        Get
            Return _FECHATARJETA
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHATARJETA")
            _FECHATARJETA = StructuralObject.SetValidValue(value, "FECHATARJETA")
            ReportPropertyChanged("FECHATARJETA")
        End Set
    End Property
    Private _FECHATARJETA As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FECHATITULACION() As Nullable(Of Date)
        Get
            Return _FECHATITULACION
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHATITULACION")
            _FECHATITULACION = StructuralObject.SetValidValue(value, "FECHATITULACION")
            ReportPropertyChanged("FECHATITULACION")
        End Set
    End Property
    Private _FECHATITULACION As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property IDADSCRIPCIONRPT() As Nullable(Of Integer)
        Get
            Return _IDADSCRIPCIONRPT
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Because ReportPropertyChanging fires before the assignment, a PropertyChanging
            ' handler that reads IDADSCRIPCIONRPT through the getter still sees the old id.
            ReportPropertyChanging("IDADSCRIPCIONRPT")
            _IDADSCRIPCIONRPT = StructuralObject.SetValidValue(value, "IDADSCRIPCIONRPT")
            ReportPropertyChanged("IDADSCRIPCIONRPT")
        End Set
    End Property
    Private _IDADSCRIPCIONRPT As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property IDCAUSAALTAPAR() As Nullable(Of Integer)
        Get
            Return _IDCAUSAALTAPAR
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDCAUSAALTAPAR")
            _IDCAUSAALTAPAR = StructuralObject.SetValidValue(value, "IDCAUSAALTAPAR")
            ReportPropertyChanged("IDCAUSAALTAPAR")
        End Set
    End Property
    Private _IDCAUSAALTAPAR As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property IDCAUSABAJAPAR() As Nullable(Of Integer)
        Get
            ' Not linked to FECHABAJAPAR by any setter: a cause id can be stored while that date
            ' stays Nothing, and the reverse.
            Return _IDCAUSABAJAPAR
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDCAUSABAJAPAR")
            _IDCAUSABAJAPAR = StructuralObject.SetValidValue(value, "IDCAUSABAJAPAR")
            ReportPropertyChanged("IDCAUSABAJAPAR")
        End Set
    End Property
    Private _IDCAUSABAJAPAR As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property IDCUERPORPT() As Nullable(Of Integer)
        Get
            Return _IDCUERPORPT
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDCUERPORPT")
            _IDCUERPORPT = StructuralObject.SetValidValue(value, "IDCUERPORPT")
            ReportPropertyChanged("IDCUERPORPT")
        End Set
    End Property
    ''' <summary>
    ''' Like every nullable backing field here, starts as Nothing and changes only through
    ''' assignment; direct writes to it would bypass the change tracker.
    ''' </summary>
    Private _IDCUERPORPT As Nullable(Of Integer)

    #End Region

End Class
