Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Linq
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

#Region "Entidades"

<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="ASISTENCIASSESIONES")>  _
<Serializable(),DataContractAttribute(IsReference:=true)>  _
Public Class ASISTENCIASSESIONES
	Inherits EntityObject
	
	#Region "Constructor"
	''' <summary>
	''' Create a new ASISTENCIASSESIONES object.
	''' </summary>
	''' <param name="iDASISTENCIASESION">Initial value of IDASISTENCIASESION.</param>
	''' <param name="iDSESION">Initial value of IDSESION.</param>
	''' <param name="iDPERSONA">Initial value of IDPERSONA.</param>
	Public Shared Function CreateASISTENCIASSESIONES(iDASISTENCIASESION As Integer, iDSESION As Integer, iDPERSONA As Integer) As ASISTENCIASSESIONES
		Dim asistenciasSesiones As New ASISTENCIASSESIONES()
		asistenciasSesiones.IDASISTENCIASESION = iDASISTENCIASESION
		asistenciasSesiones.IDSESION = iDSESION
		asistenciasSesiones.IDPERSONA = iDPERSONA
		Return asistenciasSesiones
	End Function
	#End Region
	#Region "Propiedades primitivas"
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
	<DataMemberAttribute()>  _
	Public Property IDASISTENCIASESION() As Integer
		Get
			Return _IDASISTENCIASESION
		End Get
		Set
			If _IDASISTENCIASESION <> Value Then
				ReportPropertyChanging("IDASISTENCIASESION")
				_IDASISTENCIASESION = StructuralObject.SetValidValue(value, "IDASISTENCIASESION")
				ReportPropertyChanged("IDASISTENCIASESION")
			End If
		End Set
	End Property
	Private _IDASISTENCIASESION As Integer
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
	<DataMemberAttribute()>  _
	Public Property IDSESION() As Integer
		Get
			Return _IDSESION
		End Get
		Set
			ReportPropertyChanging("IDSESION")
			_IDSESION = StructuralObject.SetValidValue(value, "IDSESION")
			ReportPropertyChanged("IDSESION")
		End Set
	End Property
	Private _IDSESION As Integer
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
	<DataMemberAttribute()>  _
	Public Property IDPERSONA() As Integer
		Get
			Return _IDPERSONA
		End Get
		Set
			ReportPropertyChanging("IDPERSONA")
			_IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
			ReportPropertyChanged("IDPERSONA")
		End Set
	End Property
	Private _IDPERSONA As Integer
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	<DataMemberAttribute()>  _
	Public Property IDLIQUIDACION() As Nullable(Of Integer)
		Get
			Return _IDLIQUIDACION
		End Get
		Set
			ReportPropertyChanging("IDLIQUIDACION")
			_IDLIQUIDACION = StructuralObject.SetValidValue(value, "IDLIQUIDACION")
			ReportPropertyChanged("IDLIQUIDACION")
		End Set
	End Property
	Private _IDLIQUIDACION As Nullable(Of Integer)
	#End Region
	#Region "Propiedades de Navegación"
	
	<XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("Model", "ASISTENCIASSESIONES_FK_01", "PERSONAS")>  _
	Public Property PERSONAS() As PERSONAS
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ASISTENCIASSESIONES_FK_01", "PERSONAS").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ASISTENCIASSESIONES_FK_01", "PERSONAS").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),DataMemberAttribute()>  _
	Public Property PERSONASReference() As EntityReference(Of PERSONAS)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ASISTENCIASSESIONES_FK_01", "PERSONAS")
		End Get
		Set
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.ASISTENCIASSESIONES_FK_01", "PERSONAS", value)
			End If
		End Set
	End Property
	
	<XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("Model", "ASISTENCIASSESIONES_FK_02", "NOMINATRABAJADORCABECERA")>  _
	Public Property NOMINATRABAJADORCABECERA() As NOMINATRABAJADORCABECERA
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.ASISTENCIASSESIONES_FK_02", "NOMINATRABAJADORCABECERA").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.ASISTENCIASSESIONES_FK_02", "NOMINATRABAJADORCABECERA").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),DataMemberAttribute()>  _
	Public Property NOMINATRABAJADORCABECERAReference() As EntityReference(Of NOMINATRABAJADORCABECERA)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.ASISTENCIASSESIONES_FK_02", "NOMINATRABAJADORCABECERA")
		End Get
		Set
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.ASISTENCIASSESIONES_FK_02", "NOMINATRABAJADORCABECERA", value)
			End If
		End Set
	End Property
	
	<XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("Model", "ASISTENCIASSESIONES_FK_03", "SESIONES")>  _
	Public Property SESIONES() As SESIONES
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SESIONES)("Model.ASISTENCIASSESIONES_FK_03", "SESIONES").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SESIONES)("Model.ASISTENCIASSESIONES_FK_03", "SESIONES").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),DataMemberAttribute()>  _
	Public Property SESIONESReference() As EntityReference(Of SESIONES)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SESIONES)("Model.ASISTENCIASSESIONES_FK_03", "SESIONES")
		End Get
		Set
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SESIONES)("Model.ASISTENCIASSESIONES_FK_03", "SESIONES", value)
			End If
		End Set
	End Property
	#End Region

       Public ReadOnly Property PARTIDOPOLITICO() As String
           Get
               Dim sesion As SESIONES = SESIONES
               Dim partido As String
               Try
                   If (PERSONAS.PERSONASLEGISLATURAS.Any(Function(x) (x.FECHAINICIO <= sesion.FECHAHORAINICIO And (x.FECHAFIN >= sesion.FECHAHORAINICIO Or x.FECHAFIN Is Nothing)) And (x.PERSONAS.FECHABAJADIETAS > sesion.FECHAHORAINICIO Or x.PERSONAS.FECHABAJADIETAS Is Nothing))) Then
                       partido = PERSONAS.PERSONASLEGISLATURAS.First(Function(x) (x.FECHAINICIO <= sesion.FECHAHORAINICIO And (x.FECHAFIN >= sesion.FECHAHORAINICIO Or x.FECHAFIN Is Nothing)) And (x.PERSONAS.FECHABAJADIETAS > sesion.FECHAHORAINICIO Or x.PERSONAS.FECHABAJADIETAS Is Nothing)). _
                       PARTIDOSPOLITICOS.NOMBRE
                   Else
                       partido = " ** DESCONOCIDO EN ESA FECHA **"
                   End If
               Catch ex As Exception
                   partido = " ** DESCONOCIDO EN ESA FECHA **"
               End Try
               Return partido
           End Get
       End Property

