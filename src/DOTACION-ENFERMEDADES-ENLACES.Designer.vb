Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<System.Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="DOTACION"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class DOTACION
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new DOTACION object.
    '''</summary>
    '''<param name="iDDOTACION">Initial value of the IDDOTACION property.</param>
    '''<param name="aCTIVO">Initial value of the ACTIVO property.</param>
    Public Shared Function CreateDOTACION(ByVal iDDOTACION As Integer, ByVal aCTIVO As Boolean) As DOTACION
        Dim DOTACION As DOTACION = New DOTACION
        DOTACION.IDDOTACION = iDDOTACION
        DOTACION.ACTIVO = aCTIVO
        Return DOTACION
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    '''<summary>
    '''[Primitive Property]
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDDOTACION() As Integer
        Get
            Return Me._IDDOTACION
        End Get
        Set
            If (Me._IDDOTACION <> value) Then
                Me.ReportPropertyChanging("IDDOTACION")
                Me._IDDOTACION = StructuralObject.SetValidValue(value, "IDDOTACION")
                Me.ReportPropertyChanged("IDDOTACION")
            End If
        End Set
    End Property
    Private _IDDOTACION As Integer
     
    '''<summary>
    '''[Primitive Property]
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DOTACION1() As String
        Get
            Return Me._DOTACION1
        End Get
        Set
            Me.ReportPropertyChanging("DOTACION1")
            Me._DOTACION1 = StructuralObject.SetValidValue(value, true, "DOTACION1")
            Me.ReportPropertyChanged("DOTACION1")
        End Set
    End Property
    Private _DOTACION1 As String
     
    '''<summary>
    '''[Primitive Property]
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DESCRIPCION() As String
        Get
            Return Me._DESCRIPCION
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCION")
            Me._DESCRIPCION = StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String
     
    '''<summary>
    '''[Primitive Property]
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ACTIVO() As Boolean
        Get
            Return Me._ACTIVO
        End Get
        Set
            Me.ReportPropertyChanging("ACTIVO")
            Me._ACTIVO = StructuralObject.SetValidValue(value, "ACTIVO")
            Me.ReportPropertyChanged("ACTIVO")
        End Set
    End Property
    Private _ACTIVO As Boolean
     
    '''<summary>
    '''[Primitive Property]
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PLAZO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._PLAZO
        End Get
        Set
            Me.ReportPropertyChanging("PLAZO")
            Me._PLAZO = StructuralObject.SetValidValue(value, "PLAZO")
            Me.ReportPropertyChanged("PLAZO")
        End Set
    End Property
    Private _PLAZO As Global.System.Nullable(Of Integer)
     
    #End Region
    
    #Region "Navigation Properties"
    
    '''<summary>
    '''[Navigation Property]
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PUESTOS_FK3", "PUESTOS")>  _
    Public Property PUESTOS() As EntityCollection(Of PUESTOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK3", "PUESTOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK3", "PUESTOS", value)
            End If
        End Set
    End Property
    
    #End Region
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<System.Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="ENFERMEDADES"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class ENFERMEDADES
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new ENFERMEDADES object.
    '''</summary>
    '''<param name="iDENFERMEDADES">Initial value of the IDENFERMEDADES property.</param>
    '''<param name="cONTINUIDAD">Initial value of the CONTINUIDAD property.</param>
    '''<param name="nOMINANORMAL">Initial value of the NOMINANORMAL property.</param>
    '''<param name="nOMINASEGURIDADSOCIAL">Initial value of the NOMINASEGURIDADSOCIAL property.</param>
    Public Shared Function CreateENFERMEDADES(ByVal iDENFERMEDADES As Integer, ByVal cONTINUIDAD As Boolean, ByVal nOMINANORMAL As Boolean, ByVal nOMINASEGURIDADSOCIAL As Boolean) As ENFERMEDADES
        Dim ENFERMEDADES As ENFERMEDADES = New ENFERMEDADES
        ENFERMEDADES.IDENFERMEDADES = iDENFERMEDADES
        ENFERMEDADES.CONTINUIDAD = cONTINUIDAD
        ENFERMEDADES.NOMINANORMAL = nOMINANORMAL
        ENFERMEDADES.NOMINASEGURIDADSOCIAL = nOMINASEGURIDADSOCIAL
        Return ENFERMEDADES
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDENFERMEDADES() As Integer
        Get
            Return Me._IDENFERMEDADES
        End Get
        Set
            If (Me._IDENFERMEDADES <> value) Then
                Me.ReportPropertyChanging("IDENFERMEDADES")
                Me._IDENFERMEDADES = StructuralObject.SetValidValue(value, "IDENFERMEDADES")
                Me.ReportPropertyChanged("IDENFERMEDADES")
            End If
        End Set
    End Property
    Private _IDENFERMEDADES As Integer
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDPERSONA() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDPERSONA
        End Get
        Set
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Global.System.Nullable(Of Integer)
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAINICIO() As Global.System.Nullable(Of Date)
        Get
            Return Me._FECHAINICIO
        End Get
        Set
            Me.ReportPropertyChanging("FECHAINICIO")
            Me._FECHAINICIO = StructuralObject.SetValidValue(value, "FECHAINICIO")
            Me.ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property
    Private _FECHAINICIO As Global.System.Nullable(Of Date)
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAFIN() As Global.System.Nullable(Of Date)
        Get
            Return Me._FECHAFIN
        End Get
        Set
            Me.ReportPropertyChanging("FECHAFIN")
            Me._FECHAFIN = StructuralObject.SetValidValue(value, "FECHAFIN")
            Me.ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
    Private _FECHAFIN As Global.System.Nullable(Of Date)
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BASE() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._BASE
        End Get
        Set
            Me.ReportPropertyChanging("BASE")
            Me._BASE = StructuralObject.SetValidValue(value, "BASE")
            Me.ReportPropertyChanged("BASE")
        End Set
    End Property
    Private _BASE As Global.System.Nullable(Of Decimal)
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDTIPO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDTIPO
        End Get
        Set
            Me.ReportPropertyChanging("IDTIPO")
            Me._IDTIPO = StructuralObject.SetValidValue(value, "IDTIPO")
            Me.ReportPropertyChanged("IDTIPO")
        End Set
    End Property
    Private _IDTIPO As Global.System.Nullable(Of Integer)
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CONTINUIDAD() As Boolean
        Get
            Return Me._CONTINUIDAD
        End Get
        Set
            Me.ReportPropertyChanging("CONTINUIDAD")
            Me._CONTINUIDAD = StructuralObject.SetValidValue(value, "CONTINUIDAD")
            Me.ReportPropertyChanged("CONTINUIDAD")
        End Set
    End Property
    Private _CONTINUIDAD As Boolean
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NOMINANORMAL() As Boolean
        Get
            Return Me._NOMINANORMAL
        End Get
        Set
            Me.ReportPropertyChanging("NOMINANORMAL")
            Me._NOMINANORMAL = StructuralObject.SetValidValue(value, "NOMINANORMAL")
            Me.ReportPropertyChanged("NOMINANORMAL")
        End Set
    End Property
    Private _NOMINANORMAL As Boolean
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NOMINASEGURIDADSOCIAL() As Boolean
        Get
            Return Me._NOMINASEGURIDADSOCIAL
        End Get
        Set
            Me.ReportPropertyChanging("NOMINASEGURIDADSOCIAL")
            Me._NOMINASEGURIDADSOCIAL = StructuralObject.SetValidValue(value, "NOMINASEGURIDADSOCIAL")
            Me.ReportPropertyChanged("NOMINASEGURIDADSOCIAL")
        End Set
    End Property
    Private _NOMINASEGURIDADSOCIAL As Boolean
     
    #End Region
    
    #Region "Navigation Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ENFERMEDADES_FK_01", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ENFERMEDADES_FK_01", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ENFERMEDADES_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ENFERMEDADES_FK_01", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.ENFERMEDADES_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ENFERMEDADES_FK_02", "PERSONAS")>  _
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ENFERMEDADES_FK_02", "PERSONAS").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ENFERMEDADES_FK_02", "PERSONAS").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ENFERMEDADES_FK_02", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.ENFERMEDADES_FK_02", "PERSONAS", value)
            End If
        End Set
    End Property
    
    #End Region
    
    Public Property TIPOENFERMEDAD() As ENUMERACIONES
        Get
            Return ENUMERACIONES
        End Get
        Set(value As ENUMERACIONES)
            ENUMERACIONES = value
        End Set
    End Property
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<System.Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="ENLACES"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class ENLACES
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new ENLACES object.
    '''</summary>
    '''<param name="iDENLACE">Initial value of the IDENLACE property.</param>
    '''<param name="vISIBLEPERSONAL">Initial value of the VISIBLEPERSONAL property.</param>
    Public Shared Function CreateENLACES(ByVal iDENLACE As Integer, ByVal vISIBLEPERSONAL As Boolean) As ENLACES
        Dim ENLACES As ENLACES = New ENLACES
        ENLACES.IDENLACE = iDENLACE
        ENLACES.VISIBLEPERSONAL = vISIBLEPERSONAL
        Return ENLACES
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDENLACE() As Integer
        Get
            Return Me._IDENLACE
        End Get
        Set
            If (Me._IDENLACE <> value) Then
                Me.ReportPropertyChanging("IDENLACE")
                Me._IDENLACE = StructuralObject.SetValidValue(value, "IDENLACE")
                Me.ReportPropertyChanged("IDENLACE")
            End If
        End Set
    End Property
    Private _IDENLACE As Integer
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DESCRIPCION() As String
        Get
            Return Me._DESCRIPCION
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCION")
            Me._DESCRIPCION = StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ENLACE() As String
        Get
            Return Me._ENLACE
        End Get
        Set
            Me.ReportPropertyChanging("ENLACE")
            Me._ENLACE = StructuralObject.SetValidValue(value, true, "ENLACE")
            Me.ReportPropertyChanged("ENLACE")
        End Set
    End Property
    Private _ENLACE As String
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDSECCION() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDSECCION
        End Get
        Set
            Me.ReportPropertyChanging("IDSECCION")
            Me._IDSECCION = StructuralObject.SetValidValue(value, "IDSECCION")
            Me.ReportPropertyChanged("IDSECCION")
        End Set
    End Property
    Private _IDSECCION As Global.System.Nullable(Of Integer)
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ORDEN() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ORDEN
        End Get
        Set
            Me.ReportPropertyChanging("ORDEN")
            Me._ORDEN = StructuralObject.SetValidValue(value, "ORDEN")
            Me.ReportPropertyChanged("ORDEN")
        End Set
    End Property
    Private _ORDEN As Global.System.Nullable(Of Integer)
     
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property VISIBLEPERSONAL() As Boolean
        Get
            Return Me._VISIBLEPERSONAL
        End Get
        Set
            Me.ReportPropertyChanging("VISIBLEPERSONAL")
            Me._VISIBLEPERSONAL = StructuralObject.SetValidValue(value, "VISIBLEPERSONAL")
            Me.ReportPropertyChanged("VISIBLEPERSONAL")
        End Set
    End Property
    Private _VISIBLEPERSONAL As Boolean
     
    #End Region
    
    #Region "Navigation Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ENLACES_FK1", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ENLACES_FK1", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ENLACES_FK1", "ENUMERACIONES").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ENLACES_FK1", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.ENLACES_FK1", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class
