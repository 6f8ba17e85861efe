' Defines an entity class for the TIPOSSESIONES type of the conceptual model "Model": one non-null
' integer key, two nullable integers and single-valued relationships to ENUMERACIONES and
' PERSONAS. Scalar setters wrap each store in ReportPropertyChanging and ReportPropertyChanged so
' the change tracking inherited from EntityObject sees the edit. Relationship properties hold no
' fields; they go through the RelationshipManager by association and role name. tipoCargo is an
' unmapped second name for the ENUMERACIONES relationship.
Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TIPOSSESIONES"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class TIPOSSESIONES
	Inherits EntityObject
	
	#Region "Factory Method"
	
	''' <summary>
	''' Create a new TIPOSSESIONES object.
	''' </summary>
	''' <param name="iDTIPOSESION">Initial value of the IDTIPOSESION property.</param>
	Public Shared Function CreateTIPOSSESIONES(iDTIPOSESION As Integer) As TIPOSSESIONES
		' A new instance already has key 0, so passing 0 leaves the key unchanged and raises no
		' notifications, while a value such as 7 goes through the guarded setter.
		Dim tipoSesion As New TIPOSSESIONES()
		tipoSesion.IDTIPOSESION = iDTIPOSESION
		Return tipoSesion
	End Function
	
	#End Region
	#Region "Primitive Properties"
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property IDTIPOSESION() As Integer
		Get
			Return Me._IDTIPOSESION
		End Get
		Set
			' The equality guard means that assigning the current key, for example 7 over 7,
			' raises no changing/changed pair; only a real difference is reported.
			If (Me._IDTIPOSESION <> Value) Then
				Me.ReportPropertyChanging("IDTIPOSESION")
				Me._IDTIPOSESION = StructuralObject.SetValidValue(Value, "IDTIPOSESION")
				Me.ReportPropertyChanged("IDTIPOSESION")
			End If
		End Set
	End Property
	Private _IDTIPOSESION As Integer
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property IDPERSONA() As Nullable(Of Integer)
		Get
			Return Me._IDPERSONA
		End Get
		Set
			' Unlike the key, this setter reports every assignment, even one that repeats the
			' current value, and accepts Nothing because the column is nullable.
			Me.ReportPropertyChanging("IDPERSONA")
			Me._IDPERSONA = StructuralObject.SetValidValue(Value, "IDPERSONA")
			Me.ReportPropertyChanged("IDPERSONA")
		End Set
	End Property
	Private _IDPERSONA As Nullable(Of Integer)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property IDTIPO() As Nullable(Of Integer)
		Get
			Return Me._IDTIPO
		End Get
		Set
			Me.ReportPropertyChanging("IDTIPO")
			Me._IDTIPO = StructuralObject.SetValidValue(Value, "IDTIPO")
			Me.ReportPropertyChanged("IDTIPO")
		End Set
	End Property
	Private _IDTIPO As Nullable(Of Integer)
	
	#End Region
	#Region "Navigation Properties"
	
	''' <summary>
	''' XmlIgnore and SoapIgnore keep the related row out of XML and SOAP output, but DataMember
	''' keeps it for data contract serialization.
	''' </summary>
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSSESIONES_FK_01", "ENUMERACIONES")>  _
	Public Property ENUMERACIONES() As ENUMERACIONES
		Get
			' Value is Nothing when no related row is loaded or attached; the association and role
			' strings must match the model exactly or the lookup fails at run time.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TIPOSSESIONES_FK_01", "ENUMERACIONES").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TIPOSSESIONES_FK_01", "ENUMERACIONES").Value = Value
		End Set
	End Property
	
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TIPOSSESIONES_FK_01", "ENUMERACIONES")
		End Get
		Set
			' Assigning Nothing is ignored and keeps the existing reference; a non-null reference,
			' such as a deserialized one, is installed through InitializeRelatedReference.
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.TIPOSSESIONES_FK_01", "ENUMERACIONES", value)
			End If
		End Set
	End Property
	
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSSESIONES_FK_02", "PERSONAS")>  _
	Public Property PERSONAS() As PERSONAS
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TIPOSSESIONES_FK_02", "PERSONAS").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TIPOSSESIONES_FK_02", "PERSONAS").Value = Value
		End Set
	End Property
	
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property PERSONASReference() As EntityReference(Of PERSONAS)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TIPOSSESIONES_FK_02", "PERSONAS")
		End Get
		Set
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.TIPOSSESIONES_FK_02", "PERSONAS", value)
			End If
		End Set
	End Property
	
	#End Region
	''' <summary>
	''' This property has no mapping attribute, so the model ignores it; it reads and writes
	''' ENUMERACIONES directly, so both names show the same related row.
	''' </summary>
	Public Property tipoCargo() As Global.meldeVel.ENUMERACIONES
		Get
			Return Me.ENUMERACIONES
		End Get
		Set
			Me.ENUMERACIONES = value
		End Set
	End Property
End Class
