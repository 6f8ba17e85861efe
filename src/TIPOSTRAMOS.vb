' Defines an entity class for the TIPOSTRAMOS type of the conceptual model "Model". It has a
' non-null integer key, nullable code and description strings, nullable integer columns and seven
' non-null Boolean flags. It also has two separate relationships to ENUMERACIONES, a
' self-relationship between TIPOSTRAMOS rows and a collection of TRAMOSSILTRA rows. Scalar setters
' validate through StructuralObject.SetValidValue and report changes to the inherited EntityObject
' tracking. Navigation properties read and write through the RelationshipManager by association
' and role name. Three unmapped members add a combined display text and clearer aliases for the
' two ENUMERACIONES links.
Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TIPOSTRAMOS"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class TIPOSTRAMOS
	Inherits EntityObject
	
	#Region "Factory Method"
	
	''' <summary>
	''' Create a new TIPOSTRAMOS object.
	''' </summary>
	''' <param name="iDTIPOTRAMOS">Initial value of the IDTIPOTRAMOS property.</param>
	''' <param name="cOTIZAEMPRESA">Initial value of the COTIZAEMPRESA property.</param>
	''' <param name="cOTIZATRABAJADORCC">Initial value of the COTIZATRABAJADORCC property.</param>
	''' <param name="cOTIZACIONTRABAJADORDYFP">Initial value of the COTIZACIONTRABAJADORDYFP property.</param>
	''' <param name="sOLICITADOALUSUARIO">Initial value of the SOLICITADOALUSUARIO property.</param>
	''' <param name="mODIFICABLE">Initial value of the MODIFICABLE property.</param>
	''' <param name="rESTAENACUMULADO">Initial value of the RESTAENACUMULADO property.</param>
	''' <param name="sEMANDAIMPORTEEMPRESA">Initial value of the SEMANDAIMPORTEEMPRESA property.</param>
	Public Shared Function CreateTIPOSTRAMOS(iDTIPOTRAMOS As Integer, cOTIZAEMPRESA As Boolean, cOTIZATRABAJADORCC As Boolean, cOTIZACIONTRABAJADORDYFP As Boolean, sOLICITADOALUSUARIO As Boolean, mODIFICABLE As Boolean, rESTAENACUMULADO As Boolean, sEMANDAIMPORTEEMPRESA As Boolean) As TIPOSTRAMOS
		' The factory sets the key and all seven non-nullable Booleans, so a caller cannot forget
		' a required flag. CODIGO, DESCRIPCION and the nullable integers are left at Nothing. For
		' example, CreateTIPOSTRAMOS(3, True, False, False, True, True, False, False) gives a row
		' with key 3, COTIZAEMPRESA, SOLICITADOALUSUARIO and MODIFICABLE set to True, and the
		' other flags False.
		Dim tipoTramo As New TIPOSTRAMOS()
		' A new instance has key 0, so passing 0 leaves the key unchanged and raises no
		' notifications.
		tipoTramo.IDTIPOTRAMOS = iDTIPOTRAMOS
		tipoTramo.COTIZAEMPRESA = cOTIZAEMPRESA
		tipoTramo.COTIZATRABAJADORCC = cOTIZATRABAJADORCC
		tipoTramo.COTIZACIONTRABAJADORDYFP = cOTIZACIONTRABAJADORDYFP
		tipoTramo.SOLICITADOALUSUARIO = sOLICITADOALUSUARIO
		tipoTramo.MODIFICABLE = mODIFICABLE
		tipoTramo.RESTAENACUMULADO = rESTAENACUMULADO
		tipoTramo.SEMANDAIMPORTEEMPRESA = sEMANDAIMPORTEEMPRESA
		Return tipoTramo
	End Function
	
	#End Region
	#Region "Primitive Properties"
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property IDTIPOTRAMOS() As Integer
		Get
			Return Me._IDTIPOTRAMOS
		End Get
		Set
			' Only an actual change of key raises the changing/changed pair; assigning the same
			' value again is silent.
			If (Me._IDTIPOTRAMOS <> Value) Then
				Me.ReportPropertyChanging("IDTIPOTRAMOS")
				Me._IDTIPOTRAMOS = StructuralObject.SetValidValue(Value, "IDTIPOTRAMOS")
				Me.ReportPropertyChanged("IDTIPOTRAMOS")
			End If
		End Set
	End Property
	Private _IDTIPOTRAMOS As Integer
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property CODIGO() As String
		Get
			Return Me._CODIGO
		End Get
		Set
			Me.ReportPropertyChanging("CODIGO")
			' The True argument tells SetValidValue that Nothing is allowed, matching
			' IsNullable:=true; with False a Nothing string would be rejected by a
			' ConstraintException.
			Me._CODIGO = StructuralObject.SetValidValue(Value, true, "CODIGO")
			Me.ReportPropertyChanged("CODIGO")
		End Set
	End Property
	Private _CODIGO As String
	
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
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property COTIZAEMPRESA() As Boolean
		Get
			Return Me._COTIZAEMPRESA
		End Get
		Set
			Me.ReportPropertyChanging("COTIZAEMPRESA")
			' Boolean columns are non-null by type, so every assignment passes validation, and
			' each one is reported even when it repeats the current value.
			Me._COTIZAEMPRESA = StructuralObject.SetValidValue(Value, "COTIZAEMPRESA")
			Me.ReportPropertyChanged("COTIZAEMPRESA")
		End Set
	End Property
	Private _COTIZAEMPRESA As Boolean
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property COTIZATRABAJADORCC() As Boolean
		Get
			Return Me._COTIZATRABAJADORCC
		End Get
		Set
			Me.ReportPropertyChanging("COTIZATRABAJADORCC")
			Me._COTIZATRABAJADORCC = StructuralObject.SetValidValue(Value, "COTIZATRABAJADORCC")
			Me.ReportPropertyChanged("COTIZATRABAJADORCC")
		End Set
	End Property
	Private _COTIZATRABAJADORCC As Boolean
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property IDTIPOTRAMOFICHEROXML() As Nullable(Of Integer)
		Get
			Return Me._IDTIPOTRAMOFICHEROXML
		End Get
		Set
			Me.ReportPropertyChanging("IDTIPOTRAMOFICHEROXML")
			' This setter only stores the number; nothing in this class copies it to or from the
			' ENUMERACIONES navigation, so the two can be set independently.
			Me._IDTIPOTRAMOFICHEROXML = StructuralObject.SetValidValue(Value, "IDTIPOTRAMOFICHEROXML")
			Me.ReportPropertyChanged("IDTIPOTRAMOFICHEROXML")
		End Set
	End Property
	Private _IDTIPOTRAMOFICHEROXML As Nullable(Of Integer)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property COTIZACIONTRABAJADORDYFP() As Boolean
		Get
			Return Me._COTIZACIONTRABAJADORDYFP
		End Get
		Set
			Me.ReportPropertyChanging("COTIZACIONTRABAJADORDYFP")
			Me._COTIZACIONTRABAJADORDYFP = StructuralObject.SetValidValue(Value, "COTIZACIONTRABAJADORDYFP")
			Me.ReportPropertyChanged("COTIZACIONTRABAJADORDYFP")
		End Set
	End Property
	Private _COTIZACIONTRABAJADORDYFP As Boolean
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property IDCODIGOTRAMOACUMULA() As Nullable(Of Integer)
		Get
			Return Me._IDCODIGOTRAMOACUMULA
		End Get
		Set
			Me.ReportPropertyChanging("IDCODIGOTRAMOACUMULA")
			' This is a plain nullable integer; nothing in this class connects it to the
			' TIPOSTRAMOS2 self-relationship.
			Me._IDCODIGOTRAMOACUMULA = StructuralObject.SetValidValue(Value, "IDCODIGOTRAMOACUMULA")
			Me.ReportPropertyChanged("IDCODIGOTRAMOACUMULA")
		End Set
	End Property
	Private _IDCODIGOTRAMOACUMULA As Nullable(Of Integer)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property SOLICITADOALUSUARIO() As Boolean
		Get
			Return Me._SOLICITADOALUSUARIO
		End Get
		Set
			Me.ReportPropertyChanging("SOLICITADOALUSUARIO")
			Me._SOLICITADOALUSUARIO = StructuralObject.SetValidValue(Value, "SOLICITADOALUSUARIO")
			Me.ReportPropertyChanged("SOLICITADOALUSUARIO")
		End Set
	End Property
	Private _SOLICITADOALUSUARIO As Boolean
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property IDREGIMENAPLICACION() As Nullable(Of Integer)
		Get
			Return Me._IDREGIMENAPLICACION
		End Get
		Set
			Me.ReportPropertyChanging("IDREGIMENAPLICACION")
			' Like IDTIPOTRAMOFICHEROXML, this value is stored on its own; this class does not
			' keep it in step with ENUMERACIONES1.
			Me._IDREGIMENAPLICACION = StructuralObject.SetValidValue(Value, "IDREGIMENAPLICACION")
			Me.ReportPropertyChanged("IDREGIMENAPLICACION")
		End Set
	End Property
	Private _IDREGIMENAPLICACION As Nullable(Of Integer)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property MODIFICABLE() As Boolean
		Get
			Return Me._MODIFICABLE
		End Get
		Set
			Me.ReportPropertyChanging("MODIFICABLE")
			Me._MODIFICABLE = StructuralObject.SetValidValue(Value, "MODIFICABLE")
			Me.ReportPropertyChanged("MODIFICABLE")
		End Set
	End Property
	Private _MODIFICABLE As Boolean
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property RESTAENACUMULADO() As Boolean
		Get
			Return Me._RESTAENACUMULADO
		End Get
		Set
			Me.ReportPropertyChanging("RESTAENACUMULADO")
			Me._RESTAENACUMULADO = StructuralObject.SetValidValue(Value, "RESTAENACUMULADO")
			Me.ReportPropertyChanged("RESTAENACUMULADO")
		End Set
	End Property
	Private _RESTAENACUMULADO As Boolean
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property SEMANDAIMPORTEEMPRESA() As Boolean
		Get
			Return Me._SEMANDAIMPORTEEMPRESA
		End Get
		Set
			Me.ReportPropertyChanging("SEMANDAIMPORTEEMPRESA")
			Me._SEMANDAIMPORTEEMPRESA = StructuralObject.SetValidValue(Value, "SEMANDAIMPORTEEMPRESA")
			Me.ReportPropertyChanged("SEMANDAIMPORTEEMPRESA")
		End Set
	End Property
	Private _SEMANDAIMPORTEEMPRESA As Boolean
	
	#End Region
	#Region "Navigation Properties"
	
	''' <summary>
	''' This link uses association TIPOSTRAMOS_FK_01; ENUMERACIONES1 uses TIPOSTRAMOS_FK_02 with the
	''' same role name, so the association string is what tells the two links apart.
	''' </summary>
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSTRAMOS_FK_01", "ENUMERACIONES")>  _
	Public Property ENUMERACIONES() As ENUMERACIONES
		Get
			' Value is Nothing when no related row is loaded or attached, and setting it replaces
			' the single related ENUMERACIONES row for this association.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TIPOSTRAMOS_FK_01", "ENUMERACIONES").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TIPOSTRAMOS_FK_01", "ENUMERACIONES").Value = Value
		End Set
	End Property
	
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TIPOSTRAMOS_FK_01", "ENUMERACIONES")
		End Get
		Set
			' Assigning Nothing is ignored and keeps the current reference; a non-null reference,
			' such as one from deserialization, is installed through InitializeRelatedReference.
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.TIPOSTRAMOS_FK_01", "ENUMERACIONES", value)
			End If
		End Set
	End Property
	
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSTRAMOS_FK_02", "ENUMERACIONES")>  _
	Public Property ENUMERACIONES1() As ENUMERACIONES
		Get
			' A second, separate link to ENUMERACIONES; it is read and changed independently of
			' the FK_01 link, even when both point at the same row.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TIPOSTRAMOS_FK_02", "ENUMERACIONES").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TIPOSTRAMOS_FK_02", "ENUMERACIONES").Value = Value
		End Set
	End Property
	
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property ENUMERACIONES1Reference() As EntityReference(Of ENUMERACIONES)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TIPOSTRAMOS_FK_02", "ENUMERACIONES")
		End Get
		Set
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.TIPOSTRAMOS_FK_02", "ENUMERACIONES", value)
			End If
		End Set
	End Property
	
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSTRAMOS_FK_03", "TIPOSTRAMOS1")>  _
	Public Property TIPOSTRAMOS1() As EntityCollection(Of TIPOSTRAMOS)
		Get
			' This is the many end of the self-association TIPOSTRAMOS_FK_03. It holds the other
			' TIPOSTRAMOS rows whose single-valued TIPOSTRAMOS2 end refers to this instance.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TIPOSTRAMOS)("Model.TIPOSTRAMOS_FK_03", "TIPOSTRAMOS1")
		End Get
		Set
			If (Not (value) Is Nothing) Then
				' A Nothing collection is ignored, so the existing EntityCollection stays in
				' place.
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TIPOSTRAMOS)("Model.TIPOSTRAMOS_FK_03", "TIPOSTRAMOS1", value)
			End If
		End Set
	End Property
	
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSTRAMOS_FK_03", "TIPOSTRAMOS")>  _
	Public Property TIPOSTRAMOS2() As TIPOSTRAMOS
		Get
			' This is the single end of the same FK_03 association. Setting it on one row makes
			' the relationship manager list that row in the target's TIPOSTRAMOS1 collection.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSTRAMOS)("Model.TIPOSTRAMOS_FK_03", "TIPOSTRAMOS").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSTRAMOS)("Model.TIPOSTRAMOS_FK_03", "TIPOSTRAMOS").Value = Value
		End Set
	End Property
	
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property TIPOSTRAMOS2Reference() As EntityReference(Of TIPOSTRAMOS)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSTRAMOS)("Model.TIPOSTRAMOS_FK_03", "TIPOSTRAMOS")
		End Get
		Set
			' Assigning Nothing is ignored; a non-null reference is installed through
			' InitializeRelatedReference.
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TIPOSTRAMOS)("Model.TIPOSTRAMOS_FK_03", "TIPOSTRAMOS", value)
			End If
		End Set
	End Property
	
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("Model", "TRAMOSSILTRA_FK_02", "TRAMOSSILTRA")>  _
	Public Property TRAMOSSILTRA() As EntityCollection(Of TRAMOSSILTRA)
		Get
			' This collection holds the TRAMOSSILTRA rows related through TRAMOSSILTRA_FK_02; it
			' is empty until they are loaded or added.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TRAMOSSILTRA)("Model.TRAMOSSILTRA_FK_02", "TRAMOSSILTRA")
		End Get
		Set
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TRAMOSSILTRA)("Model.TRAMOSSILTRA_FK_02", "TRAMOSSILTRA", value)
			End If
		End Set
	End Property
	
	#End Region
	''' <summary>
	''' This value is unmapped and read-only. It is recomputed on every read and raises no change
	''' notification when CODIGO or DESCRIPCION changes. For example, CODIGO "A1" and DESCRIPCION
	''' "Base" give "A1 - Base". A Nothing part adds no text with &amp;, so the " - " separator
	''' always appears.
	''' </summary>
	Public ReadOnly Property CODIGODESCRIPCION() As Global.System.Object
		Get
			Return CODIGO & " - " & DESCRIPCION
		End Get
	End Property
	''' <summary>
	''' This unmapped alias reads and writes the FK_01 navigation ENUMERACIONES, so changing either
	''' name changes the same relationship.
	''' </summary>
	Public Property TIPOFICHEROXML() As Global.meldeVel.ENUMERACIONES
		Get
			Return Me.ENUMERACIONES
		End Get
		Set
			Me.ENUMERACIONES = value
		End Set
	End Property
	''' <summary>
	''' This unmapped alias reads and writes ENUMERACIONES1, the FK_02 link, not the FK_01 link used
	''' by TIPOFICHEROXML.
	''' </summary>
	Public Property REGIMENAPLICACION() As Global.meldeVel.ENUMERACIONES
		Get
			Return Me.ENUMERACIONES1
		End Get
		Set
			Me.ENUMERACIONES1 = value
		End Set
	End Property
End Class
