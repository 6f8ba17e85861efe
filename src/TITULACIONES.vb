' Defines an entity class for the TITULACIONES type of the conceptual model "Model". It has a
' non-null integer key, a nullable IDPERSONA, four nullable strings and three nullable dates. It
' also has a single-valued relationship to PERSONAS through association TITULACIONES_FK1. Scalar
' setters validate through StructuralObject.SetValidValue and wrap each store in
' ReportPropertyChanging and ReportPropertyChanged so the inherited EntityObject tracking sees the
' edit. The PERSONAS navigation and its reference object go through the RelationshipManager
' instead of fields.
Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TITULACIONES"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class TITULACIONES
	Inherits EntityObject
	
	#Region "Factory Method"
	
	''' <summary>
	''' Create a new TITULACIONES object.
	''' </summary>
	''' <param name="iDTITULACION">Initial value of the IDTITULACION property.</param>
	Public Shared Function CreateTITULACIONES(iDTITULACION As Integer) As TITULACIONES
		' Only the key is required; every other column is nullable and stays Nothing until set. A
		' new instance starts at key 0, so passing 0 raises no notifications.
		Dim titulacion As New TITULACIONES()
		titulacion.IDTITULACION = iDTITULACION
		Return titulacion
	End Function
	
	#End Region
	#Region "Primitive Properties"
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property IDTITULACION() As Integer
		Get
			Return Me._IDTITULACION
		End Get
		Set
			' Assigning the current key, for example 12 over 12, is silent; only a changed key is
			' reported to the tracker.
			If (Me._IDTITULACION <> Value) Then
				Me.ReportPropertyChanging("IDTITULACION")
				Me._IDTITULACION = StructuralObject.SetValidValue(Value, "IDTITULACION")
				Me.ReportPropertyChanged("IDTITULACION")
			End If
		End Set
	End Property
	Private _IDTITULACION As Integer
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property IDPERSONA() As Nullable(Of Integer)
		Get
			Return Me._IDPERSONA
		End Get
		Set
			' This setter stores IDPERSONA without touching the PERSONAS navigation; nothing in
			' this class keeps the number and the related row in step.
			Me.ReportPropertyChanging("IDPERSONA")
			Me._IDPERSONA = StructuralObject.SetValidValue(Value, "IDPERSONA")
			Me.ReportPropertyChanged("IDPERSONA")
		End Set
	End Property
	Private _IDPERSONA As Nullable(Of Integer)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property NUM_REGISTRO() As String
		Get
			Return Me._NUM_REGISTRO
		End Get
		Set
			Me.ReportPropertyChanging("NUM_REGISTRO")
			' The True argument lets SetValidValue accept Nothing, matching IsNullable:=true. Each
			' assignment is reported, even one with the same text.
			Me._NUM_REGISTRO = StructuralObject.SetValidValue(Value, true, "NUM_REGISTRO")
			Me.ReportPropertyChanged("NUM_REGISTRO")
		End Set
	End Property
	Private _NUM_REGISTRO As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property DESCRIPCION() As String
		Get
			Return Me._DESCRIPCION
		End Get
		Set
			Me.ReportPropertyChanging("DESCRIPCION")
			Me._DESCRIPCION = StructuralObject.SetValidValue(Value, true, "DESCRIPCION")
			Me.ReportPropertyChanged("DESCRIPCION")
		End Set
	End Property
	Private _DESCRIPCION As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property CENTRO() As String
		Get
			Return Me._CENTRO
		End Get
		Set
			Me.ReportPropertyChanging("CENTRO")
			Me._CENTRO = StructuralObject.SetValidValue(Value, true, "CENTRO")
			Me.ReportPropertyChanged("CENTRO")
		End Set
	End Property
	Private _CENTRO As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property FECHA_EXPEDICION() As Nullable(Of Date)
		Get
			Return Me._FECHA_EXPEDICION
		End Get
		Set
			Me.ReportPropertyChanging("FECHA_EXPEDICION")
			' Nullable dates pass validation unchanged, including Nothing. The three date columns
			' are independent, and nothing here orders FECHA_EXPEDICION against the inscription
			' dates.
			Me._FECHA_EXPEDICION = StructuralObject.SetValidValue(Value, "FECHA_EXPEDICION")
			Me.ReportPropertyChanged("FECHA_EXPEDICION")
		End Set
	End Property
	Private _FECHA_EXPEDICION As Nullable(Of Date)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property FECHA_INSCRIPCION_PROVISIONAL() As Nullable(Of Date)
		Get
			Return Me._FECHA_INSCRIPCION_PROVISIONAL
		End Get
		Set
			Me.ReportPropertyChanging("FECHA_INSCRIPCION_PROVISIONAL")
			Me._FECHA_INSCRIPCION_PROVISIONAL = StructuralObject.SetValidValue(Value, "FECHA_INSCRIPCION_PROVISIONAL")
			Me.ReportPropertyChanged("FECHA_INSCRIPCION_PROVISIONAL")
		End Set
	End Property
	Private _FECHA_INSCRIPCION_PROVISIONAL As Nullable(Of Date)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property FECHA_INSCRIPCION_DEFINITIVA() As Nullable(Of Date)
		Get
			Return Me._FECHA_INSCRIPCION_DEFINITIVA
		End Get
		Set
			Me.ReportPropertyChanging("FECHA_INSCRIPCION_DEFINITIVA")
			Me._FECHA_INSCRIPCION_DEFINITIVA = StructuralObject.SetValidValue(Value, "FECHA_INSCRIPCION_DEFINITIVA")
			Me.ReportPropertyChanged("FECHA_INSCRIPCION_DEFINITIVA")
		End Set
	End Property
	Private _FECHA_INSCRIPCION_DEFINITIVA As Nullable(Of Date)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property RUTA() As String
		Get
			Return Me._RUTA
		End Get
		Set
			Me.ReportPropertyChanging("RUTA")
			' RUTA follows the same nullable-string path as the other text columns, so Nothing is
			' stored as is.
			Me._RUTA = StructuralObject.SetValidValue(Value, true, "RUTA")
			Me.ReportPropertyChanged("RUTA")
		End Set
	End Property
	Private _RUTA As String
	
	#End Region
	#Region "Navigation Properties"
	
	''' <summary>
	''' XmlIgnore and SoapIgnore keep the related PERSONAS row out of XML and SOAP output, while
	''' DataMember keeps it for data contract serialization.
	''' </summary>
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("Model", "TITULACIONES_FK1", "PERSONAS")>  _
	Public Property PERSONAS() As PERSONAS
		Get
			' Value is Nothing when the related row is not loaded or attached; the strings
			' "Model.TITULACIONES_FK1" and "PERSONAS" must match the model or the lookup fails at
			' run time.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TITULACIONES_FK1", "PERSONAS").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TITULACIONES_FK1", "PERSONAS").Value = Value
		End Set
	End Property
	
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property PERSONASReference() As EntityReference(Of PERSONAS)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TITULACIONES_FK1", "PERSONAS")
		End Get
		Set
			' Assigning Nothing is ignored and keeps the existing reference; a non-null reference,
			' such as a deserialized one, is installed through InitializeRelatedReference.
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.TITULACIONES_FK1", "PERSONAS", value)
			End If
		End Set
	End Property
	
	#End Region
End Class
