' Adds to the PERSONAS entity a set of mapped columns and the links from a person to related
' entities. Every scalar property follows one pattern: its setter calls ReportPropertyChanging,
' passes the value through StructuralObject.SetValidValue, stores it in its private backing field,
' then calls ReportPropertyChanged. That pattern lets the change tracker see each edit when the
' entity is attached to a context. The navigation properties hold no fields of their own. They
' read and write through the entity's RelationshipManager, using the relationship name
' "Model.<association>" and the target role name given in each attribute. The collection links
' return an EntityCollection, and CONTRATOS is a single link exposed both as its value and as its
' EntityReference.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Partial Public Class PERSONAS
    Inherits EntityObject

#Region "Propiedades primitivas"

    ''' <summary>
    ''' The attribute maps this property as a non-key column that may be null, which matches the
    ''' Integer? type. DataMemberAttribute includes it when the entity is serialized as a data
    ''' contract.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDGRADOPERSONALCONSOLIDADO() As Integer?
        Get
            ' The getter only returns the backing field, with no query or lazy work. The value is
            ' whatever was last set or materialized from the store.
            Return _IDGRADOPERSONALCONSOLIDADO
        End Get
        Set(value As Integer?)
            ' This call comes before the field is written so the tracker can capture the old
            ' value. Writing the field first would leave the tracker with the new value as the
            ' original.
            ReportPropertyChanging("IDGRADOPERSONALCONSOLIDADO")
            ' For an Integer? this overload returns its argument unchanged, so Nothing is stored
            ' as Nothing and there is no range check.
            _IDGRADOPERSONALCONSOLIDADO = StructuralObject.SetValidValue(value, "IDGRADOPERSONALCONSOLIDADO")
            ' Called after the store, this raises PropertyChanged. On an attached entity the
            ' tracker records the property as modified, so SaveChanges will write it.
            ReportPropertyChanged("IDGRADOPERSONALCONSOLIDADO")
        End Set
    End Property
    ''' <summary>
    ''' This backing field starts as Nothing, so a new PERSONAS reads Nothing here until the
    ''' property is set or the entity is loaded.
    ''' </summary>
    Private _IDGRADOPERSONALCONSOLIDADO As Integer?

    ''' <summary>
    ''' This property follows the same nullable pattern. Assigning Nothing clears it and is reported
    ''' as a change like any other value.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDNIVELRPT() As Integer?
        Get
            Return _IDNIVELRPT
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("IDNIVELRPT")
            _IDNIVELRPT = StructuralObject.SetValidValue(value, "IDNIVELRPT")
            ReportPropertyChanged("IDNIVELRPT")
        End Set
    End Property
    Private _IDNIVELRPT As Integer?

    ''' <summary>
    ''' This is a nullable column with the same setter sequence. No other property in this class
    ''' reads or depends on it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDSITUACIONADMINISTRATIVARPT() As Integer?
        Get
            Return _IDSITUACIONADMINISTRATIVARPT
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("IDSITUACIONADMINISTRATIVARPT")
            _IDSITUACIONADMINISTRATIVARPT = StructuralObject.SetValidValue(value, "IDSITUACIONADMINISTRATIVARPT")
            ReportPropertyChanged("IDSITUACIONADMINISTRATIVARPT")
        End Set
    End Property
    Private _IDSITUACIONADMINISTRATIVARPT As Integer?

    ''' <summary>
    ''' This is another nullable Integer. Changing it has no effect on the other *RPT properties,
    ''' since each has its own field and notification.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDSITUACIONENRPT() As Integer?
        Get
            Return _IDSITUACIONENRPT
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("IDSITUACIONENRPT")
            _IDSITUACIONENRPT = StructuralObject.SetValidValue(value, "IDSITUACIONENRPT")
            ReportPropertyChanged("IDSITUACIONENRPT")
        End Set
    End Property
    Private _IDSITUACIONENRPT As Integer?

    ''' <summary>
    ''' This is a nullable Integer with the standard notify, validate, store and notify sequence.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDTIPOEMPLEADORPT() As Integer?
        Get
            Return _IDTIPOEMPLEADORPT
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("IDTIPOEMPLEADORPT")
            _IDTIPOEMPLEADORPT = StructuralObject.SetValidValue(value, "IDTIPOEMPLEADORPT")
            ReportPropertyChanged("IDTIPOEMPLEADORPT")
        End Set
    End Property
    Private _IDTIPOEMPLEADORPT As Integer?

    ''' <summary>
    ''' The model marks this string column as nullable, and the setter below agrees by passing True
    ''' to SetValidValue.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NRP() As String
        Get
            Return _NRP
        End Get
        Set(value As String)
            ReportPropertyChanging("NRP")
            ' The True flag lets Nothing through. With False, SetValidValue would reject Nothing
            ' with a ConstraintException. Only nullability is checked, so an empty or over-long
            ' string is stored as given.
            _NRP = StructuralObject.SetValidValue(value, True, "NRP")
            ReportPropertyChanged("NRP")
        End Set
    End Property
    Private _NRP As String

    ''' <summary>
    ''' This column has its own backing field and notification. Setting NRP leaves NRP_OLD
    ''' unchanged, and the reverse holds too.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NRP_OLD() As String
        Get
            Return _NRP_OLD
        End Get
        Set(value As String)
            ReportPropertyChanging("NRP_OLD")
            _NRP_OLD = StructuralObject.SetValidValue(value, True, "NRP_OLD")
            ReportPropertyChanged("NRP_OLD")
        End Set
    End Property
    Private _NRP_OLD As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TITULACIONOFICIAL() As String
        Get
            Return _TITULACIONOFICIAL
        End Get
        Set(value As String)
            ReportPropertyChanging("TITULACIONOFICIAL")
            ' This string is also nullable by the True flag, so Nothing and "" remain two distinct
            ' stored values.
            _TITULACIONOFICIAL = StructuralObject.SetValidValue(value, True, "TITULACIONOFICIAL")
            ReportPropertyChanged("TITULACIONOFICIAL")
        End Set
    End Property
    Private _TITULACIONOFICIAL As String

    ''' <summary>
    ''' The model marks this Boolean as not nullable. A new entity therefore reads False until it is
    ''' set.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property SUPERVISORDETODO() As Boolean
        Get
            Return _SUPERVISORDETODO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("SUPERVISORDETODO")
            ' For a Boolean, SetValidValue simply returns the value. The Changing and Changed pair
            ' is still needed so the edit is tracked.
            _SUPERVISORDETODO = StructuralObject.SetValidValue(value, "SUPERVISORDETODO")
            ReportPropertyChanged("SUPERVISORDETODO")
        End Set
    End Property
    Private _SUPERVISORDETODO As Boolean

    ''' <summary>
    ''' This flag is independent of SUPERVISORDETODO. This class enforces no rule linking the two,
    ''' so both may be True at once.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property SUPERVISORDEPARTAMENTO() As Boolean
        Get
            Return _SUPERVISORDEPARTAMENTO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("SUPERVISORDEPARTAMENTO")
            _SUPERVISORDEPARTAMENTO = StructuralObject.SetValidValue(value, "SUPERVISORDEPARTAMENTO")
            ReportPropertyChanged("SUPERVISORDEPARTAMENTO")
        End Set
    End Property
    Private _SUPERVISORDEPARTAMENTO As Boolean

    ''' <summary>
    ''' This is a plain non-nullable flag. DELEGADOINFORMES, further down, is a separate column and
    ''' is not derived from this one.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DELEGADO() As Boolean
        Get
            Return _DELEGADO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("DELEGADO")
            _DELEGADO = StructuralObject.SetValidValue(value, "DELEGADO")
            ReportPropertyChanged("DELEGADO")
        End Set
    End Property
    Private _DELEGADO As Boolean

    ''' <summary>
    ''' This flag has the same Boolean pattern as the others. Setting it changes no other property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ADMINISTRADORCONTROLHORARIO() As Boolean
        Get
            Return _ADMINISTRADORCONTROLHORARIO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ADMINISTRADORCONTROLHORARIO")
            _ADMINISTRADORCONTROLHORARIO = StructuralObject.SetValidValue(value, "ADMINISTRADORCONTROLHORARIO")
            ReportPropertyChanged("ADMINISTRADORCONTROLHORARIO")
        End Set
    End Property
    Private _ADMINISTRADORCONTROLHORARIO As Boolean

    ''' <summary>
    ''' Setting this flag to True does not set the narrower administrator flags. Each flag is stored
    ''' and tracked on its own.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ADMINISTRADORTOTAL() As Boolean
        Get
            Return _ADMINISTRADORTOTAL
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ADMINISTRADORTOTAL")
            _ADMINISTRADORTOTAL = StructuralObject.SetValidValue(value, "ADMINISTRADORTOTAL")
            ReportPropertyChanged("ADMINISTRADORTOTAL")
        End Set
    End Property
    Private _ADMINISTRADORTOTAL As Boolean

    ''' <summary>
    ''' This is a non-nullable Boolean, default False, with the usual tracked setter.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ADMINISTRARPTYREGISTRO() As Boolean
        Get
            Return _ADMINISTRARPTYREGISTRO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ADMINISTRARPTYREGISTRO")
            _ADMINISTRARPTYREGISTRO = StructuralObject.SetValidValue(value, "ADMINISTRARPTYREGISTRO")
            ReportPropertyChanged("ADMINISTRARPTYREGISTRO")
        End Set
    End Property
    Private _ADMINISTRARPTYREGISTRO As Boolean

    ''' <summary>
    ''' Unlike the TRIENIOSPARLAMENTO* group, this count is a non-nullable Integer, so an unset
    ''' value reads 0 rather than Nothing. No range check applies, so a negative number is accepted.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TRIENIOSADMINISTRACIONA1A() As Integer
        Get
            Return _TRIENIOSADMINISTRACIONA1A
        End Get
        Set(value As Integer)
            ReportPropertyChanging("TRIENIOSADMINISTRACIONA1A")
            ' SetValidValue performs no validation for a non-nullable Integer. For example,
            ' assigning -3 stores -3.
            _TRIENIOSADMINISTRACIONA1A = StructuralObject.SetValidValue(value, "TRIENIOSADMINISTRACIONA1A")
            ReportPropertyChanged("TRIENIOSADMINISTRACIONA1A")
        End Set
    End Property
    Private _TRIENIOSADMINISTRACIONA1A As Integer

    ''' <summary>
    ''' This is a non-nullable count with the same pattern as TRIENIOSADMINISTRACIONA1A.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TRIENIOSADMINISTRACIONA2A() As Integer
        Get
            Return _TRIENIOSADMINISTRACIONA2A
        End Get
        Set(value As Integer)
            ReportPropertyChanging("TRIENIOSADMINISTRACIONA2A")
            _TRIENIOSADMINISTRACIONA2A = StructuralObject.SetValidValue(value, "TRIENIOSADMINISTRACIONA2A")
            ReportPropertyChanged("TRIENIOSADMINISTRACIONA2A")
        End Set
    End Property
    Private _TRIENIOSADMINISTRACIONA2A As Integer

    ''' <summary>
    ''' This is a non-nullable count. Each TRIENIOSADMINISTRACION* value is set independently, and
    ''' no total is kept here.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TRIENIOSADMINISTRACIONC1A() As Integer
        Get
            Return _TRIENIOSADMINISTRACIONC1A
        End Get
        Set(value As Integer)
            ReportPropertyChanging("TRIENIOSADMINISTRACIONC1A")
            _TRIENIOSADMINISTRACIONC1A = StructuralObject.SetValidValue(value, "TRIENIOSADMINISTRACIONC1A")
            ReportPropertyChanged("TRIENIOSADMINISTRACIONC1A")
        End Set
    End Property
    Private _TRIENIOSADMINISTRACIONC1A As Integer

    ''' <summary>
    ''' This is a non-nullable count and defaults to 0 on a new entity.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TRIENIOSADMINISTRACIONC2A() As Integer
        Get
            Return _TRIENIOSADMINISTRACIONC2A
        End Get
        Set(value As Integer)
            ReportPropertyChanging("TRIENIOSADMINISTRACIONC2A")
            _TRIENIOSADMINISTRACIONC2A = StructuralObject.SetValidValue(value, "TRIENIOSADMINISTRACIONC2A")
            ReportPropertyChanged("TRIENIOSADMINISTRACIONC2A")
        End Set
    End Property
    Private _TRIENIOSADMINISTRACIONC2A As Integer

    ''' <summary>
    ''' This is a non-nullable count. The columns are mapped by property name, so declaration order
    ''' in the file has no effect.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TRIENIOSADMINISTRACIONEA() As Integer
        Get
            Return _TRIENIOSADMINISTRACIONEA
        End Get
        Set(value As Integer)
            ReportPropertyChanging("TRIENIOSADMINISTRACIONEA")
            _TRIENIOSADMINISTRACIONEA = StructuralObject.SetValidValue(value, "TRIENIOSADMINISTRACIONEA")
            ReportPropertyChanged("TRIENIOSADMINISTRACIONEA")
        End Set
    End Property
    Private _TRIENIOSADMINISTRACIONEA As Integer

    ''' <summary>
    ''' This is a non-nullable Decimal that defaults to 0. The setter does no rounding or scaling,
    ''' so 12.345 is kept as 12.345 in memory.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IMPORTETRIENIOADMINISTRACIONA() As Decimal
        Get
            Return _IMPORTETRIENIOADMINISTRACIONA
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("IMPORTETRIENIOADMINISTRACIONA")
            _IMPORTETRIENIOADMINISTRACIONA = StructuralObject.SetValidValue(value, "IMPORTETRIENIOADMINISTRACIONA")
            ReportPropertyChanged("IMPORTETRIENIOADMINISTRACIONA")
        End Set
    End Property
    Private _IMPORTETRIENIOADMINISTRACIONA As Decimal

    ''' <summary>
    ''' This amount is stored independently. It is not computed from IMPORTETRIENIOADMINISTRACIONA
    ''' or from any count in this class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IMPTRIADMPAGAEXTRAA() As Decimal
        Get
            Return _IMPTRIADMPAGAEXTRAA
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("IMPTRIADMPAGAEXTRAA")
            _IMPTRIADMPAGAEXTRAA = StructuralObject.SetValidValue(value, "IMPTRIADMPAGAEXTRAA")
            ReportPropertyChanged("IMPTRIADMPAGAEXTRAA")
        End Set
    End Property
    Private _IMPTRIADMPAGAEXTRAA As Decimal

    ''' <summary>
    ''' This count is declared apart from the other TRIENIOSADMINISTRACION* counts but behaves the
    ''' same: it is non-nullable, defaults to 0, and is tracked on set.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TRIENIOSADMINISTRACIONBA() As Integer
        Get
            Return _TRIENIOSADMINISTRACIONBA
        End Get
        Set(value As Integer)
            ReportPropertyChanging("TRIENIOSADMINISTRACIONBA")
            _TRIENIOSADMINISTRACIONBA = StructuralObject.SetValidValue(value, "TRIENIOSADMINISTRACIONBA")
            ReportPropertyChanged("TRIENIOSADMINISTRACIONBA")
        End Set
    End Property
    Private _TRIENIOSADMINISTRACIONBA As Integer

    ''' <summary>
    ''' This is a nullable Integer column only. Setting it loads no related entity, because no
    ''' navigation property here uses it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDESCALA() As Integer?
        Get
            Return _IDESCALA
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("IDESCALA")
            _IDESCALA = StructuralObject.SetValidValue(value, "IDESCALA")
            ReportPropertyChanged("IDESCALA")
        End Set
    End Property
    Private _IDESCALA As Integer?

    ''' <summary>
    ''' This is a nullable Integer with the standard tracked setter. Nothing is a valid value.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDESPECIALIDAD() As Integer?
        Get
            Return _IDESPECIALIDAD
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("IDESPECIALIDAD")
            _IDESPECIALIDAD = StructuralObject.SetValidValue(value, "IDESPECIALIDAD")
            ReportPropertyChanged("IDESPECIALIDAD")
        End Set
    End Property
    Private _IDESPECIALIDAD As Integer?

    ''' <summary>
    ''' This parliament count is nullable, while the matching administration count is not. A new
    ''' entity reads Nothing here but 0 for TRIENIOSADMINISTRACIONA1A, so callers using .Value must
    ''' test HasValue first.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIENIOSPARLAMENTOA1A() As Integer?
        Get
            Return _TRIENIOSPARLAMENTOA1A
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("TRIENIOSPARLAMENTOA1A")
            _TRIENIOSPARLAMENTOA1A = StructuralObject.SetValidValue(value, "TRIENIOSPARLAMENTOA1A")
            ReportPropertyChanged("TRIENIOSPARLAMENTOA1A")
        End Set
    End Property
    Private _TRIENIOSPARLAMENTOA1A As Integer?

    ''' <summary>
    ''' This is a nullable count. In VB, lifted arithmetic on it yields Nothing whenever it is
    ''' Nothing; for example, Nothing + 1 gives Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIENIOSPARLAMENTOA2A() As Integer?
        Get
            Return _TRIENIOSPARLAMENTOA2A
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("TRIENIOSPARLAMENTOA2A")
            _TRIENIOSPARLAMENTOA2A = StructuralObject.SetValidValue(value, "TRIENIOSPARLAMENTOA2A")
            ReportPropertyChanged("TRIENIOSPARLAMENTOA2A")
        End Set
    End Property
    Private _TRIENIOSPARLAMENTOA2A As Integer?

    ''' <summary>
    ''' This is a nullable count with the same tracked setter as the other parliament values.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIENIOSPARLAMENTOC1A() As Integer?
        Get
            Return _TRIENIOSPARLAMENTOC1A
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("TRIENIOSPARLAMENTOC1A")
            _TRIENIOSPARLAMENTOC1A = StructuralObject.SetValidValue(value, "TRIENIOSPARLAMENTOC1A")
            ReportPropertyChanged("TRIENIOSPARLAMENTOC1A")
        End Set
    End Property
    Private _TRIENIOSPARLAMENTOC1A As Integer?

    ''' <summary>
    ''' This is a nullable count that defaults to Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIENIOSPARLAMENTOC2A() As Integer?
        Get
            Return _TRIENIOSPARLAMENTOC2A
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("TRIENIOSPARLAMENTOC2A")
            _TRIENIOSPARLAMENTOC2A = StructuralObject.SetValidValue(value, "TRIENIOSPARLAMENTOC2A")
            ReportPropertyChanged("TRIENIOSPARLAMENTOC2A")
        End Set
    End Property
    Private _TRIENIOSPARLAMENTOC2A As Integer?

    ''' <summary>
    ''' This is a nullable count. Nothing and 0 are stored and compared as different values.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIENIOSPARLAMENTOBA() As Integer?
        Get
            Return _TRIENIOSPARLAMENTOBA
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("TRIENIOSPARLAMENTOBA")
            _TRIENIOSPARLAMENTOBA = StructuralObject.SetValidValue(value, "TRIENIOSPARLAMENTOBA")
            ReportPropertyChanged("TRIENIOSPARLAMENTOBA")
        End Set
    End Property
    Private _TRIENIOSPARLAMENTOBA As Integer?

    ''' <summary>
    ''' This is the last nullable parliament count. It follows the same pattern as the ones above.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIENIOSPARLAMENTOEA() As Integer?
        Get
            Return _TRIENIOSPARLAMENTOEA
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("TRIENIOSPARLAMENTOEA")
            _TRIENIOSPARLAMENTOEA = StructuralObject.SetValidValue(value, "TRIENIOSPARLAMENTOEA")
            ReportPropertyChanged("TRIENIOSPARLAMENTOEA")
        End Set
    End Property
    Private _TRIENIOSPARLAMENTOEA As Integer?

    ''' <summary>
    ''' This is a separate non-nullable flag. It is not tied to DELEGADO, and setting one leaves the
    ''' other as it was.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DELEGADOINFORMES() As Boolean
        Get
            Return _DELEGADOINFORMES
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("DELEGADOINFORMES")
            _DELEGADOINFORMES = StructuralObject.SetValidValue(value, "DELEGADOINFORMES")
            ReportPropertyChanged("DELEGADOINFORMES")
        End Set
    End Property
    Private _DELEGADOINFORMES As Boolean

    ''' <summary>
    ''' Because the type is Integer?, incrementing an unset value needs care. If it is Nothing,
    ''' NUMEROREINTENTOSFALLIDOS + 1 evaluates to Nothing, not 1.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NUMEROREINTENTOSFALLIDOS() As Integer?
        Get
            Return _NUMEROREINTENTOSFALLIDOS
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("NUMEROREINTENTOSFALLIDOS")
            _NUMEROREINTENTOSFALLIDOS = StructuralObject.SetValidValue(value, "NUMEROREINTENTOSFALLIDOS")
            ReportPropertyChanged("NUMEROREINTENTOSFALLIDOS")
        End Set
    End Property
    Private _NUMEROREINTENTOSFALLIDOS As Integer?

    ''' <summary>
    ''' This flag and MAXHENEGATIVASPERMITIDAS_D are independent columns. Nothing in this class
    ''' requires the maximum to be set when this flag is True.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PERMITESALDONEGATIVOHE() As Boolean
        Get
            Return _PERMITESALDONEGATIVOHE
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("PERMITESALDONEGATIVOHE")
            _PERMITESALDONEGATIVOHE = StructuralObject.SetValidValue(value, "PERMITESALDONEGATIVOHE")
            ReportPropertyChanged("PERMITESALDONEGATIVOHE")
        End Set
    End Property
    Private _PERMITESALDONEGATIVOHE As Boolean

    ''' <summary>
    ''' Nullable(Of Decimal) is the same type as Decimal?. The setter accepts Nothing and applies no
    ''' range or sign check.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MAXHENEGATIVASPERMITIDAS_D() As Nullable(Of Decimal)
        Get
            Return _MAXHENEGATIVASPERMITIDAS_D
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("MAXHENEGATIVASPERMITIDAS_D")
            _MAXHENEGATIVASPERMITIDAS_D = StructuralObject.SetValidValue(value, "MAXHENEGATIVASPERMITIDAS_D")
            ReportPropertyChanged("MAXHENEGATIVASPERMITIDAS_D")
        End Set
    End Property
    Private _MAXHENEGATIVASPERMITIDAS_D As Nullable(Of Decimal)

    ''' <summary>
    ''' This is a non-nullable Boolean with the standard tracked setter.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property REPRESENTANTESINDICAL() As Boolean
        Get
            Return _REPRESENTANTESINDICAL
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("REPRESENTANTESINDICAL")
            _REPRESENTANTESINDICAL = StructuralObject.SetValidValue(value, "REPRESENTANTESINDICAL")
            ReportPropertyChanged("REPRESENTANTESINDICAL")
        End Set
    End Property
    Private _REPRESENTANTESINDICAL As Boolean

    ''' <summary>
    ''' This is the last scalar column. It defaults to False and uses the same notify, validate,
    ''' store and notify sequence as the others.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PUEDETELETRABAJAR() As Boolean
        Get
            Return _PUEDETELETRABAJAR
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("PUEDETELETRABAJAR")
            _PUEDETELETRABAJAR = StructuralObject.SetValidValue(value, "PUEDETELETRABAJAR")
            ReportPropertyChanged("PUEDETELETRABAJAR")
        End Set
    End Property
    Private _PUEDETELETRABAJAR As Boolean

