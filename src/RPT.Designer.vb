Option Strict Off
Option Explicit On

<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="RPT"),
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True),
 Global.System.Serializable()>
Public Class RPT
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
#Region "Método de generador"
    '''<summary>
    ''' Crear un nuevo objeto RPT.
    '''</summary>
    '''<param name="iDRPT">Valor inicial de la propiedad IDRPT.</param>
    Public Shared Function CreateRPT(ByVal iDRPT As Global.System.Int32) As RPT
        Dim nuevaRpt As New RPT()
        nuevaRpt.IDRPT = iDRPT
        Return nuevaRpt
    End Function
#End Region
#Region "Propiedades primitivas"
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IDRPT() As Global.System.Int32
        Get
            Return Me._IDRPT
        End Get
        Set
            If (Me._IDRPT <> Value) Then
                Me.ReportPropertyChanging("IDRPT")
                Me._IDRPT = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDRPT")
                Me.ReportPropertyChanged("IDRPT")
            End If
        End Set
    End Property
    Private _IDRPT As Global.System.Int32
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DESCRIPCION() As Global.System.String
        Get
            Return Me._DESCRIPCION
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCION")
            Me._DESCRIPCION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As Global.System.String
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property EJERCICIO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._EJERCICIO
        End Get
        Set
            Me.ReportPropertyChanging("EJERCICIO")
            Me._EJERCICIO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "EJERCICIO")
            Me.ReportPropertyChanged("EJERCICIO")
        End Set
    End Property
    Private _EJERCICIO As Global.System.Nullable(Of Global.System.Int32)
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property F_PLENO() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._F_PLENO
        End Get
        Set
            Me.ReportPropertyChanging("F_PLENO")
            Me._F_PLENO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "F_PLENO")
            Me.ReportPropertyChanged("F_PLENO")
        End Set
    End Property
    Private _F_PLENO As Global.System.Nullable(Of Global.System.DateTime)
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property F_PARLAMENTO() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._F_PARLAMENTO
        End Get
        Set
            Me.ReportPropertyChanging("F_PARLAMENTO")
            Me._F_PARLAMENTO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "F_PARLAMENTO")
            Me.ReportPropertyChanged("F_PARLAMENTO")
        End Set
    End Property
    Private _F_PARLAMENTO As Global.System.Nullable(Of Global.System.DateTime)
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IDSITUACION() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDSITUACION
        End Get
        Set
            Me.ReportPropertyChanging("IDSITUACION")
            Me._IDSITUACION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDSITUACION")
            Me.ReportPropertyChanged("IDSITUACION")
        End Set
    End Property
    Private _IDSITUACION As Global.System.Nullable(Of Global.System.Int32)
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property FECHAINICIO() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHAINICIO
        End Get
        Set
            Me.ReportPropertyChanging("FECHAINICIO")
            Me._FECHAINICIO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FECHAINICIO")
            Me.ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property
    Private _FECHAINICIO As Global.System.Nullable(Of Global.System.DateTime)
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property FECHAFIN() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHAFIN
        End Get
        Set
            Me.ReportPropertyChanging("FECHAFIN")
            Me._FECHAFIN = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FECHAFIN")
            Me.ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
    Private _FECHAFIN As Global.System.Nullable(Of Global.System.DateTime)
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property NOTAS() As Global.System.String
        Get
            Return Me._NOTAS
        End Get
        Set
            Me.ReportPropertyChanging("NOTAS")
            Me._NOTAS = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "NOTAS")
            Me.ReportPropertyChanged("NOTAS")
        End Set
    End Property
    Private _NOTAS As Global.System.String
#End Region
#Region "Propiedades de navegación"
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "COMPLEMENTONIVEL_FK2", "COMPLEMENTONIVEL"),
     Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),
     Global.System.Xml.Serialization.SoapIgnoreAttribute()>
    Public Property COMPLEMENTONIVEL() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of COMPLEMENTONIVEL)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of COMPLEMENTONIVEL)("Model.COMPLEMENTONIVEL_FK2", "COMPLEMENTONIVEL")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of COMPLEMENTONIVEL)("Model.COMPLEMENTONIVEL_FK2", "COMPLEMENTONIVEL", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "RPT_FK1", "ENUMERACIONES"),
     Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),
     Global.System.Xml.Serialization.SoapIgnoreAttribute()>
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.RPT_FK1", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.RPT_FK1", "ENUMERACIONES").Value = value
        End Set
    End Property
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.ComponentModel.Browsable(False)>
    Public Property ENUMERACIONESReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.RPT_FK1", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.RPT_FK1", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "PUESTOS_FK1", "PUESTOS"),
     Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),
     Global.System.Xml.Serialization.SoapIgnoreAttribute()>
    Public Property PUESTOS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of PUESTOS)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK1", "PUESTOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK1", "PUESTOS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "RETRIBUCIONBASICA_FK1", "RETRIBUCIONBASICA"),
     Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),
     Global.System.Xml.Serialization.SoapIgnoreAttribute()>
    Public Property RETRIBUCIONBASICA() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of RETRIBUCIONBASICA)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RETRIBUCIONBASICA)("Model.RETRIBUCIONBASICA_FK1", "RETRIBUCIONBASICA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RETRIBUCIONBASICA)("Model.RETRIBUCIONBASICA_FK1", "RETRIBUCIONBASICA", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK7", "RPT_DESCRIP"),
     Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),
     Global.System.Xml.Serialization.SoapIgnoreAttribute()>
    Public Property RPT_DESCRIP() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of RPT_DESCRIP)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK7", "RPT_DESCRIP")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK7", "RPT_DESCRIP", value)
            End If
        End Set
    End Property
#End Region
End Class
