Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="GRUPOSINCIDENCIAS"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class GRUPOSINCIDENCIAS
    Inherits EntityObject
    
    '''<summary>
    '''Create a new GRUPOSINCIDENCIAS object.
    '''</summary>
    '''<param name="iDGRUPOINCIDENCIA">Initial value of the IDGRUPOINCIDENCIA property.</param>
    '''<param name="aCTIVO">Initial value of the ACTIVO property.</param>
    '''<param name="dISPLAYHOME">Initial value of the DISPLAYHOME property.</param>
    Public Shared Function CreateGRUPOSINCIDENCIAS(ByVal iDGRUPOINCIDENCIA As Integer, ByVal aCTIVO As Boolean, ByVal dISPLAYHOME As Boolean) As GRUPOSINCIDENCIAS
        Dim nuevoGrupoIncidencias As New GRUPOSINCIDENCIAS()
        nuevoGrupoIncidencias.IDGRUPOINCIDENCIA = iDGRUPOINCIDENCIA
        nuevoGrupoIncidencias.ACTIVO = aCTIVO
        nuevoGrupoIncidencias.DISPLAYHOME = dISPLAYHOME
        Return nuevoGrupoIncidencias
    End Function
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDGRUPOINCIDENCIA() As Integer
        Get
            Return Me._IDGRUPOINCIDENCIA
        End Get
        Set
            If (Me._IDGRUPOINCIDENCIA <> value) Then
                Me.ReportPropertyChanging("IDGRUPOINCIDENCIA")
                Me._IDGRUPOINCIDENCIA = StructuralObject.SetValidValue(value, "IDGRUPOINCIDENCIA")
                Me.ReportPropertyChanged("IDGRUPOINCIDENCIA")
            End If
        End Set
    End Property
    Private _IDGRUPOINCIDENCIA As Integer
    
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
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AYUDAWEB() As String
        Get
            Return Me._AYUDAWEB
        End Get
        Set
            Me.ReportPropertyChanging("AYUDAWEB")
            Me._AYUDAWEB = StructuralObject.SetValidValue(value, true, "AYUDAWEB")
            Me.ReportPropertyChanged("AYUDAWEB")
        End Set
    End Property
    Private _AYUDAWEB As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ORDEN() As Nullable(Of Integer)
        Get
            Return Me._ORDEN
        End Get
        Set
            Me.ReportPropertyChanging("ORDEN")
            Me._ORDEN = StructuralObject.SetValidValue(value, "ORDEN")
            Me.ReportPropertyChanged("ORDEN")
        End Set
    End Property
    Private _ORDEN As Nullable(Of Integer)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DISPLAYHOME() As Boolean
        Get
            Return Me._DISPLAYHOME
        End Get
        Set
            Me.ReportPropertyChanging("DISPLAYHOME")
            Me._DISPLAYHOME = StructuralObject.SetValidValue(value, "DISPLAYHOME")
            Me.ReportPropertyChanged("DISPLAYHOME")
        End Set
    End Property
    Private _DISPLAYHOME As Boolean
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIASCONTROLHORARIO_FK1", "INCIDENCIASCONTROLHORARIO")>  _
    Public Property INCIDENCIASCONTROLHORARIO() As EntityCollection(Of INCIDENCIASCONTROLHORARIO)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of INCIDENCIASCONTROLHORARIO)("Model.INCIDENCIASCONTROLHORARIO_FK1", "INCIDENCIASCONTROLHORARIO")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of INCIDENCIASCONTROLHORARIO)("Model.INCIDENCIASCONTROLHORARIO_FK1", "INCIDENCIASCONTROLHORARIO", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "SUBGRUPOINCIDENCIAS_FK1", "SUBGRUPOSINCIDENCIAS")>  _
    Public Property SUBGRUPOSINCIDENCIAS() As EntityCollection(Of SUBGRUPOSINCIDENCIAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SUBGRUPOSINCIDENCIAS)("Model.SUBGRUPOINCIDENCIAS_FK1", "SUBGRUPOSINCIDENCIAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SUBGRUPOSINCIDENCIAS)("Model.SUBGRUPOINCIDENCIAS_FK1", "SUBGRUPOSINCIDENCIAS", value)
            End If
        End Set
    End Property
    
End Class
'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="GRUPOSMENUS"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class GRUPOSMENUS
    Inherits EntityObject
    
    '''<summary>
    '''Create a new GRUPOSMENUS object.
    '''</summary>
    '''<param name="iDGRUPOSMENUS">Initial value of the IDGRUPOSMENUS property.</param>
    Public Shared Function CreateGRUPOSMENUS(ByVal iDGRUPOSMENUS As Integer) As GRUPOSMENUS
        Dim nuevoGrupoMenus As New GRUPOSMENUS()
        nuevoGrupoMenus.IDGRUPOSMENUS = iDGRUPOSMENUS
        Return nuevoGrupoMenus
    End Function
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDGRUPOSMENUS() As Integer
        Get
            Return Me._IDGRUPOSMENUS
        End Get
        Set
            If (Me._IDGRUPOSMENUS <> value) Then
                Me.ReportPropertyChanging("IDGRUPOSMENUS")
                Me._IDGRUPOSMENUS = StructuralObject.SetValidValue(value, "IDGRUPOSMENUS")
                Me.ReportPropertyChanged("IDGRUPOSMENUS")
            End If
        End Set
    End Property
    Private _IDGRUPOSMENUS As Integer
    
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
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "GRUPOSUSUARIOS_FK_01", "GRUPOSUSUARIOS")>  _
    Public Property GRUPOSUSUARIOS() As EntityCollection(Of GRUPOSUSUARIOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of GRUPOSUSUARIOS)("Model.GRUPOSUSUARIOS_FK_01", "GRUPOSUSUARIOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of GRUPOSUSUARIOS)("Model.GRUPOSUSUARIOS_FK_01", "GRUPOSUSUARIOS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "MENUS_FK_01", "MENUS")>  _
    Public Property MENUS() As EntityCollection(Of MENUS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of MENUS)("Model.MENUS_FK_01", "MENUS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of MENUS)("Model.MENUS_FK_01", "MENUS", value)
            End If
        End Set
    End Property
    
End Class
'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="GRUPOSUSUARIOS"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class GRUPOSUSUARIOS
    Inherits EntityObject
    
    '''<summary>
    '''Create a new GRUPOSUSUARIOS object.
    '''</summary>
    '''<param name="iDGRUPO">Initial value of the IDGRUPO property.</param>
    Public Shared Function CreateGRUPOSUSUARIOS(ByVal iDGRUPO As Integer) As GRUPOSUSUARIOS
        Dim nuevoGrupoUsuarios As New GRUPOSUSUARIOS()
        nuevoGrupoUsuarios.IDGRUPO = iDGRUPO
        Return nuevoGrupoUsuarios
    End Function
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDGRUPO() As Integer
        Get
            Return Me._IDGRUPO
        End Get
        Set
            If (Me._IDGRUPO <> value) Then
                Me.ReportPropertyChanging("IDGRUPO")
                Me._IDGRUPO = StructuralObject.SetValidValue(value, "IDGRUPO")
                Me.ReportPropertyChanged("IDGRUPO")
            End If
        End Set
    End Property
    Private _IDGRUPO As Integer
    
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
    Public Property IDGRUPOMENU() As Nullable(Of Integer)
        Get
            Return Me._IDGRUPOMENU
        End Get
        Set
            Me.ReportPropertyChanging("IDGRUPOMENU")
            Me._IDGRUPOMENU = StructuralObject.SetValidValue(value, "IDGRUPOMENU")
            Me.ReportPropertyChanged("IDGRUPOMENU")
        End Set
    End Property
    Private _IDGRUPOMENU As Nullable(Of Integer)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "AUTORIZACIONESGRUPOS_FK_01", "AUTORIZACIONESGRUPOS")>  _
    Public Property AUTORIZACIONESGRUPOS() As EntityCollection(Of AUTORIZACIONESGRUPOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AUTORIZACIONESGRUPOS)("Model.AUTORIZACIONESGRUPOS_FK_01", "AUTORIZACIONESGRUPOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AUTORIZACIONESGRUPOS)("Model.AUTORIZACIONESGRUPOS_FK_01", "AUTORIZACIONESGRUPOS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "GRUPOSUSUARIOS_FK_01", "GRUPOSMENUS")>  _
    Public Property GRUPOSMENUS() As GRUPOSMENUS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSMENUS)("Model.GRUPOSUSUARIOS_FK_01", "GRUPOSMENUS").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSMENUS)("Model.GRUPOSUSUARIOS_FK_01", "GRUPOSMENUS").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property GRUPOSMENUSReference() As EntityReference(Of GRUPOSMENUS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSMENUS)("Model.GRUPOSUSUARIOS_FK_01", "GRUPOSMENUS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of GRUPOSMENUS)("Model.GRUPOSUSUARIOS_FK_01", "GRUPOSMENUS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "USUARIOS_FK_02", "USUARIOS")>  _
    Public Property USUARIOS() As EntityCollection(Of USUARIOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of USUARIOS)("Model.USUARIOS_FK_02", "USUARIOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of USUARIOS)("Model.USUARIOS_FK_02", "USUARIOS", value)
            End If
        End Set
    End Property
    
End Class
'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="HIJOS"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class HIJOS
    Inherits EntityObject
    
    '''<summary>
    '''Create a new HIJOS object.
    '''</summary>
    '''<param name="iDHIJO">Initial value of the IDHIJO property.</param>
    '''<param name="iDPERSONA">Initial value of the IDPERSONA property.</param>
    '''<param name="eNTEROIRPF">Initial value of the ENTEROIRPF property.</param>
    '''<param name="mOVILIDADREDUCIDA">Initial value of the MOVILIDADREDUCIDA property.</param>
    Public Shared Function CreateHIJOS(ByVal iDHIJO As Integer, ByVal iDPERSONA As Integer, ByVal eNTEROIRPF As Boolean, ByVal mOVILIDADREDUCIDA As Boolean) As HIJOS
        Dim nuevoHijo As New HIJOS()
        nuevoHijo.IDHIJO = iDHIJO
        nuevoHijo.IDPERSONA = iDPERSONA
        nuevoHijo.ENTEROIRPF = eNTEROIRPF
        nuevoHijo.MOVILIDADREDUCIDA = mOVILIDADREDUCIDA
        Return nuevoHijo
    End Function
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDHIJO() As Integer
        Get
            Return Me._IDHIJO
        End Get
        Set
            If (Me._IDHIJO <> value) Then
                Me.ReportPropertyChanging("IDHIJO")
                Me._IDHIJO = StructuralObject.SetValidValue(value, "IDHIJO")
                Me.ReportPropertyChanged("IDHIJO")
            End If
        End Set
    End Property
    Private _IDHIJO As Integer
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDPERSONA() As Integer
        Get
            Return Me._IDPERSONA
        End Get
        Set
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Integer
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NOMBRE() As String
        Get
            Return Me._NOMBRE
        End Get
        Set
            Me.ReportPropertyChanging("NOMBRE")
            Me._NOMBRE = StructuralObject.SetValidValue(value, true, "NOMBRE")
            Me.ReportPropertyChanged("NOMBRE")
        End Set
    End Property
    Private _NOMBRE As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SEXO() As String
        Get
            Return Me._SEXO
        End Get
        Set
            Me.ReportPropertyChanging("SEXO")
            Me._SEXO = StructuralObject.SetValidValue(value, true, "SEXO")
            Me.ReportPropertyChanged("SEXO")
        End Set
    End Property
    Private _SEXO As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHANACIMIENTO() As Nullable(Of Date)
        Get
            Return Me._FECHANACIMIENTO
        End Get
        Set
            Me.ReportPropertyChanging("FECHANACIMIENTO")
            Me._FECHANACIMIENTO = StructuralObject.SetValidValue(value, "FECHANACIMIENTO")
            Me.ReportPropertyChanged("FECHANACIMIENTO")
        End Set
    End Property
    Private _FECHANACIMIENTO As Nullable(Of Date)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAADOPCION() As Nullable(Of Date)
        Get
            Return Me._FECHAADOPCION
        End Get
        Set
            Me.ReportPropertyChanging("FECHAADOPCION")
            Me._FECHAADOPCION = StructuralObject.SetValidValue(value, "FECHAADOPCION")
            Me.ReportPropertyChanged("FECHAADOPCION")
        End Set
    End Property
    Private _FECHAADOPCION As Nullable(Of Date)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ENTEROIRPF() As Boolean
        Get
            Return Me._ENTEROIRPF
        End Get
        Set
            Me.ReportPropertyChanging("ENTEROIRPF")
            Me._ENTEROIRPF = StructuralObject.SetValidValue(value, "ENTEROIRPF")
            Me.ReportPropertyChanged("ENTEROIRPF")
        End Set
    End Property
    Private _ENTEROIRPF As Boolean
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDDISCAPACIDAD() As Nullable(Of Integer)
        Get
            Return Me._IDDISCAPACIDAD
        End Get
        Set
            Me.ReportPropertyChanging("IDDISCAPACIDAD")
            Me._IDDISCAPACIDAD = StructuralObject.SetValidValue(value, "IDDISCAPACIDAD")
            Me.ReportPropertyChanged("IDDISCAPACIDAD")
        End Set
    End Property
    Private _IDDISCAPACIDAD As Nullable(Of Integer)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property MOVILIDADREDUCIDA() As Boolean
        Get
            Return Me._MOVILIDADREDUCIDA
        End Get
        Set
            Me.ReportPropertyChanging("MOVILIDADREDUCIDA")
            Me._MOVILIDADREDUCIDA = StructuralObject.SetValidValue(value, "MOVILIDADREDUCIDA")
            Me.ReportPropertyChanged("MOVILIDADREDUCIDA")
        End Set
    End Property
    Private _MOVILIDADREDUCIDA As Boolean
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "HIJOS_FK_01", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HIJOS_FK_01", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HIJOS_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HIJOS_FK_01", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.HIJOS_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "HIJOS_FK_02", "PERSONAS")>  _
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HIJOS_FK_02", "PERSONAS").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HIJOS_FK_02", "PERSONAS").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HIJOS_FK_02", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.HIJOS_FK_02", "PERSONAS", value)
            End If
        End Set
    End Property
    
    Public Property DISCAPACIDAD() As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES
        End Get
        Set
            Me.ENUMERACIONES = value
        End Set
    End Property
    
End Class