#End Region

#Region "Propiedades de navegación"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep this link out of XML and SOAP serialization. DataMember still
    ''' includes it in data contract serialization, so the property needs a setter that the
    ''' deserializer can call.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "ACTOSADMINPREP_FK3", "ACTOSADMINPREP")>
    Public Property ACTOSADMINPREP() As EntityCollection(Of ACTOSADMINPREP)
        Get
            ' The getter asks the RelationshipManager for the collection on relationship
            ' "Model.ACTOSADMINPREP_FK3" and target role "ACTOSADMINPREP". The getter itself runs
            ' no query, and the collection holds whatever related entities are tracked or loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ACTOSADMINPREP)("Model.ACTOSADMINPREP_FK3", "ACTOSADMINPREP")
        End Get
        Set(value As EntityCollection(Of ACTOSADMINPREP))
            ' Assigning Nothing is ignored, so the existing collection stays in place rather than
            ' being cleared.
            If value IsNot Nothing Then
                ' This attaches an existing EntityCollection, such as one built during
                ' deserialization, to this entity's relationship. It does not copy items into the
                ' current collection.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ACTOSADMINPREP)("Model.ACTOSADMINPREP_FK3", "ACTOSADMINPREP", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "ASCENDIENTES_FK_02", "ASCENDIENTES")>
    Public Property ASCENDIENTES() As EntityCollection(Of ASCENDIENTES)
        Get
            ' The relationship and role strings must match the model exactly. Note the "_FK_02"
            ' suffix here against "FK1" or "FK3" elsewhere, and keep the getter and setter strings
            ' identical.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ASCENDIENTES)("Model.ASCENDIENTES_FK_02", "ASCENDIENTES")
        End Get
        Set(value As EntityCollection(Of ASCENDIENTES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ASCENDIENTES)("Model.ASCENDIENTES_FK_02", "ASCENDIENTES", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "ASIGNACIONTEMPORALCOBRADA_FK1", "ASIGNACIONTEMPORALCOBRADA")>
    Public Property ASIGNACIONTEMPORALCOBRADA() As EntityCollection(Of ASIGNACIONTEMPORALCOBRADA)
        Get
            ' This is the same lookup pattern for the ASIGNACIONTEMPORALCOBRADA association. The
            ' strings here duplicate the ones in the attribute above.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ASIGNACIONTEMPORALCOBRADA)("Model.ASIGNACIONTEMPORALCOBRADA_FK1", "ASIGNACIONTEMPORALCOBRADA")
        End Get
        Set(value As EntityCollection(Of ASIGNACIONTEMPORALCOBRADA))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ASIGNACIONTEMPORALCOBRADA)("Model.ASIGNACIONTEMPORALCOBRADA_FK1", "ASIGNACIONTEMPORALCOBRADA", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "ASISTENCIAS_FK_02", "ASISTENCIAS")>
    Public Property ASISTENCIAS() As EntityCollection(Of ASISTENCIAS)
        Get
            ' This returns the ASISTENCIAS collection through association
            ' "Model.ASISTENCIAS_FK_02". It is a separate association from ASISTENCIASSESIONES.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ASISTENCIAS)("Model.ASISTENCIAS_FK_02", "ASISTENCIAS")
        End Get
        Set(value As EntityCollection(Of ASISTENCIAS))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ASISTENCIAS)("Model.ASISTENCIAS_FK_02", "ASISTENCIAS", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "ASISTENCIASSESIONES_FK_01", "ASISTENCIASSESIONES")>
    Public Property ASISTENCIASSESIONES() As EntityCollection(Of ASISTENCIASSESIONES)
        Get
            ' This collection comes from its own association, "Model.ASISTENCIASSESIONES_FK_01".
            ' It shares nothing with the ASISTENCIAS collection.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ASISTENCIASSESIONES)("Model.ASISTENCIASSESIONES_FK_01", "ASISTENCIASSESIONES")
        End Get
        Set(value As EntityCollection(Of ASISTENCIASSESIONES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ASISTENCIASSESIONES)("Model.ASISTENCIASSESIONES_FK_01", "ASISTENCIASSESIONES", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "COMPLEMENTOSCARRERA_FK1", "COMPLEMENTOSCARRERA")>
    Public Property COMPLEMENTOSCARRERA() As EntityCollection(Of COMPLEMENTOSCARRERA)
        Get
            ' This is the COMPLEMENTOSCARRERA collection. As with every collection link here, the
            ' property never returns a newly allocated list per call; it returns the manager's
            ' collection for this relationship.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of COMPLEMENTOSCARRERA)("Model.COMPLEMENTOSCARRERA_FK1", "COMPLEMENTOSCARRERA")
        End Get
        Set(value As EntityCollection(Of COMPLEMENTOSCARRERA))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of COMPLEMENTOSCARRERA)("Model.COMPLEMENTOSCARRERA_FK1", "COMPLEMENTOSCARRERA", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "CONSOLIDACION_GRADO_FK2", "CONSOLIDACION_GRADO")>
    Public Property CONSOLIDACION_GRADO() As EntityCollection(Of CONSOLIDACION_GRADO)
        Get
            ' This is the CONSOLIDACION_GRADO collection on association
            ' "Model.CONSOLIDACION_GRADO_FK2". It is not linked to IDGRADOPERSONALCONSOLIDADO in
            ' this class.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CONSOLIDACION_GRADO)("Model.CONSOLIDACION_GRADO_FK2", "CONSOLIDACION_GRADO")
        End Get
        Set(value As EntityCollection(Of CONSOLIDACION_GRADO))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CONSOLIDACION_GRADO)("Model.CONSOLIDACION_GRADO_FK2", "CONSOLIDACION_GRADO", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the links above, this is a single related entity on association
    ''' "Model.PERSONAS_FK_11". It is exposed twice: as the entity itself and, below, as its
    ''' EntityReference.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_11", "CONTRATOS")>
    Public Property CONTRATOS() As CONTRATOS
        Get
            ' Value is Nothing when no CONTRATOS is related or when the reference has not been
            ' loaded. Code that needs it may have to load through CONTRATOSReference first.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONTRATOS)("Model.PERSONAS_FK_11", "CONTRATOS").Value
        End Get
        Set(value As CONTRATOS)
            ' Assigning another CONTRATOS replaces the association, and assigning Nothing removes
            ' it. Unlike the collection setters, Nothing is not ignored here.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONTRATOS)("Model.PERSONAS_FK_11", "CONTRATOS").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Browsable(False) hides the reference from designer property grids. DataMember keeps it in
    ''' data contract serialization so that the link survives a round trip.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property CONTRATOSReference() As EntityReference(Of CONTRATOS)
        Get
            ' This returns the same EntityReference that the CONTRATOS property reads and writes.
            ' Calling Load on it or checking IsLoaded affects what CONTRATOS returns.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONTRATOS)("Model.PERSONAS_FK_11", "CONTRATOS")
        End Get
        Set(value As EntityReference(Of CONTRATOS))
            ' A Nothing assignment is skipped, leaving the current reference. A non-Nothing value
            ' is attached with InitializeRelatedReference under the same relationship and role
            ' names.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CONTRATOS)("Model.PERSONAS_FK_11", "CONTRATOS", value)
            End If
        End Set
    End Property
#End Region

End Class
