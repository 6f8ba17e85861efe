' Maps the SUPERVISORES entity of the "Model" namespace to an EntityObject that has scalar
' properties only and no navigation properties. Each property keeps its value in a private field
' and routes writes through SetValidValue between ReportPropertyChanging and
' ReportPropertyChanged, so the change tracker and any property-change listeners see every
' assignment. ID_SUPERVISOR is the entity key and the only non-nullable property. The six string
' properties accept Nothing, and the three flags are three-state Nullable(Of Boolean).
Imports System
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' IsReference:=True, together with DataMember on every property, makes all ten values available to
''' DataContractSerializer. Serializable allows binary formatting of the object.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="SUPERVISORES")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class SUPERVISORES
    Inherits EntityObject

    '''<summary>
    ''' Create a new SUPERVISORES object.
    '''</summary>
    '''<param name="iD_SUPERVISOR">Initial value of the ID_SUPERVISOR property.</param>
    Public Shared Function CreateSUPERVISORES(ByVal iD_SUPERVISOR As Global.System.Int32) As SUPERVISORES
        ' CreateSUPERVISORES(3) yields a supervisor with ID_SUPERVISOR 3 and every other property
        ' Nothing, because only the key has to be supplied.
        Dim entity As New SUPERVISORES()
        entity.ID_SUPERVISOR = iD_SUPERVISOR
        Return entity
    End Function

    ''' <summary>
    ''' Entity key: the context identifies this supervisor by this value, so it must be unique among
    ''' tracked SUPERVISORES and belongs set before the object is attached.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID_SUPERVISOR() As Global.System.Int32
        Get
            Return _ID_SUPERVISOR
        End Get
        Set(ByVal value As Global.System.Int32)
            ' The inequality check means reassigning the current key raises no notifications. Any
            ' real change reaches the tracker, which rejects key edits on an entity it already
            ' tracks.
            If _ID_SUPERVISOR <> value Then
                ReportPropertyChanging("ID_SUPERVISOR")
                _ID_SUPERVISOR = StructuralObject.SetValidValue(value, "ID_SUPERVISOR")
                ReportPropertyChanged("ID_SUPERVISOR")
            End If
        End Set
    End Property
    Private _ID_SUPERVISOR As Global.System.Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NOMBRE() As Global.System.String
        Get
            Return _NOMBRE
        End Get
        Set(ByVal value As Global.System.String)
            ' Non-key setters report without comparing, so even an unchanged assignment raises
            ' both notifications and reaches the tracker.
            ReportPropertyChanging("NOMBRE")
            ' True tells SetValidValue the property allows null, so Nothing is stored as is. The
            ' same holds for APELLIDOS, CLASIFICACION, DEPARTAMENTO, USUARIO and CONTRASENA.
            _NOMBRE = StructuralObject.SetValidValue(value, True, "NOMBRE")
            ReportPropertyChanged("NOMBRE")
        End Set
    End Property
    Private _NOMBRE As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property APELLIDOS() As Global.System.String
        Get
            Return _APELLIDOS
        End Get
        Set(ByVal value As Global.System.String)
            ReportPropertyChanging("APELLIDOS")
            _APELLIDOS = StructuralObject.SetValidValue(value, True, "APELLIDOS")
            ReportPropertyChanged("APELLIDOS")
        End Set
    End Property
    Private _APELLIDOS As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CLASIFICACION() As Global.System.String
        Get
            Return _CLASIFICACION
        End Get
        Set(ByVal value As Global.System.String)
            ReportPropertyChanging("CLASIFICACION")
            _CLASIFICACION = StructuralObject.SetValidValue(value, True, "CLASIFICACION")
            ReportPropertyChanged("CLASIFICACION")
        End Set
    End Property
    Private _CLASIFICACION As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DEPARTAMENTO() As Global.System.String
        Get
            Return _DEPARTAMENTO
        End Get
        Set(ByVal value As Global.System.String)
            ReportPropertyChanging("DEPARTAMENTO")
            _DEPARTAMENTO = StructuralObject.SetValidValue(value, True, "DEPARTAMENTO")
            ReportPropertyChanged("DEPARTAMENTO")
        End Set
    End Property
    Private _DEPARTAMENTO As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property USUARIO() As Global.System.String
        Get
            Return _USUARIO
        End Get
        Set(ByVal value As Global.System.String)
            ReportPropertyChanging("USUARIO")
            _USUARIO = StructuralObject.SetValidValue(value, True, "USUARIO")
            ReportPropertyChanged("USUARIO")
        End Set
    End Property
    Private _USUARIO As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CONTRASENA() As Global.System.String
        Get
            Return _CONTRASENA
        End Get
        Set(ByVal value As Global.System.String)
            ' Stored exactly as given, like the other strings; the setter applies no
            ' transformation to the value.
            ReportPropertyChanging("CONTRASENA")
            _CONTRASENA = StructuralObject.SetValidValue(value, True, "CONTRASENA")
            ReportPropertyChanged("CONTRASENA")
        End Set
    End Property
    Private _CONTRASENA As Global.System.String

    ''' <summary>
    ''' Nullable(Of Boolean) gives three states: True, False and Nothing. Code reading this value
    ''' has to decide how to treat Nothing, because GetValueOrDefault would turn it into False.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ACTIVO_SUPERVISOR() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return _ACTIVO_SUPERVISOR
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Boolean))
            ReportPropertyChanging("ACTIVO_SUPERVISOR")
            _ACTIVO_SUPERVISOR = StructuralObject.SetValidValue(value, "ACTIVO_SUPERVISOR")
            ReportPropertyChanged("ACTIVO_SUPERVISOR")
        End Set
    End Property
    Private _ACTIVO_SUPERVISOR As Global.System.Nullable(Of Global.System.Boolean)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ECONOMICA() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return _ECONOMICA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Boolean))
            ReportPropertyChanging("ECONOMICA")
            _ECONOMICA = StructuralObject.SetValidValue(value, "ECONOMICA")
            ReportPropertyChanged("ECONOMICA")
        End Set
    End Property
    Private _ECONOMICA As Global.System.Nullable(Of Global.System.Boolean)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PERSONAL() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return _PERSONAL
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Boolean))
            ReportPropertyChanging("PERSONAL")
            _PERSONAL = StructuralObject.SetValidValue(value, "PERSONAL")
            ReportPropertyChanged("PERSONAL")
        End Set
    End Property
    Private _PERSONAL As Global.System.Nullable(Of Global.System.Boolean)

End Class
