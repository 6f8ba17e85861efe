Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.CompilerServices
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="VEHICULOS"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class VEHICULOS
	Inherits EntityObject
	
	Public Shared Function CreateVEHICULOS(ByVal iDVEHICULO As Integer) As VEHICULOS
		Dim vehiculo As New VEHICULOS()
		vehiculo.IDVEHICULO = iDVEHICULO
		Return vehiculo
	End Function
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property IDVEHICULO() As Integer
		Get
			Return Me._IDVEHICULO
		End Get
		Set
			If (Me._IDVEHICULO <> value) Then
				Me.ReportPropertyChanging("IDVEHICULO")
				Me._IDVEHICULO = StructuralObject.SetValidValue(value, "IDVEHICULO")
				Me.ReportPropertyChanged("IDVEHICULO")
			End If
		End Set
	End Property
	Private _IDVEHICULO As Integer
	
	<EdmScalarPropertyAttribute(),  _
	 DataMemberAttribute()>  _
	Public Property MATRICULA() As String
		Get
			Return Me._MATRICULA
		End Get
		Set
			Me.ReportPropertyChanging("MATRICULA")
			Me._MATRICULA = StructuralObject.SetValidValue(value, true, "MATRICULA")
			Me.ReportPropertyChanged("MATRICULA")
		End Set
	End Property
	Private _MATRICULA As String
	
	<EdmScalarPropertyAttribute(),  _
	 DataMemberAttribute()>  _
	Public Property MODELO() As String
		Get
			Return Me._MODELO
		End Get
		Set
			Me.ReportPropertyChanging("MODELO")
			Me._MODELO = StructuralObject.SetValidValue(value, true, "MODELO")
			Me.ReportPropertyChanged("MODELO")
		End Set
	End Property
	Private _MODELO As String
	
	<EdmScalarPropertyAttribute(),  _
	 DataMemberAttribute()>  _
	Public Property MARCA() As String
		Get
			Return Me._MARCA
		End Get
		Set
			Me.ReportPropertyChanging("MARCA")
			Me._MARCA = StructuralObject.SetValidValue(value, true, "MARCA")
			Me.ReportPropertyChanged("MARCA")
		End Set
	End Property
	Private _MARCA As String
	
	<EdmScalarPropertyAttribute(),  _
	 DataMemberAttribute()>  _
	Public Property IDPERSONA() As System.Nullable(Of Integer)
		Get
			Return Me._IDPERSONA
		End Get
		Set
			Me.ReportPropertyChanging("IDPERSONA")
			Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
			Me.ReportPropertyChanged("IDPERSONA")
		End Set
	End Property
	Private _IDPERSONA As System.Nullable(Of Integer)
	
	<EdmScalarPropertyAttribute(),  _
	 DataMemberAttribute()>  _
	Public Property COLOR() As String
		Get
			Return Me._COLOR
		End Get
		Set
			Me.ReportPropertyChanging("COLOR")
			Me._COLOR = StructuralObject.SetValidValue(value, true, "COLOR")
			Me.ReportPropertyChanged("COLOR")
		End Set
	End Property
	Private _COLOR As String
	
	<EdmScalarPropertyAttribute(),  _
	 DataMemberAttribute()>  _
	Public Property MARCAMODELO() As String
		Get
			Return Me._MARCAMODELO
		End Get
		Set
			Me.ReportPropertyChanging("MARCAMODELO")
			Me._MARCAMODELO = StructuralObject.SetValidValue(value, true, "MARCAMODELO")
			Me.ReportPropertyChanged("MARCAMODELO")
		End Set
	End Property
	Private _MARCAMODELO As String
	
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("Model", "VEHICULOS_FK_01", "PERSONAS")>  _
	Public Property PERSONAS() As PERSONAS
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.VEHICULOS_FK_01", "PERSONAS").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.VEHICULOS_FK_01", "PERSONAS").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property PERSONASReference() As EntityReference(Of PERSONAS)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.VEHICULOS_FK_01", "PERSONAS")
		End Get
		Set
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.VEHICULOS_FK_01", "PERSONAS", value)
			End If
		End Set
	End Property
End Class
