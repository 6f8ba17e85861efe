' Holds one FICHEROSCONFIGURACION row for an Entity Framework ObjectContext model: an Int32 key, a
' nullable user id, a code, a description and a nullable byte array. Every setter reports the
' change to the tracker before and after storing through StructuralObject.SetValidValue. The class
' has no navigation properties, so it links to other rows only through the plain IDUSUARIO value.
Option Strict Off
Option Explicit On

Imports System

<Global.System.Serializable()>  _
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="FICHEROSCONFIGURACION")>  _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>  _
Public Class FICHEROSCONFIGURACION
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    #Region "Factory Method"

    '''<summary>
    '''Create a new FICHEROSCONFIGURACION object.
    '''</summary>
    '''<param name="iDFICHEROCONFIGURACION">Initial value of the IDFICHEROCONFIGURACION property.</param>
    Public Shared Function CreateFICHEROSCONFIGURACION(ByVal iDFICHEROCONFIGURACION As Global.System.Int32) As FICHEROSCONFIGURACION
        ' Sets only the key. CreateFICHEROSCONFIGURACION(0) keeps the default 0 without notifying,
        ' because the key setter skips equal values.
        Dim entidad As New FICHEROSCONFIGURACION()
        entidad.IDFICHEROCONFIGURACION = iDFICHEROCONFIGURACION
        Return entidad
    End Function

    #End Region
    #Region "Primitive Properties"

    ''' <summary>
    ''' Non-nullable entity key.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDFICHEROCONFIGURACION() As Global.System.Int32
        Get
            Return Me._IDFICHEROCONFIGURACION
        End Get
        Set
            ' Guard against equal values, so an unchanged key raises no notifications.
            If (Me._IDFICHEROCONFIGURACION <> value) Then
                Me.ReportPropertyChanging("IDFICHEROCONFIGURACION")
                Me._IDFICHEROCONFIGURACION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDFICHEROCONFIGURACION")
                Me.ReportPropertyChanged("IDFICHEROCONFIGURACION")
            End If
        End Set
    End Property
    Private _IDFICHEROCONFIGURACION As Global.System.Int32

    ''' <summary>
    ''' Nullable integer held in this object only; no navigation property uses it.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDUSUARIO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDUSUARIO
        End Get
        Set
            Me.ReportPropertyChanging("IDUSUARIO")
            Me._IDUSUARIO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDUSUARIO")
            Me.ReportPropertyChanged("IDUSUARIO")
        End Set
    End Property
    Private _IDUSUARIO As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' Nullable text. An unchanged assignment still raises both notifications.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CODIGO() As Global.System.String
        Get
            Return Me._CODIGO
        End Get
        Set
            Me.ReportPropertyChanging("CODIGO")
            Me._CODIGO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "CODIGO")
            Me.ReportPropertyChanged("CODIGO")
        End Set
    End Property
    Private _CODIGO As Global.System.String

    ''' <summary>
    ''' Nullable binary configuration. Its getter returns the field through GetValidValue instead of
    ''' directly.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CONFIGURACION() As Global.System.Byte()
        Get
            Return Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.GetValidValue(Me._CONFIGURACION)
        End Get
        Set
            Me.ReportPropertyChanging("CONFIGURACION")
            ' isNullable True lets a row carry no configuration bytes at all.
            Me._CONFIGURACION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "CONFIGURACION")
            Me.ReportPropertyChanged("CONFIGURACION")
        End Set
    End Property
    Private _CONFIGURACION As Global.System.Byte()

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DESCRIPCION() As Global.System.String
        Get
            Return Me._DESCRIPCION
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCION")
            Me._DESCRIPCION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As Global.System.String

    #End Region

End Class
