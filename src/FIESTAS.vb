' Holds one FIESTAS row, made of an Int32 key, a nullable date and a nullable description, for an
' Entity Framework ObjectContext model. Its setters follow the same notify, store, notify order as
' the other entity classes.
Option Strict Off
Option Explicit On

Imports System

<Global.System.Serializable()>  _
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="FIESTAS")>  _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>  _
Public Class FIESTAS
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    #Region "Factory Method"

    '''<summary>
    '''Create a new FIESTAS object.
    '''</summary>
    '''<param name="iDFIESTA">Initial value of the IDFIESTA property.</param>
    Public Shared Function CreateFIESTAS(ByVal iDFIESTA As Global.System.Int32) As FIESTAS
        ' Sets only the key, and the key setter skips the write when the value matches the default
        ' 0.
        Dim entidad As New FIESTAS()
        entidad.IDFIESTA = iDFIESTA
        Return entidad
    End Function

    #End Region
    #Region "Primitive Properties"

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDFIESTA() As Global.System.Int32
        Get
            Return Me._IDFIESTA
        End Get
        Set
            ' Only a changed key reaches the change tracker.
            If (Me._IDFIESTA <> value) Then
                Me.ReportPropertyChanging("IDFIESTA")
                Me._IDFIESTA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDFIESTA")
                Me.ReportPropertyChanged("IDFIESTA")
            End If
        End Set
    End Property
    Private _IDFIESTA As Global.System.Int32

    ''' <summary>
    ''' Nullable date. The class does not check it for uniqueness, so two rows may share a FECHA.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FECHA() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHA
        End Get
        Set
            Me.ReportPropertyChanging("FECHA")
            Me._FECHA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FECHA")
            Me.ReportPropertyChanged("FECHA")
        End Set
    End Property
    Private _FECHA As Global.System.Nullable(Of Global.System.DateTime)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DESCRIPCION() As Global.System.String
        Get
            Return Me._DESCRIPCION
        End Get
        Set
            ' isNullable True accepts Nothing, and every assignment notifies, even an unchanged
            ' one.
            Me.ReportPropertyChanging("DESCRIPCION")
            Me._DESCRIPCION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As Global.System.String

    #End Region

End Class
