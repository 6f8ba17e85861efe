' Maps the TARIFACOTIZACION entity of the "Model" namespace to an EntityObject with one key, five
' nullable scalars and no navigation properties. Every setter wraps SetValidValue in
' ReportPropertyChanging and ReportPropertyChanged so the change tracker records the assignment,
' and only the key setter skips unchanged values.
Imports System
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' IsReference:=True and the DataMember attributes expose all six properties to
''' DataContractSerializer.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TARIFACOTIZACION")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class TARIFACOTIZACION
    Inherits EntityObject

    '''<summary>
    ''' Create a new TARIFACOTIZACION object.
    '''</summary>
    '''<param name="iDTARIFACOTIZACION">Initial value of the IDTARIFACOTIZACION property.</param>
    Public Shared Function CreateTARIFACOTIZACION(ByVal iDTARIFACOTIZACION As Global.System.Int32) As TARIFACOTIZACION
        ' CreateTARIFACOTIZACION(4) yields key 4 with CODIGO, DESCRIPCION, IT, IMS and TOTAL all
        ' Nothing, since the key is the only required value.
        Dim entity As New TARIFACOTIZACION()
        entity.IDTARIFACOTIZACION = iDTARIFACOTIZACION
        Return entity
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDTARIFACOTIZACION() As Global.System.Int32
        Get
            Return _IDTARIFACOTIZACION
        End Get
        Set(ByVal value As Global.System.Int32)
            ' Equal values return early with no notifications. Entity Framework rejects a key
            ' change on a tracked entity, so set the key before the entity is added or attached.
            If _IDTARIFACOTIZACION <> value Then
                ReportPropertyChanging("IDTARIFACOTIZACION")
                _IDTARIFACOTIZACION = StructuralObject.SetValidValue(value, "IDTARIFACOTIZACION")
                ReportPropertyChanged("IDTARIFACOTIZACION")
            End If
        End Set
    End Property
    Private _IDTARIFACOTIZACION As Global.System.Int32

    ''' <summary>
    ''' CODIGO is a separate nullable value from the key IDTARIFACOTIZACION, and nothing here
    ''' relates the two.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CODIGO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _CODIGO
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            ReportPropertyChanging("CODIGO")
            _CODIGO = StructuralObject.SetValidValue(value, "CODIGO")
            ReportPropertyChanged("CODIGO")
        End Set
    End Property
    Private _CODIGO As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DESCRIPCION() As Global.System.String
        Get
            Return _DESCRIPCION
        End Get
        Set(ByVal value As Global.System.String)
            ReportPropertyChanging("DESCRIPCION")
            ' True lets DESCRIPCION hold Nothing without SetValidValue raising an error.
            _DESCRIPCION = StructuralObject.SetValidValue(value, True, "DESCRIPCION")
            ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As Global.System.String

    ''' <summary>
    ''' Decimal values are stored exactly as assigned, and the setter does no rounding or range
    ''' check.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IT() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return _IT
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Decimal))
            ReportPropertyChanging("IT")
            _IT = StructuralObject.SetValidValue(value, "IT")
            ReportPropertyChanged("IT")
        End Set
    End Property
    Private _IT As Global.System.Nullable(Of Global.System.Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IMS() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return _IMS
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Decimal))
            ReportPropertyChanging("IMS")
            _IMS = StructuralObject.SetValidValue(value, "IMS")
            ReportPropertyChanged("IMS")
        End Set
    End Property
    Private _IMS As Global.System.Nullable(Of Global.System.Decimal)

    ''' <summary>
    ''' TOTAL is stored independently: no code in this class derives it from IT or IMS or updates it
    ''' when they change.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TOTAL() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return _TOTAL
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Decimal))
            ReportPropertyChanging("TOTAL")
            _TOTAL = StructuralObject.SetValidValue(value, "TOTAL")
            ReportPropertyChanged("TOTAL")
        End Set
    End Property
    Private _TOTAL As Global.System.Nullable(Of Global.System.Decimal)

End Class
