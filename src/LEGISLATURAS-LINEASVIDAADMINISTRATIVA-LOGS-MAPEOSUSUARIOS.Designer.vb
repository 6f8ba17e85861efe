Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="LEGISLATURAS"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class LEGISLATURAS
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Crear un nuevo objeto LEGISLATURAS.
    '''</summary>
    '''<param name="iDLEGISLATURA">Valor inicial de la propiedad IDLEGISLATURA.</param>
    Public Shared Function CreateLEGISLATURAS(ByVal iDLEGISLATURA As Integer) As LEGISLATURAS
        Dim e As LEGISLATURAS = New LEGISLATURAS()
        e.IDLEGISLATURA = iDLEGISLATURA
        Return e
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDLEGISLATURA() As Integer
        Get
            Return Me._IDLEGISLATURA
        End Get
        Set
            If (Me._IDLEGISLATURA <> Value) Then
                Me.ReportPropertyChanging("IDLEGISLATURA")
                Me._IDLEGISLATURA = StructuralObject.SetValidValue(Value, "IDLEGISLATURA")
                Me.ReportPropertyChanged("IDLEGISLATURA")
            End If
        End Set
    End Property
    Private _IDLEGISLATURA As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NUMERO() As System.Nullable(Of Integer)
        Get
            Return Me._NUMERO
        End Get
        Set
            Me.ReportPropertyChanging("NUMERO")
            Me._NUMERO = StructuralObject.SetValidValue(Value, "NUMERO")
            Me.ReportPropertyChanged("NUMERO")
        End Set
    End Property
    Private _NUMERO As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAINICIO() As System.Nullable(Of Date)
        Get
            Return Me._FECHAINICIO
        End Get
        Set
            Me.ReportPropertyChanging("FECHAINICIO")
            Me._FECHAINICIO = StructuralObject.SetValidValue(Value, "FECHAINICIO")
            Me.ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property
    Private _FECHAINICIO As System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAFIN() As System.Nullable(Of Date)
        Get
            Return Me._FECHAFIN
        End Get
        Set
            Me.ReportPropertyChanging("FECHAFIN")
            Me._FECHAFIN = StructuralObject.SetValidValue(Value, "FECHAFIN")
            Me.ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
    Private _FECHAFIN As System.Nullable(Of Date)
    
    <EdmRelationshipNavigationPropertyAttribute("Model", "PERSONASLEGISLATURAS_FK_01", "PERSONASLEGISLATURAS"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property PERSONASLEGISLATURAS() As EntityCollection(Of PERSONASLEGISLATURAS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONASLEGISLATURAS)("Model.PERSONASLEGISLATURAS_FK_01", "PERSONASLEGISLATURAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONASLEGISLATURAS)("Model.PERSONASLEGISLATURAS_FK_01", "PERSONASLEGISLATURAS", value)
            End If
        End Set
    End Property
End Class

<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="LINEASVIDAADMINISTRATIVA"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class LINEASVIDAADMINISTRATIVA
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Crear un nuevo objeto LINEASVIDAADMINISTRATIVA.
    '''</summary>
    '''<param name="iDLINEAVIDAADMIN">Valor inicial de la propiedad IDLINEAVIDAADMIN.</param>
    Public Shared Function CreateLINEASVIDAADMINISTRATIVA(ByVal iDLINEAVIDAADMIN As Integer) As LINEASVIDAADMINISTRATIVA
        Dim e As LINEASVIDAADMINISTRATIVA = New LINEASVIDAADMINISTRATIVA()
        e.IDLINEAVIDAADMIN = iDLINEAVIDAADMIN
        Return e
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDLINEAVIDAADMIN() As Integer
        Get
            Return Me._IDLINEAVIDAADMIN
        End Get
        Set
            If (Me._IDLINEAVIDAADMIN <> Value) Then
                Me.ReportPropertyChanging("IDLINEAVIDAADMIN")
                Me._IDLINEAVIDAADMIN = StructuralObject.SetValidValue(Value, "IDLINEAVIDAADMIN")
                Me.ReportPropertyChanged("IDLINEAVIDAADMIN")
            End If
        End Set
    End Property
    Private _IDLINEAVIDAADMIN As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDVIDAADMIN() As System.Nullable(Of Integer)
        Get
            Return Me._IDVIDAADMIN
        End Get
        Set
            Me.ReportPropertyChanging("IDVIDAADMIN")
            Me._IDVIDAADMIN = StructuralObject.SetValidValue(Value, "IDVIDAADMIN")
            Me.ReportPropertyChanged("IDVIDAADMIN")
        End Set
    End Property
    Private _IDVIDAADMIN As System.Nullable(Of Integer)
    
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
    Public Property FECHASUBIDA() As System.Nullable(Of Date)
        Get
            Return Me._FECHASUBIDA
        End Get
        Set
            Me.ReportPropertyChanging("FECHASUBIDA")
            Me._FECHASUBIDA = StructuralObject.SetValidValue(Value, "FECHASUBIDA")
            Me.ReportPropertyChanged("FECHASUBIDA")
        End Set
    End Property
    Private _FECHASUBIDA As System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDLINEAANTERIOR() As System.Nullable(Of Integer)
        Get
            Return Me._IDLINEAANTERIOR
        End Get
        Set
            Me.ReportPropertyChanging("IDLINEAANTERIOR")
            Me._IDLINEAANTERIOR = StructuralObject.SetValidValue(Value, "IDLINEAANTERIOR")
            Me.ReportPropertyChanged("IDLINEAANTERIOR")
        End Set
    End Property
    Private _IDLINEAANTERIOR As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDTIPO() As System.Nullable(Of Integer)
        Get
            Return Me._IDTIPO
        End Get
        Set
            Me.ReportPropertyChanging("IDTIPO")
            Me._IDTIPO = StructuralObject.SetValidValue(Value, "IDTIPO")
            Me.ReportPropertyChanged("IDTIPO")
        End Set
    End Property
    Private _IDTIPO As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RUTA() As String
        Get
            Return Me._RUTA
        End Get
        Set
            Me.ReportPropertyChanging("RUTA")
            Me._RUTA = StructuralObject.SetValidValue(Value, true, "RUTA")
            Me.ReportPropertyChanged("RUTA")
        End Set
    End Property
    Private _RUTA As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SOBREESCRITO() As System.Nullable(Of Boolean)
        Get
            Return Me._SOBREESCRITO
        End Get
        Set
            Me.ReportPropertyChanging("SOBREESCRITO")
            Me._SOBREESCRITO = StructuralObject.SetValidValue(Value, "SOBREESCRITO")
            Me.ReportPropertyChanged("SOBREESCRITO")
        End Set
    End Property
    Private _SOBREESCRITO As System.Nullable(Of Boolean)
    
    <EdmRelationshipNavigationPropertyAttribute("Model", "LINEASVIDAADMINISTRATIVA_FK1", "ENUMERACIONES"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.LINEASVIDAADMINISTRATIVA_FK1", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.LINEASVIDAADMINISTRATIVA_FK1", "ENUMERACIONES").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.LINEASVIDAADMINISTRATIVA_FK1", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.LINEASVIDAADMINISTRATIVA_FK1", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    
    <EdmRelationshipNavigationPropertyAttribute("Model", "LINEASVIDAADMINISTRATIVA_FK2", "VIDA_ADMINISTRATIVA"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property VIDA_ADMINISTRATIVA() As VIDA_ADMINISTRATIVA
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of VIDA_ADMINISTRATIVA)("Model.LINEASVIDAADMINISTRATIVA_FK2", "VIDA_ADMINISTRATIVA").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of VIDA_ADMINISTRATIVA)("Model.LINEASVIDAADMINISTRATIVA_FK2", "VIDA_ADMINISTRATIVA").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property VIDA_ADMINISTRATIVAReference() As EntityReference(Of VIDA_ADMINISTRATIVA)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of VIDA_ADMINISTRATIVA)("Model.LINEASVIDAADMINISTRATIVA_FK2", "VIDA_ADMINISTRATIVA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of VIDA_ADMINISTRATIVA)("Model.LINEASVIDAADMINISTRATIVA_FK2", "VIDA_ADMINISTRATIVA", value)
            End If
        End Set
    End Property
    
    <EdmRelationshipNavigationPropertyAttribute("Model", "LINEASVIDAADMINISTRATIVA_FK3", "LINEASVIDAADMINISTRATIVA1"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property LINEASVIDAADMINISTRATIVA1() As EntityCollection(Of LINEASVIDAADMINISTRATIVA)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LINEASVIDAADMINISTRATIVA)("Model.LINEASVIDAADMINISTRATIVA_FK3", "LINEASVIDAADMINISTRATIVA1")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LINEASVIDAADMINISTRATIVA)("Model.LINEASVIDAADMINISTRATIVA_FK3", "LINEASVIDAADMINISTRATIVA1", value)
            End If
        End Set
    End Property
    
    <EdmRelationshipNavigationPropertyAttribute("Model", "LINEASVIDAADMINISTRATIVA_FK3", "LINEASVIDAADMINISTRATIVA"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property LINEASVIDAADMINISTRATIVA2() As LINEASVIDAADMINISTRATIVA
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LINEASVIDAADMINISTRATIVA)("Model.LINEASVIDAADMINISTRATIVA_FK3", "LINEASVIDAADMINISTRATIVA").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LINEASVIDAADMINISTRATIVA)("Model.LINEASVIDAADMINISTRATIVA_FK3", "LINEASVIDAADMINISTRATIVA").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property LINEASVIDAADMINISTRATIVA2Reference() As EntityReference(Of LINEASVIDAADMINISTRATIVA)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LINEASVIDAADMINISTRATIVA)("Model.LINEASVIDAADMINISTRATIVA_FK3", "LINEASVIDAADMINISTRATIVA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of LINEASVIDAADMINISTRATIVA)("Model.LINEASVIDAADMINISTRATIVA_FK3", "LINEASVIDAADMINISTRATIVA", value)
            End If
        End Set
    End Property
    
End Class

<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="LOGS"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class LOGS
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Crear un nuevo objeto LOGS.
    '''</summary>
    '''<param name="iDLOG">Valor inicial de la propiedad IDLOG.</param>
    Public Shared Function CreateLOGS(ByVal iDLOG As Integer) As LOGS
        Dim e As LOGS = New LOGS()
        e.IDLOG = iDLOG
        Return e
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDLOG() As Integer
        Get
            Return Me._IDLOG
        End Get
        Set
            If (Me._IDLOG <> Value) Then
                Me.ReportPropertyChanging("IDLOG")
                Me._IDLOG = StructuralObject.SetValidValue(Value, "IDLOG")
                Me.ReportPropertyChanged("IDLOG")
            End If
        End Set
    End Property
    Private _IDLOG As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TABLA() As String
        Get
            Return Me._TABLA
        End Get
        Set
            Me.ReportPropertyChanging("TABLA")
            Me._TABLA = StructuralObject.SetValidValue(Value, true, "TABLA")
            Me.ReportPropertyChanged("TABLA")
        End Set
    End Property
    Private _TABLA As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property APLICACION() As String
        Get
            Return Me._APLICACION
        End Get
        Set
            Me.ReportPropertyChanging("APLICACION")
            Me._APLICACION = StructuralObject.SetValidValue(Value, true, "APLICACION")
            Me.ReportPropertyChanged("APLICACION")
        End Set
    End Property
    Private _APLICACION As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            Me.ReportPropertyChanging("ID")
            Me._ID = StructuralObject.SetValidValue(Value, "ID")
            Me.ReportPropertyChanged("ID")
        End Set
    End Property
    Private _ID As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDTIPO() As System.Nullable(Of Integer)
        Get
            Return Me._IDTIPO
        End Get
        Set
            Me.ReportPropertyChanging("IDTIPO")
            Me._IDTIPO = StructuralObject.SetValidValue(Value, "IDTIPO")
            Me.ReportPropertyChanged("IDTIPO")
        End Set
    End Property
    Private _IDTIPO As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property USUARIO() As String
        Get
            Return Me._USUARIO
        End Get
        Set
            Me.ReportPropertyChanging("USUARIO")
            Me._USUARIO = StructuralObject.SetValidValue(Value, true, "USUARIO")
            Me.ReportPropertyChanged("USUARIO")
        End Set
    End Property
    Private _USUARIO As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IP() As String
        Get
            Return Me._IP
        End Get
        Set
            Me.ReportPropertyChanging("IP")
            Me._IP = StructuralObject.SetValidValue(Value, true, "IP")
            Me.ReportPropertyChanged("IP")
        End Set
    End Property
    Private _IP As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAHORA() As System.Nullable(Of Date)
        Get
            Return Me._FECHAHORA
        End Get
        Set
            Me.ReportPropertyChanging("FECHAHORA")
            Me._FECHAHORA = StructuralObject.SetValidValue(Value, "FECHAHORA")
            Me.ReportPropertyChanged("FECHAHORA")
        End Set
    End Property
    Private _FECHAHORA As System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LOG() As String
        Get
            Return Me._LOG
        End Get
        Set
            Me.ReportPropertyChanging("LOG")
            Me._LOG = StructuralObject.SetValidValue(Value, true, "LOG")
            Me.ReportPropertyChanged("LOG")
        End Set
    End Property
    Private _LOG As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDCONEXION() As System.Nullable(Of Integer)
        Get
            Return Me._IDCONEXION
        End Get
        Set
            Me.ReportPropertyChanging("IDCONEXION")
            Me._IDCONEXION = StructuralObject.SetValidValue(Value, "IDCONEXION")
            Me.ReportPropertyChanged("IDCONEXION")
        End Set
    End Property
    Private _IDCONEXION As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDTIMESTAMP() As System.Nullable(Of Decimal)
        Get
            Return Me._IDTIMESTAMP
        End Get
        Set
            Me.ReportPropertyChanging("IDTIMESTAMP")
            Me._IDTIMESTAMP = StructuralObject.SetValidValue(Value, "IDTIMESTAMP")
            Me.ReportPropertyChanged("IDTIMESTAMP")
        End Set
    End Property
    Private _IDTIMESTAMP As System.Nullable(Of Decimal)
    
End Class

<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="MAPEOSUSUARIOS"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class MAPEOSUSUARIOS
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Crear un nuevo objeto MAPEOSUSUARIOS.
    '''</summary>
    '''<param name="iDMAPEOUSUARIO">Valor inicial de la propiedad IDMAPEOUSUARIO.</param>
    Public Shared Function CreateMAPEOSUSUARIOS(ByVal iDMAPEOUSUARIO As Integer) As MAPEOSUSUARIOS
        Dim e As MAPEOSUSUARIOS = New MAPEOSUSUARIOS()
        e.IDMAPEOUSUARIO = iDMAPEOUSUARIO
        Return e
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDMAPEOUSUARIO() As Integer
        Get
            Return Me._IDMAPEOUSUARIO
        End Get
        Set
            If (Me._IDMAPEOUSUARIO <> Value) Then
                Me.ReportPropertyChanging("IDMAPEOUSUARIO")
                Me._IDMAPEOUSUARIO = StructuralObject.SetValidValue(Value, "IDMAPEOUSUARIO")
                Me.ReportPropertyChanged("IDMAPEOUSUARIO")
            End If
        End Set
    End Property
    Private _IDMAPEOUSUARIO As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property USUARIO() As String
        Get
            Return Me._USUARIO
        End Get
        Set
            Me.ReportPropertyChanging("USUARIO")
            Me._USUARIO = StructuralObject.SetValidValue(Value, true, "USUARIO")
            Me.ReportPropertyChanged("USUARIO")
        End Set
    End Property
    Private _USUARIO As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDPERSONA() As System.Nullable(Of Integer)
        Get
            Return Me._IDPERSONA
        End Get
        Set
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(Value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAHORAVALIDEZ() As System.Nullable(Of Date)
        Get
            Return Me._FECHAHORAVALIDEZ
        End Get
        Set
            Me.ReportPropertyChanging("FECHAHORAVALIDEZ")
            Me._FECHAHORAVALIDEZ = StructuralObject.SetValidValue(Value, "FECHAHORAVALIDEZ")
            Me.ReportPropertyChanged("FECHAHORAVALIDEZ")
        End Set
    End Property
    Private _FECHAHORAVALIDEZ As System.Nullable(Of Date)
    
    <EdmRelationshipNavigationPropertyAttribute("Model", "MAPEOSUSUARIOS_FK1", "PERSONAS"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.MAPEOSUSUARIOS_FK1", "PERSONAS").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.MAPEOSUSUARIOS_FK1", "PERSONAS").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.MAPEOSUSUARIOS_FK1", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.MAPEOSUSUARIOS_FK1", "PERSONAS", value)
            End If
        End Set
    End Property
    
End Class
