' Maps one contract row of the Entity Framework conceptual namespace "Model" onto an EntityObject,
' with a non-nullable integer key, two nullable strings and 24 nullable decimal columns in six
' groups of four, plus two related collections. Each mapped setter wraps its field write between
' ReportPropertyChanging and ReportPropertyChanged, so the context's change tracker sees every
' assignment, but only the key setter skips assignments that do not change the value. The related
' collections are not stored in fields; they are looked up through the entity's
' RelationshipManager by relationship and role name. The unmapped members are a display string and
' twelve Double? wrappers over three of the decimal groups. Those wrappers convert the value and
' then call the mapped decimal properties, so writes made through them take the same notification
' path. Option Strict Off is what allows CODIGODESCRIPCION to be declared without a type.
Option Strict Off
Option Explicit On

''' <summary>
''' The attributes bind this class by name to the entity type CONTRATOS in namespace "Model", so the
''' entity, property and relationship names used below must match the model exactly.
''' IsReference:=True makes the DataContractSerializer write shared objects once and refer back to
''' them, so cycles through the related collections do not recurse forever. Serializable covers the
''' binary formatter, which works on the private fields.
''' </summary>
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="CONTRATOS"), _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True), _
 Global.System.Serializable()> _
Public Class CONTRATOS
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject

    ''' <summary>
    ''' Builds a detached instance with only the key filled in; every other scalar stays Nothing,
    ''' which the IsNullable:=true mappings below allow. For example, CreateCONTRATOS(7) returns an
    ''' object whose IDCONTRATO is 7 and whose CODIGO, DESCRIPCION and all 24 decimals are Nothing.
    ''' </summary>
    Public Shared Function CreateCONTRATOS(ByVal iDCONTRATO As Integer) As CONTRATOS
        Dim contrato As New CONTRATOS()
        ' The key goes through the property setter, not the field. For a nonzero id, the change
        ' notifications fire on an object that is not yet attached. For 0, the equality guard sees
        ' the default field value 0 and skips the write, so the result is still 0.
        contrato.IDCONTRATO = iDCONTRATO
        Return contrato
    End Function

    ''' <summary>
    ''' EntityKeyProperty:=true marks this as the entity key, and IsNullable:=false matches its
    ''' non-nullable Integer type. Changing it after the entity is tracked changes the entity's
    ''' identity, so the setter guards against redundant writes.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property IDCONTRATO() As Integer
        Get
            Return Me._IDCONTRATO
        End Get
        Set(ByVal value As Integer)
            ' Because of this guard, assigning the current key again raises no notifications. The
            ' other setters in this class have no such guard and report even when the value is the
            ' same.
            If (Me._IDCONTRATO <> value) Then
                ' The tracker is told before the field changes, so it can record or check the old
                ' key while it is still in place. Moving this call after the assignment would
                ' expose the new value as the original one.
                Me.ReportPropertyChanging("IDCONTRATO")
                ' For a non-nullable Integer this overload returns the value unchanged. The name
                ' argument is used only in error reporting.
                Me._IDCONTRATO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDCONTRATO")
                ' Reported after the write, so PropertyChanged listeners and the state manager
                ' read the new key.
                Me.ReportPropertyChanged("IDCONTRATO")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Holds 0 until a key is assigned; CreateCONTRATOS or a load from the store sets it.
    ''' </summary>
    Private _IDCONTRATO As Integer

    ''' <summary>
    ''' The string setters below have no equality check, so writing the same text again still raises
    ''' both notifications.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CODIGO() As String
        Get
            Return Me._CODIGO
        End Get
        Set(ByVal value As String)
            ' Both the Changing and the Changed call carry the literal "CODIGO", which must stay
            ' equal to the property name or the tracker will not match the notification to the
            ' mapped member.
            Me.ReportPropertyChanging("CODIGO")
            ' The true argument declares the column nullable, so Nothing is stored as is. With
            ' false, SetValidValue would throw a ConstraintException on Nothing, which would break
            ' callers that clear the code.
            Me._CODIGO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "CODIGO")
            Me.ReportPropertyChanged("CODIGO")
        End Set
    End Property
    ''' <summary>
    ''' Read by CODIGODESCRIPCION along with _DESCRIPCION through their properties.
    ''' </summary>
    Private _CODIGO As String

    ''' <summary>
    ''' Mirrors CODIGO: nullable, unguarded, and the second half of the CODIGODESCRIPCION display
    ''' text.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property DESCRIPCION() As String
        Get
            Return Me._DESCRIPCION
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("DESCRIPCION")
            ' Nothing is accepted here for the same reason as in CODIGO, so a contract may have a
            ' code but no description.
            Me._DESCRIPCION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String

    ''' <summary>
    ''' First of four CONTCOMUN decimals (PORCENT and IMPORTE, each with EMPR and TRAB). All four
    ''' are nullable, so Nothing means no value has been stored. The Double? wrappers near the end
    ''' of the class read and write these four.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CONTCOMUNPORCENTEMPR() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CONTCOMUNPORCENTEMPR
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("CONTCOMUNPORCENTEMPR")
            ' The Nullable(Of Decimal) overload of SetValidValue returns the value unchanged,
            ' Nothing included, so no range or scale check happens here.
            Me._CONTCOMUNPORCENTEMPR = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "CONTCOMUNPORCENTEMPR")
            Me.ReportPropertyChanged("CONTCOMUNPORCENTEMPR")
        End Set
    End Property
    Private _CONTCOMUNPORCENTEMPR As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Written by CONTINGENCIASCOMUNESPORCENTAJETRABAJADOR as well as directly; in both cases the
    ''' notifications name "CONTCOMUNPORCENTTRAB".
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CONTCOMUNPORCENTTRAB() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CONTCOMUNPORCENTTRAB
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("CONTCOMUNPORCENTTRAB")
            Me._CONTCOMUNPORCENTTRAB = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "CONTCOMUNPORCENTTRAB")
            Me.ReportPropertyChanged("CONTCOMUNPORCENTTRAB")
        End Set
    End Property
    Private _CONTCOMUNPORCENTTRAB As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' The Double? view of this column is CONTIGENCIASCOMUNESIMPORTEEMPRESA, whose name is spelled
    ''' as written there; code that binds to it by name must use that exact spelling.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CONTCOMUNIMPORTEEMPR() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CONTCOMUNIMPORTEEMPR
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("CONTCOMUNIMPORTEEMPR")
            Me._CONTCOMUNIMPORTEEMPR = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "CONTCOMUNIMPORTEEMPR")
            Me.ReportPropertyChanged("CONTCOMUNIMPORTEEMPR")
        End Set
    End Property
    Private _CONTCOMUNIMPORTEEMPR As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Its Double? view is CONTINGENCIASCOMUNESIMPORTETRABAJADOR.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CONTCOMUNIMPORTETRAB() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CONTCOMUNIMPORTETRAB
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("CONTCOMUNIMPORTETRAB")
            Me._CONTCOMUNIMPORTETRAB = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "CONTCOMUNIMPORTETRAB")
            Me.ReportPropertyChanged("CONTCOMUNIMPORTETRAB")
        End Set
    End Property
    Private _CONTCOMUNIMPORTETRAB As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' The four FORMACIONPROF decimals follow the same layout as the CONTCOMUN group and have
    ''' FORMACIONPROFESIONAL... Double? wrappers further down.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FORMACIONPROFPORCENTEMPR() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._FORMACIONPROFPORCENTEMPR
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("FORMACIONPROFPORCENTEMPR")
            ' No equality guard: writing the same decimal again, directly or through the wrapper,
            ' still raises both notifications.
            Me._FORMACIONPROFPORCENTEMPR = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FORMACIONPROFPORCENTEMPR")
            Me.ReportPropertyChanged("FORMACIONPROFPORCENTEMPR")
        End Set
    End Property
    Private _FORMACIONPROFPORCENTEMPR As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FORMACIONPROFPORCENTTRAB() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._FORMACIONPROFPORCENTTRAB
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("FORMACIONPROFPORCENTTRAB")
            Me._FORMACIONPROFPORCENTTRAB = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FORMACIONPROFPORCENTTRAB")
            Me.ReportPropertyChanged("FORMACIONPROFPORCENTTRAB")
        End Set
    End Property
    Private _FORMACIONPROFPORCENTTRAB As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Paired with FORMACIONPROFESIONALIMPORTEEMPRESA, which converts between this Decimal? and a
    ''' Double?.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FORMACIONPROFIMPORTEEMPR() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._FORMACIONPROFIMPORTEEMPR
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("FORMACIONPROFIMPORTEEMPR")
            Me._FORMACIONPROFIMPORTEEMPR = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FORMACIONPROFIMPORTEEMPR")
            Me.ReportPropertyChanged("FORMACIONPROFIMPORTEEMPR")
        End Set
    End Property
    Private _FORMACIONPROFIMPORTEEMPR As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FORMACIONPROFIMPORTETRAB() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._FORMACIONPROFIMPORTETRAB
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("FORMACIONPROFIMPORTETRAB")
            Me._FORMACIONPROFIMPORTETRAB = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FORMACIONPROFIMPORTETRAB")
            Me.ReportPropertyChanged("FORMACIONPROFIMPORTETRAB")
        End Set
    End Property
    Private _FORMACIONPROFIMPORTETRAB As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' The four ACCITIMSCNAE decimals, again PORCENT/IMPORTE by EMPR/TRAB, are wrapped by the
    ''' ACCIDENTESITIMSCNAE... Double? properties at the end of the class.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ACCITIMSCNAEPORCENTEMPR() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._ACCITIMSCNAEPORCENTEMPR
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("ACCITIMSCNAEPORCENTEMPR")
            Me._ACCITIMSCNAEPORCENTEMPR = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "ACCITIMSCNAEPORCENTEMPR")
            Me.ReportPropertyChanged("ACCITIMSCNAEPORCENTEMPR")
        End Set
    End Property
    Private _ACCITIMSCNAEPORCENTEMPR As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ACCITIMSCNAEPORCENTTRAB() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._ACCITIMSCNAEPORCENTTRAB
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("ACCITIMSCNAEPORCENTTRAB")
            Me._ACCITIMSCNAEPORCENTTRAB = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "ACCITIMSCNAEPORCENTTRAB")
            Me.ReportPropertyChanged("ACCITIMSCNAEPORCENTTRAB")
        End Set
    End Property
    Private _ACCITIMSCNAEPORCENTTRAB As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Read and written by ACCIDENTESITIMSCNAEIMPORTEEMPRESA as well as directly.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ACCITIMSCNAEIMPORTEEMPR() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._ACCITIMSCNAEIMPORTEEMPR
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("ACCITIMSCNAEIMPORTEEMPR")
            Me._ACCITIMSCNAEIMPORTEEMPR = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "ACCITIMSCNAEIMPORTEEMPR")
            Me.ReportPropertyChanged("ACCITIMSCNAEIMPORTEEMPR")
        End Set
    End Property
    Private _ACCITIMSCNAEIMPORTEEMPR As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ACCITIMSCNAEIMPORTETRAB() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._ACCITIMSCNAEIMPORTETRAB
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("ACCITIMSCNAEIMPORTETRAB")
            Me._ACCITIMSCNAEIMPORTETRAB = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "ACCITIMSCNAEIMPORTETRAB")
            Me.ReportPropertyChanged("ACCITIMSCNAEIMPORTETRAB")
        End Set
    End Property
    Private _ACCITIMSCNAEIMPORTETRAB As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' The DESEMPLEO, FOGASA and MEI groups use the longer suffixes PORCENTAJE/IMPORTE by
    ''' EMPRESA/TRABAJADOR and have no Double? wrappers in this class, so callers use the Decimal?
    ''' values directly.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property DESEMPLEOPORCENTAJEEMPRESA() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._DESEMPLEOPORCENTAJEEMPRESA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("DESEMPLEOPORCENTAJEEMPRESA")
            ' As in every decimal setter, Nothing passes through SetValidValue unchanged, so
            ' clearing a value is always allowed.
            Me._DESEMPLEOPORCENTAJEEMPRESA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "DESEMPLEOPORCENTAJEEMPRESA")
            Me.ReportPropertyChanged("DESEMPLEOPORCENTAJEEMPRESA")
        End Set
    End Property
    Private _DESEMPLEOPORCENTAJEEMPRESA As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property DESEMPLEOPORCENTAJETRABAJADOR() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._DESEMPLEOPORCENTAJETRABAJADOR
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("DESEMPLEOPORCENTAJETRABAJADOR")
            Me._DESEMPLEOPORCENTAJETRABAJADOR = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "DESEMPLEOPORCENTAJETRABAJADOR")
            Me.ReportPropertyChanged("DESEMPLEOPORCENTAJETRABAJADOR")
        End Set
    End Property
    Private _DESEMPLEOPORCENTAJETRABAJADOR As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property DESEMPLEOIMPORTEEMPRESA() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._DESEMPLEOIMPORTEEMPRESA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("DESEMPLEOIMPORTEEMPRESA")
            Me._DESEMPLEOIMPORTEEMPRESA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "DESEMPLEOIMPORTEEMPRESA")
            Me.ReportPropertyChanged("DESEMPLEOIMPORTEEMPRESA")
        End Set
    End Property
    Private _DESEMPLEOIMPORTEEMPRESA As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property DESEMPLEOIMPORTETRABAJADOR() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._DESEMPLEOIMPORTETRABAJADOR
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("DESEMPLEOIMPORTETRABAJADOR")
            Me._DESEMPLEOIMPORTETRABAJADOR = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "DESEMPLEOIMPORTETRABAJADOR")
            Me.ReportPropertyChanged("DESEMPLEOIMPORTETRABAJADOR")
        End Set
    End Property
    Private _DESEMPLEOIMPORTETRABAJADOR As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' The FOGASA group follows the DESEMPLEO layout: four nullable decimals with unguarded,
    ''' notifying setters.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FOGASAPORCENTAJEEMPRESA() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._FOGASAPORCENTAJEEMPRESA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("FOGASAPORCENTAJEEMPRESA")
            Me._FOGASAPORCENTAJEEMPRESA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FOGASAPORCENTAJEEMPRESA")
            Me.ReportPropertyChanged("FOGASAPORCENTAJEEMPRESA")
        End Set
    End Property
    Private _FOGASAPORCENTAJEEMPRESA As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FOGASAPORCENTAJETRABAJADOR() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._FOGASAPORCENTAJETRABAJADOR
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("FOGASAPORCENTAJETRABAJADOR")
            Me._FOGASAPORCENTAJETRABAJADOR = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FOGASAPORCENTAJETRABAJADOR")
            Me.ReportPropertyChanged("FOGASAPORCENTAJETRABAJADOR")
        End Set
    End Property
    Private _FOGASAPORCENTAJETRABAJADOR As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FOGASAIMPORTEEMPRESA() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._FOGASAIMPORTEEMPRESA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("FOGASAIMPORTEEMPRESA")
            Me._FOGASAIMPORTEEMPRESA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FOGASAIMPORTEEMPRESA")
            Me.ReportPropertyChanged("FOGASAIMPORTEEMPRESA")
        End Set
    End Property
    Private _FOGASAIMPORTEEMPRESA As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FOGASAIMPORTETRABAJADOR() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._FOGASAIMPORTETRABAJADOR
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("FOGASAIMPORTETRABAJADOR")
            Me._FOGASAIMPORTETRABAJADOR = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FOGASAIMPORTETRABAJADOR")
            Me.ReportPropertyChanged("FOGASAIMPORTETRABAJADOR")
        End Set
    End Property
    Private _FOGASAIMPORTETRABAJADOR As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' The MEI group is the last set of mapped scalars, and it has the same layout as DESEMPLEO and
    ''' FOGASA.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property MEIPORCENTAJEEMPRESA() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._MEIPORCENTAJEEMPRESA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("MEIPORCENTAJEEMPRESA")
            Me._MEIPORCENTAJEEMPRESA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "MEIPORCENTAJEEMPRESA")
            Me.ReportPropertyChanged("MEIPORCENTAJEEMPRESA")
        End Set
    End Property
    Private _MEIPORCENTAJEEMPRESA As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property MEIPORCENTAJETRABAJADOR() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._MEIPORCENTAJETRABAJADOR
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("MEIPORCENTAJETRABAJADOR")
            Me._MEIPORCENTAJETRABAJADOR = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "MEIPORCENTAJETRABAJADOR")
            Me.ReportPropertyChanged("MEIPORCENTAJETRABAJADOR")
        End Set
    End Property
    Private _MEIPORCENTAJETRABAJADOR As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property MEIIMPORTEEMPRESA() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._MEIIMPORTEEMPRESA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("MEIIMPORTEEMPRESA")
            Me._MEIIMPORTEEMPRESA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "MEIIMPORTEEMPRESA")
            Me.ReportPropertyChanged("MEIIMPORTEEMPRESA")
        End Set
    End Property
    Private _MEIIMPORTEEMPRESA As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property MEIIMPORTETRABAJADOR() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._MEIIMPORTETRABAJADOR
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("MEIIMPORTETRABAJADOR")
            Me._MEIIMPORTETRABAJADOR = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "MEIIMPORTETRABAJADOR")
            Me.ReportPropertyChanged("MEIIMPORTETRABAJADOR")
        End Set
    End Property
    Private _MEIIMPORTETRABAJADOR As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the collection out of XML and SOAP serialization, while
    ''' DataMember keeps it in DataContract serialization. There IsReference on the class lets
    ''' related entities that point back here serialize without looping.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "PERIODOSSILTRA_FK_01", "PERIODOSSILTRA")> _
    Public Property PERIODOSSILTRA() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of PERIODOSSILTRA)
        Get
            ' No field backs this property. Each call asks the RelationshipManager for the
            ' collection registered under the relationship "Model.PERIODOSSILTRA_FK_01" and the
            ' target role "PERIODOSSILTRA", and both strings must match the attribute above.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERIODOSSILTRA)("Model.PERIODOSSILTRA_FK_01", "PERIODOSSILTRA")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of PERIODOSSILTRA))
            ' Assigning Nothing is ignored and the existing collection stays in place; only a real
            ' collection is handed to InitializeRelatedCollection to become this end of the
            ' relationship.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERIODOSSILTRA)("Model.PERIODOSSILTRA_FK_01", "PERIODOSSILTRA", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Works like PERIODOSSILTRA but for the relationship "Model.PERSONAS_FK_11" and role
    ''' "PERSONAS"; the same ignore and serialization rules apply.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_11", "PERSONAS")> _
    Public Property PERSONAS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_11", "PERSONAS")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of PERSONAS))
            ' Assigning Nothing is ignored here too.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_11", "PERSONAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property has no As clause, which Option Strict Off allows, so it is typed Object even
    ''' though it always returns a String. It carries no EDM or DataMember attribute, so it is
    ''' neither mapped nor serialized.
    ''' </summary>
    Public ReadOnly Property CODIGODESCRIPCION()
        Get
            ' VB's & treats Nothing as an empty string. With CODIGO "A1" and DESCRIPCION Nothing
            ' the result is "A1 - ", and with both Nothing it is " - ", never Nothing.
            Return CODIGO & " - " & DESCRIPCION
        End Get
    End Property

    ' Código para convertir el atributo de Empresa a Double
    Public Property CONTINGENCIASCOMUNESPORCENTAJEEMPRESA() As Double?
        Get
            ' Reads through the mapped property rather than the field, so the value is whatever
            ' the entity currently holds.
            Dim valorEmpresa As Decimal? = CONTCOMUNPORCENTEMPR
            ' Decimal to Double can lose digits: a stored 0.1D comes back as the nearest Double.
            ' Nothing stays Nothing because the If result type is Double? from the CType branch.
            Return If(valorEmpresa Is Nothing, Nothing, CType(valorEmpresa, Double?))
        End Get
        Set(ByVal valor As Double?)
            ' Writing goes through CONTCOMUNPORCENTEMPR, so the tracker sees a change to that
            ' mapped property. Double to Decimal keeps at most 15 significant digits (setting 23.6
            ' stores 23.6D). NaN, infinities and magnitudes above the Decimal range throw an
            ' OverflowException before anything is written.
            CONTCOMUNPORCENTEMPR = If(valor Is Nothing, Nothing, CType(valor, Decimal?))
        End Set
    End Property

    ' Código para convertir el atributo de Trabajador a Double
    Public Property CONTINGENCIASCOMUNESPORCENTAJETRABAJADOR() As Double?
        Get
            ' Same conversion pair as the EMPRESA wrapper above, over CONTCOMUNPORCENTTRAB.
            Dim valorTrabajador As Decimal? = CONTCOMUNPORCENTTRAB
            Return If(valorTrabajador Is Nothing, Nothing, CType(valorTrabajador, Double?))
        End Get
        Set(ByVal valor As Double?)
            ' Nothing clears the column; any other value is converted and raises notifications
            ' even when it equals the stored decimal.
            CONTCOMUNPORCENTTRAB = If(valor Is Nothing, Nothing, CType(valor, Decimal?))
        End Set
    End Property


    ''' <summary>
    ''' This is the one wrapper over CONTCOMUNIMPORTEEMPR; it works exactly like the other CONTCOMUN
    ''' wrappers.
    ''' </summary>
    Public Property CONTIGENCIASCOMUNESIMPORTEEMPRESA() As Double?
        Get
            Dim valorEmpresa As Decimal? = CONTCOMUNIMPORTEEMPR
            Return If(valorEmpresa Is Nothing, Nothing, CType(valorEmpresa, Double?))
        End Get
        Set(ByVal valor As Double?)
            ' The write goes through the mapped setter, so out-of-range Doubles fail in the
            ' conversion before any notification fires.
            CONTCOMUNIMPORTEEMPR = If(valor Is Nothing, Nothing, CType(valor, Decimal?))
        End Set
    End Property

    ' Código para convertir el atributo de Trabajador a Double
    Public Property CONTINGENCIASCOMUNESIMPORTETRABAJADOR() As Double?
        Get
            ' Wraps CONTCOMUNIMPORTETRAB with the same Decimal? to Double? read.
            Dim valorTrabajador As Decimal? = CONTCOMUNIMPORTETRAB
            Return If(valorTrabajador Is Nothing, Nothing, CType(valorTrabajador, Double?))
        End Get
        Set(ByVal valor As Double?)
            ' Like the other wrapper setters, no equality check is made, so a repeated value is
            ' still reported as a change.
            CONTCOMUNIMPORTETRAB = If(valor Is Nothing, Nothing, CType(valor, Decimal?))
        End Set
    End Property


    ''' <summary>
    ''' The FORMACIONPROFESIONAL wrappers repeat the CONTCOMUN conversion pattern over the four
    ''' FORMACIONPROF columns.
    ''' </summary>
    Public Property FORMACIONPROFESIONALPORCENTAJEEMPRESA() As Double?
        Get
            Dim valorEmpresa As Decimal? = FORMACIONPROFPORCENTEMPR
            Return If(valorEmpresa Is Nothing, Nothing, CType(valorEmpresa, Double?))
        End Get
        Set(ByVal valor As Double?)
            ' Nothing clears FORMACIONPROFPORCENTEMPR; other values are converted to Decimal
            ' first.
            FORMACIONPROFPORCENTEMPR = If(valor Is Nothing, Nothing, CType(valor, Decimal?))
        End Set
    End Property

    ' Código para convertir el atributo de Trabajador a Double
    Public Property FORMACIONPROFESIONALPORCENTAJETRABAJADOR() As Double?
        Get
            ' Reads FORMACIONPROFPORCENTTRAB; a stored Nothing returns Nothing and never 0.
            Dim valorTrabajador As Decimal? = FORMACIONPROFPORCENTTRAB
            Return If(valorTrabajador Is Nothing, Nothing, CType(valorTrabajador, Double?))
        End Get
        Set(ByVal valor As Double?)
            FORMACIONPROFPORCENTTRAB = If(valor Is Nothing, Nothing, CType(valor, Decimal?))
        End Set
    End Property

    ''' <summary>
    ''' Wraps FORMACIONPROFIMPORTEEMPR; it has no storage of its own and is not mapped or
    ''' serialized.
    ''' </summary>
    Public Property FORMACIONPROFESIONALIMPORTEEMPRESA() As Double?
        Get
            Dim valorEmpresa As Decimal? = FORMACIONPROFIMPORTEEMPR
            Return If(valorEmpresa Is Nothing, Nothing, CType(valorEmpresa, Double?))
        End Get
        Set(ByVal valor As Double?)
            ' Large Doubles such as 1E30 exceed the Decimal range and throw here, leaving the
            ' stored value untouched.
            FORMACIONPROFIMPORTEEMPR = If(valor Is Nothing, Nothing, CType(valor, Decimal?))
        End Set
    End Property

    ' Código para convertir el atributo de Trabajador a Double
    Public Property FORMACIONPROFESIONALIMPORTETRABAJADOR() As Double?
        Get
            ' Reads FORMACIONPROFIMPORTETRAB through its mapped getter.
            Dim valorTrabajador As Decimal? = FORMACIONPROFIMPORTETRAB
            Return If(valorTrabajador Is Nothing, Nothing, CType(valorTrabajador, Double?))
        End Get
        Set(ByVal valor As Double?)
            ' The conversion happens before the mapped setter, so the tracker only sees Decimal
            ' values.
            FORMACIONPROFIMPORTETRAB = If(valor Is Nothing, Nothing, CType(valor, Decimal?))
        End Set
    End Property

    'Codigo para convertir los atributos de accidente Empresa a double
    Public Property ACCIDENTESITIMSCNAEPORCENTAJEEMPRESA() As Double?
        Get
            ' The ACCIDENTESITIMSCNAE wrappers cover the four ACCITIMSCNAE columns with the same
            ' conversion rules.
            Dim valorEmpresa As Decimal? = ACCITIMSCNAEPORCENTEMPR
            Return If(valorEmpresa Is Nothing, Nothing, CType(valorEmpresa, Double?))
        End Get
        Set(ByVal valor As Double?)
            ' Writes reach ACCITIMSCNAEPORCENTEMPR, and its notifications name that property, not
            ' this wrapper.
            ACCITIMSCNAEPORCENTEMPR = If(valor Is Nothing, Nothing, CType(valor, Decimal?))
        End Set
    End Property

    ''' <summary>
    ''' Double? view of ACCITIMSCNAEPORCENTTRAB, with no storage or mapping of its own.
    ''' </summary>
    Public Property ACCIDENTESITIMSCNAEPORCENTAJETRABAJADOR() As Double?
        Get
            Dim valorTrabajador As Decimal? = ACCITIMSCNAEPORCENTTRAB
            Return If(valorTrabajador Is Nothing, Nothing, CType(valorTrabajador, Double?))
        End Get
        Set(ByVal valor As Double?)
            ' Nothing clears the column; NaN or infinity throws an OverflowException in the
            ' conversion.
            ACCITIMSCNAEPORCENTTRAB = If(valor Is Nothing, Nothing, CType(valor, Decimal?))
        End Set
    End Property

    ''' <summary>
    ''' Double? view of ACCITIMSCNAEIMPORTEEMPR.
    ''' </summary>
    Public Property ACCIDENTESITIMSCNAEIMPORTEEMPRESA() As Double?
        Get
            Dim valorEmpresa As Decimal? = ACCITIMSCNAEIMPORTEEMPR
            Return If(valorEmpresa Is Nothing, Nothing, CType(valorEmpresa, Double?))
        End Get
        Set(ByVal valor As Double?)
            ' Rounding to 15 significant digits happens here, so a Double written and read back
            ' may differ in its last digits.
            ACCITIMSCNAEIMPORTEEMPR = If(valor Is Nothing, Nothing, CType(valor, Decimal?))
        End Set
    End Property

    ''' <summary>
    ''' Last wrapper, over ACCITIMSCNAEIMPORTETRAB; like the others it carries no DataMember, so
    ''' only the underlying decimal is serialized.
    ''' </summary>
    Public Property ACCIDENTESITIMSCNAEIMPORTETRABAJADOR() As Double?
        Get
            Dim valorTrabajador As Decimal? = ACCITIMSCNAEIMPORTETRAB
            Return If(valorTrabajador Is Nothing, Nothing, CType(valorTrabajador, Double?))
        End Get
        Set(ByVal valor As Double?)
            ' The change is reported under "ACCITIMSCNAEIMPORTETRAB", the name the entity model
            ' tracks.
            ACCITIMSCNAEIMPORTETRAB = If(valor Is Nothing, Nothing, CType(valor, Decimal?))
        End Set
    End Property

End Class
