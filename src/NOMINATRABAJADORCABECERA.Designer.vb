Partial Public Class NOMINATRABAJADORCABECERA
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    Private _TOTALPAGOESPECIE As Decimal
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TOTALPAGOESPECIE() As Decimal
        Get
            Return Me._TOTALPAGOESPECIE
        End Get
        Set
            Me.ReportPropertyChanging("TOTALPAGOESPECIE")
            Me._TOTALPAGOESPECIE = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"TOTALPAGOESPECIE")
            Me.ReportPropertyChanged("TOTALPAGOESPECIE")
        End Set
    End Property
    Private _TOTALSSPAGOENESPECIE As Decimal
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TOTALSSPAGOENESPECIE() As Decimal
        Get
            Return Me._TOTALSSPAGOENESPECIE
        End Get
        Set
            Me.ReportPropertyChanging("TOTALSSPAGOENESPECIE")
            Me._TOTALSSPAGOENESPECIE = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"TOTALSSPAGOENESPECIE")
            Me.ReportPropertyChanged("TOTALSSPAGOENESPECIE")
        End Set
    End Property
    Private _MESNOMINA As Integer
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MESNOMINA() As Integer
        Get
            Return Me._MESNOMINA
        End Get
        Set
            Me.ReportPropertyChanging("MESNOMINA")
            Me._MESNOMINA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"MESNOMINA")
            Me.ReportPropertyChanged("MESNOMINA")
        End Set
    End Property
    Private _AÑONOMINA As Integer
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AÑONOMINA() As Integer
        Get
            Return Me._AÑONOMINA
        End Get
        Set
            Me.ReportPropertyChanging("AÑONOMINA")
            Me._AÑONOMINA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"AÑONOMINA")
            Me.ReportPropertyChanged("AÑONOMINA")
        End Set
    End Property
    Private _IDTIPOPERSONA As Integer
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDTIPOPERSONA() As Integer
        Get
            Return Me._IDTIPOPERSONA
        End Get
        Set
            Me.ReportPropertyChanging("IDTIPOPERSONA")
            Me._IDTIPOPERSONA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"IDTIPOPERSONA")
            Me.ReportPropertyChanged("IDTIPOPERSONA")
        End Set
    End Property
    Private _DIASENFERMEDADAL60 As Integer
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DIASENFERMEDADAL60() As Integer
        Get
            Return Me._DIASENFERMEDADAL60
        End Get
        Set
            Me.ReportPropertyChanging("DIASENFERMEDADAL60")
            Me._DIASENFERMEDADAL60 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"DIASENFERMEDADAL60")
            Me.ReportPropertyChanged("DIASENFERMEDADAL60")
        End Set
    End Property
    Private _BASEENFERMEDADAL60 As Decimal
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BASEENFERMEDADAL60() As Decimal
        Get
            Return Me._BASEENFERMEDADAL60
        End Get
        Set
            Me.ReportPropertyChanging("BASEENFERMEDADAL60")
            Me._BASEENFERMEDADAL60 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"BASEENFERMEDADAL60")
            Me.ReportPropertyChanged("BASEENFERMEDADAL60")
        End Set
    End Property
    Private _DIASENFERMEDADAL75 As Integer
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DIASENFERMEDADAL75() As Integer
        Get
            Return Me._DIASENFERMEDADAL75
        End Get
        Set
            Me.ReportPropertyChanging("DIASENFERMEDADAL75")
            Me._DIASENFERMEDADAL75 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"DIASENFERMEDADAL75")
            Me.ReportPropertyChanged("DIASENFERMEDADAL75")
        End Set
    End Property
    Private _BASEENFERMEDADAL75 As Decimal
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BASEENFERMEDADAL75() As Decimal
        Get
            Return Me._BASEENFERMEDADAL75
        End Get
        Set
            Me.ReportPropertyChanging("BASEENFERMEDADAL75")
            Me._BASEENFERMEDADAL75 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"BASEENFERMEDADAL75")
            Me.ReportPropertyChanged("BASEENFERMEDADAL75")
        End Set
    End Property
    Private _IDNOMINA As Global.System.Nullable(Of Integer)
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDNOMINA() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDNOMINA
        End Get
        Set
            Me.ReportPropertyChanging("IDNOMINA")
            Me._IDNOMINA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"IDNOMINA")
            Me.ReportPropertyChanged("IDNOMINA")
        End Set
    End Property
    Private _IDFICHERONOMINA As Global.System.Nullable(Of Integer)
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDFICHERONOMINA() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDFICHERONOMINA
        End Get
        Set
            Me.ReportPropertyChanging("IDFICHERONOMINA")
            Me._IDFICHERONOMINA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"IDFICHERONOMINA")
            Me.ReportPropertyChanged("IDFICHERONOMINA")
        End Set
    End Property
    Private _VISIBLE As Boolean
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VISIBLE() As Boolean
        Get
            Return Me._VISIBLE
        End Get
        Set
            Me.ReportPropertyChanging("VISIBLE")
            Me._VISIBLE = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"VISIBLE")
            Me.ReportPropertyChanged("VISIBLE")
        End Set
    End Property
    Private _MODIFICABLE As Boolean
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MODIFICABLE() As Boolean
        Get
            Return Me._MODIFICABLE
        End Get
        Set
            Me.ReportPropertyChanging("MODIFICABLE")
            Me._MODIFICABLE = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"MODIFICABLE")
            Me.ReportPropertyChanged("MODIFICABLE")
        End Set
    End Property
    Private _BASEACCIDENTES As Global.System.Nullable(Of Decimal)
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BASEACCIDENTES() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._BASEACCIDENTES
        End Get
        Set
            Me.ReportPropertyChanging("BASEACCIDENTES")
            Me._BASEACCIDENTES = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"BASEACCIDENTES")
            Me.ReportPropertyChanged("BASEACCIDENTES")
        End Set
    End Property
    Private _BASEPAGODIRECTO As Global.System.Nullable(Of Decimal)
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BASEPAGODIRECTO() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._BASEPAGODIRECTO
        End Get
        Set
            Me.ReportPropertyChanging("BASEPAGODIRECTO")
            Me._BASEPAGODIRECTO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"BASEPAGODIRECTO")
            Me.ReportPropertyChanged("BASEPAGODIRECTO")
        End Set
    End Property
    Private _DIASBASEPAGODIRECTO As Global.System.Nullable(Of Integer)
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DIASBASEPAGODIRECTO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._DIASBASEPAGODIRECTO
        End Get
        Set
            Me.ReportPropertyChanging("DIASBASEPAGODIRECTO")
            Me._DIASBASEPAGODIRECTO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"DIASBASEPAGODIRECTO")
            Me.ReportPropertyChanged("DIASBASEPAGODIRECTO")
        End Set
    End Property
    Private _BASESEGURIDADSOCIAL100X100 As Global.System.Nullable(Of Decimal)
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BASESEGURIDADSOCIAL100X100() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._BASESEGURIDADSOCIAL100X100
        End Get
        Set
            Me.ReportPropertyChanging("BASESEGURIDADSOCIAL100X100")
            Me._BASESEGURIDADSOCIAL100X100 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"BASESEGURIDADSOCIAL100X100")
            Me.ReportPropertyChanged("BASESEGURIDADSOCIAL100X100")
        End Set
    End Property
    Private _BASECCACTI As Decimal
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BASECCACTI() As Decimal
        Get
            Return Me._BASECCACTI
        End Get
        Set
            Me.ReportPropertyChanging("BASECCACTI")
            Me._BASECCACTI = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"BASECCACTI")
            Me.ReportPropertyChanged("BASECCACTI")
        End Set
    End Property
    Private _BASEDYFPACTI As Decimal
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BASEDYFPACTI() As Decimal
        Get
            Return Me._BASEDYFPACTI
        End Get
        Set
            Me.ReportPropertyChanging("BASEDYFPACTI")
            Me._BASEDYFPACTI = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"BASEDYFPACTI")
            Me.ReportPropertyChanged("BASEDYFPACTI")
        End Set
    End Property
    Private _BASECCENF As Decimal
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BASECCENF() As Decimal
        Get
            Return Me._BASECCENF
        End Get
        Set
            Me.ReportPropertyChanging("BASECCENF")
            Me._BASECCENF = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"BASECCENF")
            Me.ReportPropertyChanged("BASECCENF")
        End Set
    End Property
    Private _BASEDYFPENF As Decimal
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BASEDYFPENF() As Decimal
        Get
            Return Me._BASEDYFPENF
        End Get
        Set
            Me.ReportPropertyChanging("BASEDYFPENF")
            Me._BASEDYFPENF = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"BASEDYFPENF")
            Me.ReportPropertyChanged("BASEDYFPENF")
        End Set
    End Property
    Private _BASEMATE As Decimal
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BASEMATE() As Decimal
        Get
            Return Me._BASEMATE
        End Get
        Set
            Me.ReportPropertyChanging("BASEMATE")
            Me._BASEMATE = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"BASEMATE")
            Me.ReportPropertyChanged("BASEMATE")
        End Set
    End Property
    Private _BASEDPNR As Decimal
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BASEDPNR() As Decimal
        Get
            Return Me._BASEDPNR
        End Get
        Set
            Me.ReportPropertyChanging("BASEDPNR")
            Me._BASEDPNR = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"BASEDPNR")
            Me.ReportPropertyChanged("BASEDPNR")
        End Set
    End Property
    Private _IMPORTEPDENF As Decimal
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IMPORTEPDENF() As Decimal
        Get
            Return Me._IMPORTEPDENF
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTEPDENF")
            Me._IMPORTEPDENF = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"IMPORTEPDENF")
            Me.ReportPropertyChanged("IMPORTEPDENF")
        End Set
    End Property
    Private _IMPORTEPDACC As Decimal
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IMPORTEPDACC() As Decimal
        Get
            Return Me._IMPORTEPDACC
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTEPDACC")
            Me._IMPORTEPDACC = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"IMPORTEPDACC")
            Me.ReportPropertyChanged("IMPORTEPDACC")
        End Set
    End Property
    Private _ESLIQUIDACIONDIPUTADO As Boolean
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ESLIQUIDACIONDIPUTADO() As Boolean
        Get
            Return Me._ESLIQUIDACIONDIPUTADO
        End Get
        Set
            Me.ReportPropertyChanging("ESLIQUIDACIONDIPUTADO")
            Me._ESLIQUIDACIONDIPUTADO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"ESLIQUIDACIONDIPUTADO")
            Me.ReportPropertyChanged("ESLIQUIDACIONDIPUTADO")
        End Set
    End Property
    Private _NUMERODEDESPLAZAMIENTOS As Global.System.Nullable(Of Integer)
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NUMERODEDESPLAZAMIENTOS() As Global.System.Nullable(Of Integer)
        Get
            Return Me._NUMERODEDESPLAZAMIENTOS
        End Get
        Set
            Me.ReportPropertyChanging("NUMERODEDESPLAZAMIENTOS")
            Me._NUMERODEDESPLAZAMIENTOS = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"NUMERODEDESPLAZAMIENTOS")
            Me.ReportPropertyChanged("NUMERODEDESPLAZAMIENTOS")
        End Set
    End Property
    Private _OBSERVACIONES As String
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OBSERVACIONES() As String
        Get
            Return Me._OBSERVACIONES
        End Get
        Set
            Me.ReportPropertyChanging("OBSERVACIONES")
            Me._OBSERVACIONES = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,true,"OBSERVACIONES")
            Me.ReportPropertyChanged("OBSERVACIONES")
        End Set
    End Property
    Private _SESIONES As String
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SESIONES() As String
        Get
            Return Me._SESIONES
        End Get
        Set
            Me.ReportPropertyChanging("SESIONES")
            Me._SESIONES = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,true,"SESIONES")
            Me.ReportPropertyChanged("SESIONES")
        End Set
    End Property
    Private _ACUMULADA As Boolean
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ACUMULADA() As Boolean
        Get
            Return Me._ACUMULADA
        End Get
        Set
            Me.ReportPropertyChanging("ACUMULADA")
            Me._ACUMULADA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"ACUMULADA")
            Me.ReportPropertyChanged("ACUMULADA")
        End Set
    End Property
    Private _PROTEGIDA As Boolean
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PROTEGIDA() As Boolean
        Get
            Return Me._PROTEGIDA
        End Get
        Set
            Me.ReportPropertyChanging("PROTEGIDA")
            Me._PROTEGIDA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"PROTEGIDA")
            Me.ReportPropertyChanged("PROTEGIDA")
        End Set
    End Property
    Private _IDSINDICATO1 As Global.System.Nullable(Of Integer)
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDSINDICATO1() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDSINDICATO1
        End Get
        Set
            Me.ReportPropertyChanging("IDSINDICATO1")
            Me._IDSINDICATO1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"IDSINDICATO1")
            Me.ReportPropertyChanged("IDSINDICATO1")
        End Set
    End Property
    Private _IDSINDICATO2 As Global.System.Nullable(Of Integer)
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDSINDICATO2() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDSINDICATO2
        End Get
        Set
            Me.ReportPropertyChanging("IDSINDICATO2")
            Me._IDSINDICATO2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"IDSINDICATO2")
            Me.ReportPropertyChanged("IDSINDICATO2")
        End Set
    End Property
    Private _CUOTASINDICAL1 As Global.System.Nullable(Of Decimal)
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CUOTASINDICAL1() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CUOTASINDICAL1
        End Get
        Set
            Me.ReportPropertyChanging("CUOTASINDICAL1")
            Me._CUOTASINDICAL1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"CUOTASINDICAL1")
            Me.ReportPropertyChanged("CUOTASINDICAL1")
        End Set
    End Property
    Private _CUOTASINDICAL2 As Global.System.Nullable(Of Decimal)
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CUOTASINDICAL2() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CUOTASINDICAL2
        End Get
        Set
            Me.ReportPropertyChanging("CUOTASINDICAL2")
            Me._CUOTASINDICAL2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"CUOTASINDICAL2")
            Me.ReportPropertyChanged("CUOTASINDICAL2")
        End Set
    End Property
    Private _IDMUTUA2 As Global.System.Nullable(Of Integer)
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDMUTUA2() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDMUTUA2
        End Get
        Set
            Me.ReportPropertyChanging("IDMUTUA2")
            Me._IDMUTUA2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"IDMUTUA2")
            Me.ReportPropertyChanged("IDMUTUA2")
        End Set
    End Property
    Private _IDGRUPOFUNCIONARIO As Global.System.Nullable(Of Integer)
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDGRUPOFUNCIONARIO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDGRUPOFUNCIONARIO
        End Get
        Set
            Me.ReportPropertyChanging("IDGRUPOFUNCIONARIO")
            Me._IDGRUPOFUNCIONARIO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"IDGRUPOFUNCIONARIO")
            Me.ReportPropertyChanged("IDGRUPOFUNCIONARIO")
        End Set
    End Property
    Private _DIASDEPAGALIQUIDADOS As Global.System.Nullable(Of Integer)
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DIASDEPAGALIQUIDADOS() As Global.System.Nullable(Of Integer)
        Get
            Return Me._DIASDEPAGALIQUIDADOS
        End Get
        Set
            Me.ReportPropertyChanging("DIASDEPAGALIQUIDADOS")
            Me._DIASDEPAGALIQUIDADOS = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value,"DIASDEPAGALIQUIDADOS")
            Me.ReportPropertyChanged("DIASDEPAGALIQUIDADOS")
        End Set
    End Property
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "ASISTENCIASSESIONES_FK_02", "ASISTENCIASSESIONES")>  _
    Public Property ASISTENCIASSESIONES() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of ASISTENCIASSESIONES)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ASISTENCIASSESIONES)("Model.ASISTENCIASSESIONES_FK_02", "ASISTENCIASSESIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ASISTENCIASSESIONES)("Model.ASISTENCIASSESIONES_FK_02", "ASISTENCIASSESIONES", value)
            End If
        End Set
    End Property
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "DESGLOSETRIYCOMPLANTIGUE_FK_01", "DESGLOSETRIYCOMPLANTIGUEDAD")>  _
    Public Property DESGLOSETRIYCOMPLANTIGUEDAD() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of DESGLOSETRIYCOMPLANTIGUEDAD)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DESGLOSETRIYCOMPLANTIGUEDAD)("Model.DESGLOSETRIYCOMPLANTIGUE_FK_01", "DESGLOSETRIYCOMPLANTIGUEDAD")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DESGLOSETRIYCOMPLANTIGUEDAD)("Model.DESGLOSETRIYCOMPLANTIGUE_FK_01", "DESGLOSETRIYCOMPLANTIGUEDAD", value)
            End If
        End Set
    End Property
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORCABECERA_FK_01", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_01", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ENUMERACIONESReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_01", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORCABECERA_FK_02", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES1() As ENUMERACIONES
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_02", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_02", "ENUMERACIONES").Value = value
        End Set
    End Property
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ENUMERACIONES1Reference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_02", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_02", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORCABECERA_FK_03", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES2() As ENUMERACIONES
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_03", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_03", "ENUMERACIONES").Value = value
        End Set
    End Property
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ENUMERACIONES2Reference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_03", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_03", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORCABECERA_FK_04", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES3() As ENUMERACIONES
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_04", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_04", "ENUMERACIONES").Value = value
        End Set
    End Property
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ENUMERACIONES3Reference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_04", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_04", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORCABECERA_FK_08", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES4() As ENUMERACIONES
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_08", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_08", "ENUMERACIONES").Value = value
        End Set
    End Property
End Class
