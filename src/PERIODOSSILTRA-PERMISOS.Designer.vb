Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.ComponentModel


'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="PERIODOSSILTRA"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class PERIODOSSILTRA
    Inherits EntityObject
    
    '''<summary>
    '''Create a new PERIODOSSILTRA object.
    '''</summary>
    '''<param name="iDPERIODOSILTRA">Initial value of the IDPERIODOSILTRA property.</param>
    '''<param name="iDNOMINATRABAJADORCABECERA">Initial value of the IDNOMINATRABAJADORCABECERA property.</param>
    Public Shared Function CreatePERIODOSSILTRA(ByVal iDPERIODOSILTRA As Integer, ByVal iDNOMINATRABAJADORCABECERA As Integer) As PERIODOSSILTRA
        Dim e As New PERIODOSSILTRA()
        e.IDPERIODOSILTRA = iDPERIODOSILTRA
        e.IDNOMINATRABAJADORCABECERA = iDNOMINATRABAJADORCABECERA
        Return e
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDPERIODOSILTRA() As Integer
        Get
            Return Me._IDPERIODOSILTRA
        End Get
        Set
            If (Me._IDPERIODOSILTRA <> value) Then
                Me.ReportPropertyChanging("IDPERIODOSILTRA")
                Me._IDPERIODOSILTRA = StructuralObject.SetValidValue(value, "IDPERIODOSILTRA")
                Me.ReportPropertyChanged("IDPERIODOSILTRA")
            End If
        End Set
    End Property
    Private _IDPERIODOSILTRA As Integer
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDNOMINATRABAJADORCABECERA() As Integer
        Get
            Return Me._IDNOMINATRABAJADORCABECERA
        End Get
        Set
            Me.ReportPropertyChanging("IDNOMINATRABAJADORCABECERA")
            Me._IDNOMINATRABAJADORCABECERA = StructuralObject.SetValidValue(value, "IDNOMINATRABAJADORCABECERA")
            Me.ReportPropertyChanged("IDNOMINATRABAJADORCABECERA")
        End Set
    End Property
    Private _IDNOMINATRABAJADORCABECERA As Integer
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAINICIO() As Nullable(Of Date)
        Get
            Return Me._FECHAINICIO
        End Get
        Set
            Me.ReportPropertyChanging("FECHAINICIO")
            Me._FECHAINICIO = StructuralObject.SetValidValue(value, "FECHAINICIO")
            Me.ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property
    Private _FECHAINICIO As Nullable(Of Date)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAFIN() As Nullable(Of Date)
        Get
            Return Me._FECHAFIN
        End Get
        Set
            Me.ReportPropertyChanging("FECHAFIN")
            Me._FECHAFIN = StructuralObject.SetValidValue(value, "FECHAFIN")
            Me.ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
    Private _FECHAFIN As Nullable(Of Date)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DIAS() As Nullable(Of Integer)
        Get
            Return Me._DIAS
        End Get
        Set
            Me.ReportPropertyChanging("DIAS")
            Me._DIAS = StructuralObject.SetValidValue(value, "DIAS")
            Me.ReportPropertyChanged("DIAS")
        End Set
    End Property
    Private _DIAS As Nullable(Of Integer)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDTIPOLIQUIDACION() As Nullable(Of Integer)
        Get
            Return Me._IDTIPOLIQUIDACION
        End Get
        Set
            Me.ReportPropertyChanging("IDTIPOLIQUIDACION")
            Me._IDTIPOLIQUIDACION = StructuralObject.SetValidValue(value, "IDTIPOLIQUIDACION")
            Me.ReportPropertyChanged("IDTIPOLIQUIDACION")
        End Set
    End Property
    Private _IDTIPOLIQUIDACION As Nullable(Of Integer)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NUMEROLIQUIDACION() As Nullable(Of Integer)
        Get
            Return Me._NUMEROLIQUIDACION
        End Get
        Set
            Me.ReportPropertyChanging("NUMEROLIQUIDACION")
            Me._NUMEROLIQUIDACION = StructuralObject.SetValidValue(value, "NUMEROLIQUIDACION")
            Me.ReportPropertyChanged("NUMEROLIQUIDACION")
        End Set
    End Property
    Private _NUMEROLIQUIDACION As Nullable(Of Integer)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CNAE() As String
        Get
            Return Me._CNAE
        End Get
        Set
            Me.ReportPropertyChanging("CNAE")
            Me._CNAE = StructuralObject.SetValidValue(value, true, "CNAE")
            Me.ReportPropertyChanged("CNAE")
        End Set
    End Property
    Private _CNAE As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property GRUPOTARIFA() As String
        Get
            Return Me._GRUPOTARIFA
        End Get
        Set
            Me.ReportPropertyChanging("GRUPOTARIFA")
            Me._GRUPOTARIFA = StructuralObject.SetValidValue(value, true, "GRUPOTARIFA")
            Me.ReportPropertyChanged("GRUPOTARIFA")
        End Set
    End Property
    Private _GRUPOTARIFA As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OCUPACION() As String
        Get
            Return Me._OCUPACION
        End Get
        Set
            Me.ReportPropertyChanging("OCUPACION")
            Me._OCUPACION = StructuralObject.SetValidValue(value, true, "OCUPACION")
            Me.ReportPropertyChanged("OCUPACION")
        End Set
    End Property
    Private _OCUPACION As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDCONTRATO() As Nullable(Of Integer)
        Get
            Return Me._IDCONTRATO
        End Get
        Set
            Me.ReportPropertyChanging("IDCONTRATO")
            Me._IDCONTRATO = StructuralObject.SetValidValue(value, "IDCONTRATO")
            Me.ReportPropertyChanged("IDCONTRATO")
        End Set
    End Property
    Private _IDCONTRATO As Nullable(Of Integer)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property REDUCCIONJORNADA() As Nullable(Of Decimal)
        Get
            Return Me._REDUCCIONJORNADA
        End Get
        Set
            Me.ReportPropertyChanging("REDUCCIONJORNADA")
            Me._REDUCCIONJORNADA = StructuralObject.SetValidValue(value, "REDUCCIONJORNADA")
            Me.ReportPropertyChanged("REDUCCIONJORNADA")
        End Set
    End Property
    Private _REDUCCIONJORNADA As Nullable(Of Decimal)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDESTADO() As Nullable(Of Integer)
        Get
            Return Me._IDESTADO
        End Get
        Set
            Me.ReportPropertyChanging("IDESTADO")
            Me._IDESTADO = StructuralObject.SetValidValue(value, "IDESTADO")
            Me.ReportPropertyChanged("IDESTADO")
        End Set
    End Property
    Private _IDESTADO As Nullable(Of Integer)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDTIPOPERIODOTRAMO() As Nullable(Of Integer)
        Get
            Return Me._IDTIPOPERIODOTRAMO
        End Get
        Set
            Me.ReportPropertyChanging("IDTIPOPERIODOTRAMO")
            Me._IDTIPOPERIODOTRAMO = StructuralObject.SetValidValue(value, "IDTIPOPERIODOTRAMO")
            Me.ReportPropertyChanged("IDTIPOPERIODOTRAMO")
        End Set
    End Property
    Private _IDTIPOPERIODOTRAMO As Nullable(Of Integer)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IMPORTEIRPF() As Nullable(Of Decimal)
        Get
            Return Me._IMPORTEIRPF
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTEIRPF")
            Me._IMPORTEIRPF = StructuralObject.SetValidValue(value, "IMPORTEIRPF")
            Me.ReportPropertyChanged("IMPORTEIRPF")
        End Set
    End Property
    Private _IMPORTEIRPF As Nullable(Of Decimal)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NUMERODIASIRPF() As Nullable(Of Integer)
        Get
            Return Me._NUMERODIASIRPF
        End Get
        Set
            Me.ReportPropertyChanging("NUMERODIASIRPF")
            Me._NUMERODIASIRPF = StructuralObject.SetValidValue(value, "NUMERODIASIRPF")
            Me.ReportPropertyChanged("NUMERODIASIRPF")
        End Set
    End Property
    Private _NUMERODIASIRPF As Nullable(Of Integer)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDCUENTACOTIZACIONPATRONAL() As Nullable(Of Integer)
        Get
            Return Me._IDCUENTACOTIZACIONPATRONAL
        End Get
        Set
            Me.ReportPropertyChanging("IDCUENTACOTIZACIONPATRONAL")
            Me._IDCUENTACOTIZACIONPATRONAL = StructuralObject.SetValidValue(value, "IDCUENTACOTIZACIONPATRONAL")
            Me.ReportPropertyChanged("IDCUENTACOTIZACIONPATRONAL")
        End Set
    End Property
    Private _IDCUENTACOTIZACIONPATRONAL As Nullable(Of Integer)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERIODOSSILTRA_FK_01", "CONTRATOS")>  _
    Public Property CONTRATOS() As CONTRATOS
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONTRATOS)("Model.PERIODOSSILTRA_FK_01", "CONTRATOS").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONTRATOS)("Model.PERIODOSSILTRA_FK_01", "CONTRATOS").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property CONTRATOSReference() As EntityReference(Of CONTRATOS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONTRATOS)("Model.PERIODOSSILTRA_FK_01", "CONTRATOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CONTRATOS)("Model.PERIODOSSILTRA_FK_01", "CONTRATOS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERIODOSSILTRA_FK_07", "CUENTASCOTIZACIONPATRONAL")>  _
    Public Property CUENTASCOTIZACIONPATRONAL() As CUENTASCOTIZACIONPATRONAL
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUENTASCOTIZACIONPATRONAL)("Model.PERIODOSSILTRA_FK_07", "CUENTASCOTIZACIONPATRONAL").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUENTASCOTIZACIONPATRONAL)("Model.PERIODOSSILTRA_FK_07", "CUENTASCOTIZACIONPATRONAL").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property CUENTASCOTIZACIONPATRONALReference() As EntityReference(Of CUENTASCOTIZACIONPATRONAL)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUENTASCOTIZACIONPATRONAL)("Model.PERIODOSSILTRA_FK_07", "CUENTASCOTIZACIONPATRONAL")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CUENTASCOTIZACIONPATRONAL)("Model.PERIODOSSILTRA_FK_07", "CUENTASCOTIZACIONPATRONAL", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERIODOSSILTRA_FK_02", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERIODOSSILTRA_FK_02", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERIODOSSILTRA_FK_02", "ENUMERACIONES").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERIODOSSILTRA_FK_02", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERIODOSSILTRA_FK_02", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERIODOSSILTRA_FK_03", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES1() As ENUMERACIONES
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERIODOSSILTRA_FK_03", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERIODOSSILTRA_FK_03", "ENUMERACIONES").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ENUMERACIONES1Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERIODOSSILTRA_FK_03", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERIODOSSILTRA_FK_03", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERIODOSSILTRA_FK_04", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES2() As ENUMERACIONES
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERIODOSSILTRA_FK_04", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERIODOSSILTRA_FK_04", "ENUMERACIONES").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ENUMERACIONES2Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERIODOSSILTRA_FK_04", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERIODOSSILTRA_FK_04", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERIODOSSILTRA_FK_05", "NOMINATRABAJADORCABECERA")>  _
    Public Property NOMINATRABAJADORCABECERA() As NOMINATRABAJADORCABECERA
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.PERIODOSSILTRA_FK_05", "NOMINATRABAJADORCABECERA").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.PERIODOSSILTRA_FK_05", "NOMINATRABAJADORCABECERA").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property NOMINATRABAJADORCABECERAReference() As EntityReference(Of NOMINATRABAJADORCABECERA)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.PERIODOSSILTRA_FK_05", "NOMINATRABAJADORCABECERA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.PERIODOSSILTRA_FK_05", "NOMINATRABAJADORCABECERA", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "TRAMOSSILTRA_FK_01", "TRAMOSSILTRA")>  _
    Public Property TRAMOSSILTRA() As EntityCollection(Of TRAMOSSILTRA)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TRAMOSSILTRA)("Model.TRAMOSSILTRA_FK_01", "TRAMOSSILTRA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TRAMOSSILTRA)("Model.TRAMOSSILTRA_FK_01", "TRAMOSSILTRA", value)
            End If
        End Set
    End Property
    
    Public Property TIPOLIQUIDACION() As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES
        End Get
        Set
            Me.ENUMERACIONES = value
        End Set
    End Property
    
    Public Property TIPOPERIODOSTRAMOS() As ENUMERACIONES
        Get
            Return ENUMERACIONES1
        End Get
        Set
            ENUMERACIONES1 = value
        End Set
    End Property
    
    Public Property ESTADOS() As ENUMERACIONES
        Get
            Return ENUMERACIONES2
        End Get
        Set
            ENUMERACIONES2 = value
        End Set
    End Property
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="PERMISOS"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class PERMISOS
    Inherits EntityObject
    
    '''<summary>
    '''Create a new PERMISOS object.
    '''</summary>
    '''<param name="iDPERMISO">Initial value of the IDPERMISO property.</param>
    Public Shared Function CreatePERMISOS(ByVal iDPERMISO As Integer) As PERMISOS
        Dim e As New PERMISOS()
        e.IDPERMISO = iDPERMISO
        Return e
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDPERMISO() As Integer
        Get
            Return Me._IDPERMISO
        End Get
        Set
            If (Me._IDPERMISO <> value) Then
                Me.ReportPropertyChanging("IDPERMISO")
                Me._IDPERMISO = StructuralObject.SetValidValue(value, "IDPERMISO")
                Me.ReportPropertyChanged("IDPERMISO")
            End If
        End Set
    End Property
    Private _IDPERMISO As Integer
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CODIGOPERMISO() As String
        Get
            Return Me._CODIGOPERMISO
        End Get
        Set
            Me.ReportPropertyChanging("CODIGOPERMISO")
            Me._CODIGOPERMISO = StructuralObject.SetValidValue(value, true, "CODIGOPERMISO")
            Me.ReportPropertyChanged("CODIGOPERMISO")
        End Set
    End Property
    Private _CODIGOPERMISO As String
    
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
     EdmRelationshipNavigationPropertyAttribute("Model", "AUTORIZACIONESGRUPOS_FK_02", "AUTORIZACIONESGRUPOS")>  _
    Public Property AUTORIZACIONESGRUPOS() As EntityCollection(Of AUTORIZACIONESGRUPOS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AUTORIZACIONESGRUPOS)("Model.AUTORIZACIONESGRUPOS_FK_02", "AUTORIZACIONESGRUPOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AUTORIZACIONESGRUPOS)("Model.AUTORIZACIONESGRUPOS_FK_02", "AUTORIZACIONESGRUPOS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "AUTORIZACIONESUSUARIOS_FK_01", "AUTORIZACIONESUSUARIOS")>  _
    Public Property AUTORIZACIONESUSUARIOS() As EntityCollection(Of AUTORIZACIONESUSUARIOS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AUTORIZACIONESUSUARIOS)("Model.AUTORIZACIONESUSUARIOS_FK_01", "AUTORIZACIONESUSUARIOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AUTORIZACIONESUSUARIOS)("Model.AUTORIZACIONESUSUARIOS_FK_01", "AUTORIZACIONESUSUARIOS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "MENUS_FK_02", "MENUS")>  _
    Public Property MENUS() As EntityCollection(Of MENUS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of MENUS)("Model.MENUS_FK_02", "MENUS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of MENUS)("Model.MENUS_FK_02", "MENUS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PLANTILLAS_FK_03", "PLANTILLAS")>  _
    Public Property PLANTILLAS() As EntityCollection(Of PLANTILLAS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PLANTILLAS)("Model.PLANTILLAS_FK_03", "PLANTILLAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PLANTILLAS)("Model.PLANTILLAS_FK_03", "PLANTILLAS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PROCESOS_FK3", "PROCESOS")>  _
    Public Property PROCESOS() As EntityCollection(Of PROCESOS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PROCESOS)("Model.PROCESOS_FK3", "PROCESOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PROCESOS)("Model.PROCESOS_FK3", "PROCESOS", value)
            End If
        End Set
    End Property
    
End Class
