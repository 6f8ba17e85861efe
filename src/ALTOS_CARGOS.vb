' Defines an Entity Framework entity for ALTOS_CARGOS in the "Model" namespace. It is a flat
' record of scalar columns with no navigation properties, so nothing here touches the relationship
' manager. Every setter raises ReportPropertyChanging, validates through
' StructuralObject.SetValidValue, then raises ReportPropertyChanged, and this is how the
' ObjectContext learns of edits. Only IDALTOCARGO and Oid are non-nullable. The factory sets both
' and leaves the other columns Nothing. Every property carries DataMember and no XmlIgnore marker,
' so all of them travel in data contract serialization.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable(), _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="ALTOS_CARGOS")> _
<DataContractAttribute(IsReference:=True)> _
Public Class ALTOS_CARGOS
    Inherits EntityObject

    ''' <summary>
    ''' Assigns the key first, then Oid. Oid is a required string, so a Nothing oid throws
    ''' ConstraintException inside the Oid setter and no instance is returned.
    ''' </summary>
    Public Shared Function CreateALTOS_CARGOS(ByVal iDALTOCARGO As Int32, ByVal oid As String) As ALTOS_CARGOS
        Dim newAltoCargo As New ALTOS_CARGOS()
        newAltoCargo.IDALTOCARGO = iDALTOCARGO
        newAltoCargo.Oid = oid
        Return newAltoCargo
    End Function

    ''' <summary>
    ''' EntityKeyProperty:=True makes IDALTOCARGO the entity key. The ObjectContext uses it for
    ''' identity, so two instances with the same value cannot both be attached to one context.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property IDALTOCARGO() As Int32
        Get
            Return _IDALTOCARGO
        End Get
        Set(ByVal value As Int32)
            ' Skips notification when the key is unchanged. For example, CreateALTOS_CARGOS(0,
            ' "a") on a fresh instance, whose field already holds 0, never calls
            ' ReportPropertyChanging for IDALTOCARGO. Only a real change reaches the tracker's
            ' rejection of key changes on attached entities.
            If (_IDALTOCARGO <> value) Then
                ReportPropertyChanging("IDALTOCARGO")
                _IDALTOCARGO = StructuralObject.SetValidValue(value, "IDALTOCARGO")
                ReportPropertyChanged("IDALTOCARGO")
            End If
        End Set
    End Property
    Private _IDALTOCARGO As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property NIF() As String
        Get
            Return _NIF
        End Get
        Set(ByVal value As String)
            ' Optional string columns such as NIF pass True to SetValidValue, so Nothing is stored
            ' as is. No trimming or format check happens in the setter.
            ReportPropertyChanging("NIF")
            _NIF = StructuralObject.SetValidValue(value, True, "NIF")
            ReportPropertyChanged("NIF")
        End Set
    End Property
    Private _NIF As String

    ''' <summary>
    ''' The name is split across NOMBRE, APELLIDO1 and APELLIDO2, each optional. Code that joins
    ''' them must handle any part being Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property NOMBRE() As String
        Get
            Return _NOMBRE
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("NOMBRE")
            _NOMBRE = StructuralObject.SetValidValue(value, True, "NOMBRE")
            ReportPropertyChanged("NOMBRE")
        End Set
    End Property
    Private _NOMBRE As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property APELLIDO1() As String
        Get
            Return _APELLIDO1
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("APELLIDO1")
            _APELLIDO1 = StructuralObject.SetValidValue(value, True, "APELLIDO1")
            ReportPropertyChanged("APELLIDO1")
        End Set
    End Property
    Private _APELLIDO1 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property APELLIDO2() As String
        Get
            Return _APELLIDO2
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("APELLIDO2")
            _APELLIDO2 = StructuralObject.SetValidValue(value, True, "APELLIDO2")
            ReportPropertyChanged("APELLIDO2")
        End Set
    End Property
    Private _APELLIDO2 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property TIPO() As Nullable(Of Int32)
        Get
            Return _TIPO
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("TIPO")
            ' TIPO and GRUPO are Nullable(Of Int32), so an unset value has HasValue False, which
            ' is distinct from 0. Readers must check HasValue before using Value.
            _TIPO = StructuralObject.SetValidValue(value, "TIPO")
            ReportPropertyChanged("TIPO")
        End Set
    End Property
    Private _TIPO As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FECHA_NOMBRAMIENTO() As Nullable(Of Date)
        Get
            Return _FECHA_NOMBRAMIENTO
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHA_NOMBRAMIENTO")
            ' Date columns are Nullable(Of Date) as well. Nothing means no date is recorded, not
            ' Date.MinValue.
            _FECHA_NOMBRAMIENTO = StructuralObject.SetValidValue(value, "FECHA_NOMBRAMIENTO")
            ReportPropertyChanged("FECHA_NOMBRAMIENTO")
        End Set
    End Property
    Private _FECHA_NOMBRAMIENTO As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FECHA_CESE() As Nullable(Of Date)
        Get
            Return _FECHA_CESE
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHA_CESE")
            ' The setter does not compare FECHA_CESE with FECHA_NOMBRAMIENTO, and no ordering
            ' between the two is checked in this class.
            _FECHA_CESE = StructuralObject.SetValidValue(value, "FECHA_CESE")
            ReportPropertyChanged("FECHA_CESE")
        End Set
    End Property
    Private _FECHA_CESE As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FECHA_TRIENIO() As Nullable(Of Date)
        Get
            Return _FECHA_TRIENIO
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHA_TRIENIO")
            _FECHA_TRIENIO = StructuralObject.SetValidValue(value, "FECHA_TRIENIO")
            ReportPropertyChanged("FECHA_TRIENIO")
        End Set
    End Property
    Private _FECHA_TRIENIO As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property GRUPO() As Nullable(Of Int32)
        Get
            Return _GRUPO
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("GRUPO")
            _GRUPO = StructuralObject.SetValidValue(value, "GRUPO")
            ReportPropertyChanged("GRUPO")
        End Set
    End Property
    Private _GRUPO As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property AREA() As String
        Get
            Return _AREA
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("AREA")
            _AREA = StructuralObject.SetValidValue(value, True, "AREA")
            ReportPropertyChanged("AREA")
        End Set
    End Property
    Private _AREA As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property USUARIO() As String
        Get
            Return _USUARIO
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("USUARIO")
            _USUARIO = StructuralObject.SetValidValue(value, True, "USUARIO")
            ReportPropertyChanged("USUARIO")
        End Set
    End Property
    Private _USUARIO As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property CONTRASENA() As String
        Get
            Return _CONTRASENA
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CONTRASENA")
            _CONTRASENA = StructuralObject.SetValidValue(value, True, "CONTRASENA")
            ReportPropertyChanged("CONTRASENA")
        End Set
    End Property
    Private _CONTRASENA As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SITUACION() As String
        Get
            Return _SITUACION
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SITUACION")
            _SITUACION = StructuralObject.SetValidValue(value, True, "SITUACION")
            ReportPropertyChanged("SITUACION")
        End Set
    End Property
    Private _SITUACION As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FECHA_NACIMIENTO() As Nullable(Of Date)
        Get
            Return _FECHA_NACIMIENTO
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHA_NACIMIENTO")
            _FECHA_NACIMIENTO = StructuralObject.SetValidValue(value, "FECHA_NACIMIENTO")
            ReportPropertyChanged("FECHA_NACIMIENTO")
        End Set
    End Property
    Private _FECHA_NACIMIENTO As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SEXO() As String
        Get
            Return _SEXO
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SEXO")
            ' SEXO is free text. SetValidValue only enforces nullability, so any string, including
            ' an empty one, is accepted.
            _SEXO = StructuralObject.SetValidValue(value, True, "SEXO")
            ReportPropertyChanged("SEXO")
        End Set
    End Property
    Private _SEXO As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property Oid() As String
        Get
            Return _Oid
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Oid")
            ' Oid is the only required member besides the key. SetValidValue(value, False, ...)
            ' throws ConstraintException on Nothing after ReportPropertyChanging has fired, so
            ' ReportPropertyChanged is skipped and the old value stays.
            _Oid = StructuralObject.SetValidValue(value, False, "Oid")
            ReportPropertyChanged("Oid")
        End Set
    End Property
    Private _Oid As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property OptimisticLockField() As Nullable(Of Decimal)
        Get
            Return _OptimisticLockField
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("OptimisticLockField")
            ' OptimisticLockField is a nullable Decimal with no special handling in this class
            ' beyond the usual notifications. Like every non-key setter, it raises them even when
            ' the value is unchanged.
            _OptimisticLockField = StructuralObject.SetValidValue(value, "OptimisticLockField")
            ReportPropertyChanged("OptimisticLockField")
        End Set
    End Property
    Private _OptimisticLockField As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property GCRecord() As Nullable(Of Decimal)
        Get
            Return _GCRecord
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("GCRecord")
            ' GCRecord follows the same nullable Decimal pattern, and nothing in this class reads
            ' it or filters on it.
            _GCRecord = StructuralObject.SetValidValue(value, "GCRecord")
            ReportPropertyChanged("GCRecord")
        End Set
    End Property
    Private _GCRecord As Nullable(Of Decimal)

End Class