End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="AUTORIZACIONESGRUPOS")>  _
<Serializable(),DataContractAttribute(IsReference:=true)>  _
Public Class AUTORIZACIONESGRUPOS
	Inherits EntityObject
	
	#Region "Constructor"
	''' <summary>
	''' Create a new AUTORIZACIONESGRUPOS object.
	''' </summary>
	''' <param name="iDAUTORIZACIONGRUPO">Initial value of IDAUTORIZACIONGRUPO.</param>
	''' <param name="pERMITIRCONSULTAS">Initial value of PERMITIRCONSULTAS.</param>
	''' <param name="pERMITIRNUEVOS">Initial value of PERMITIRNUEVOS.</param>
	''' <param name="pERMITIRMODIFICACIONES">Initial value of PERMITIRMODIFICACIONES.</param>
	''' <param name="pERMITIRELIMINACIONES">Initial value of PERMITIRELIMINACIONES.</param>
	''' <param name="pERMITIRIMPRESIONES">Initial value of PERMITIRIMPRESIONES.</param>
	''' <param name="oTROSPERMISOS">Initial value of OTROSPERMISOS.</param>
	Public Shared Function CreateAUTORIZACIONESGRUPOS(iDAUTORIZACIONGRUPO As Integer, pERMITIRCONSULTAS As Boolean, pERMITIRNUEVOS As Boolean, pERMITIRMODIFICACIONES As Boolean, pERMITIRELIMINACIONES As Boolean, pERMITIRIMPRESIONES As Boolean, oTROSPERMISOS As Boolean) As AUTORIZACIONESGRUPOS
		Dim autorizacionesGrupos As New AUTORIZACIONESGRUPOS()
		autorizacionesGrupos.IDAUTORIZACIONGRUPO = iDAUTORIZACIONGRUPO
		autorizacionesGrupos.PERMITIRCONSULTAS = pERMITIRCONSULTAS
		autorizacionesGrupos.PERMITIRNUEVOS = pERMITIRNUEVOS
		autorizacionesGrupos.PERMITIRMODIFICACIONES = pERMITIRMODIFICACIONES
		autorizacionesGrupos.PERMITIRELIMINACIONES = pERMITIRELIMINACIONES
		autorizacionesGrupos.PERMITIRIMPRESIONES = pERMITIRIMPRESIONES
		autorizacionesGrupos.OTROSPERMISOS = oTROSPERMISOS
		Return autorizacionesGrupos
	End Function
	#End Region
	#Region "Propiedades primitivas"
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
	<DataMemberAttribute()>  _
	Public Property IDAUTORIZACIONGRUPO() As Integer
		Get
			Return _IDAUTORIZACIONGRUPO
		End Get
		Set
			If _IDAUTORIZACIONGRUPO <> Value Then
				ReportPropertyChanging("IDAUTORIZACIONGRUPO")
				_IDAUTORIZACIONGRUPO = StructuralObject.SetValidValue(value, "IDAUTORIZACIONGRUPO")
				ReportPropertyChanged("IDAUTORIZACIONGRUPO")
			End If
		End Set
	End Property
	Private _IDAUTORIZACIONGRUPO As Integer
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	<DataMemberAttribute()>  _
	Public Property IDGRUPO() As Nullable(Of Integer)
		Get
			Return _IDGRUPO
		End Get
		Set
			ReportPropertyChanging("IDGRUPO")
			_IDGRUPO = StructuralObject.SetValidValue(value, "IDGRUPO")
			ReportPropertyChanged("IDGRUPO")
		End Set
	End Property
	Private _IDGRUPO As Nullable(Of Integer)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	<DataMemberAttribute()>  _
	Public Property IDPERMISO() As Nullable(Of Integer)
		Get
			Return _IDPERMISO
		End Get
		Set
			ReportPropertyChanging("IDPERMISO")
			_IDPERMISO = StructuralObject.SetValidValue(value, "IDPERMISO")
			ReportPropertyChanged("IDPERMISO")
		End Set
	End Property
	Private _IDPERMISO As Nullable(Of Integer)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
	<DataMemberAttribute()>  _
	Public Property PERMITIRCONSULTAS() As Boolean
		Get
			Return _PERMITIRCONSULTAS
		End Get
		Set
			ReportPropertyChanging("PERMITIRCONSULTAS")
			_PERMITIRCONSULTAS = StructuralObject.SetValidValue(value, "PERMITIRCONSULTAS")
			ReportPropertyChanged("PERMITIRCONSULTAS")
		End Set
	End Property
	Private _PERMITIRCONSULTAS As Boolean
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
	<DataMemberAttribute()>  _
	Public Property PERMITIRNUEVOS() As Boolean
		Get
			Return _PERMITIRNUEVOS
		End Get
		Set
			ReportPropertyChanging("PERMITIRNUEVOS")
			_PERMITIRNUEVOS = StructuralObject.SetValidValue(value, "PERMITIRNUEVOS")
			ReportPropertyChanged("PERMITIRNUEVOS")
		End Set
	End Property
	Private _PERMITIRNUEVOS As Boolean
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
	<DataMemberAttribute()>  _
	Public Property PERMITIRMODIFICACIONES() As Boolean
		Get
			Return _PERMITIRMODIFICACIONES
		End Get
		Set
			ReportPropertyChanging("PERMITIRMODIFICACIONES")
			_PERMITIRMODIFICACIONES = StructuralObject.SetValidValue(value, "PERMITIRMODIFICACIONES")
			ReportPropertyChanged("PERMITIRMODIFICACIONES")
		End Set
	End Property
	Private _PERMITIRMODIFICACIONES As Boolean
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
	<DataMemberAttribute()>  _
	Public Property PERMITIRELIMINACIONES() As Boolean
		Get
			Return _PERMITIRELIMINACIONES
		End Get
		Set
			ReportPropertyChanging("PERMITIRELIMINACIONES")
			_PERMITIRELIMINACIONES = StructuralObject.SetValidValue(value, "PERMITIRELIMINACIONES")
			ReportPropertyChanged("PERMITIRELIMINACIONES")
		End Set
	End Property
	Private _PERMITIRELIMINACIONES As Boolean
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
	<DataMemberAttribute()>  _
	Public Property PERMITIRIMPRESIONES() As Boolean
		Get
			Return _PERMITIRIMPRESIONES
		End Get
		Set
			ReportPropertyChanging("PERMITIRIMPRESIONES")
			_PERMITIRIMPRESIONES = StructuralObject.SetValidValue(value, "PERMITIRIMPRESIONES")
			ReportPropertyChanged("PERMITIRIMPRESIONES")
		End Set
	End Property
	Private _PERMITIRIMPRESIONES As Boolean
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
	<DataMemberAttribute()>  _
	Public Property OTROSPERMISOS() As Boolean
		Get
			Return _OTROSPERMISOS
		End Get
		Set
			ReportPropertyChanging("OTROSPERMISOS")
			_OTROSPERMISOS = StructuralObject.SetValidValue(value, "OTROSPERMISOS")
			ReportPropertyChanged("OTROSPERMISOS")
		End Set
	End Property
	Private _OTROSPERMISOS As Boolean
	#End Region
	#Region "Propiedades de Navegación"
	
	<XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("Model", "AUTORIZACIONESGRUPOS_FK_01", "GRUPOSUSUARIOS")>  _
	Public Property GRUPOSUSUARIOS() As GRUPOSUSUARIOS
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSUSUARIOS)("Model.AUTORIZACIONESGRUPOS_FK_01", "GRUPOSUSUARIOS").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSUSUARIOS)("Model.AUTORIZACIONESGRUPOS_FK_01", "GRUPOSUSUARIOS").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),DataMemberAttribute()>  _
	Public Property GRUPOSUSUARIOSReference() As EntityReference(Of GRUPOSUSUARIOS)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSUSUARIOS)("Model.AUTORIZACIONESGRUPOS_FK_01", "GRUPOSUSUARIOS")
		End Get
		Set
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of GRUPOSUSUARIOS)("Model.AUTORIZACIONESGRUPOS_FK_01", "GRUPOSUSUARIOS", value)
			End If
		End Set
	End Property
	
	<XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("Model", "AUTORIZACIONESGRUPOS_FK_02", "PERMISOS")>  _
	Public Property PERMISOS() As PERMISOS
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERMISOS)("Model.AUTORIZACIONESGRUPOS_FK_02", "PERMISOS").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERMISOS)("Model.AUTORIZACIONESGRUPOS_FK_02", "PERMISOS").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),DataMemberAttribute()>  _
	Public Property PERMISOSReference() As EntityReference(Of PERMISOS)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERMISOS)("Model.AUTORIZACIONESGRUPOS_FK_02", "PERMISOS")
		End Get
		Set
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERMISOS)("Model.AUTORIZACIONESGRUPOS_FK_02", "PERMISOS", value)
			End If
		End Set
	End Property
	#End Region
End Class

#End Region
