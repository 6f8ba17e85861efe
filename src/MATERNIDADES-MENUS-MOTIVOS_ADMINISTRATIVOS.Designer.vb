Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.EntityClient
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="MATERNIDADES"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class MATERNIDADES
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new MATERNIDADES object.
    '''</summary>
    '''<param name="iDMATERNIDADES">Initial value of the IDMATERNIDADES property.</param>
    '''<param name="nOMINANORMAL">Initial value of the NOMINANORMAL property.</param>
    '''<param name="nOMINASEGURIDADSOCIAL">Initial value of the NOMINASEGURIDADSOCIAL property.</param>
    '''<param name="aMORTIZAPRESTAMOS">Initial value of the AMORTIZAPRESTAMOS property.</param>
    '''<param name="rIESGOEMBARAZO">Initial value of the RIESGOEMBARAZO property.</param>
    Public Shared Function CreateMATERNIDADES(ByVal iDMATERNIDADES As Integer, ByVal nOMINANORMAL As Boolean, ByVal nOMINASEGURIDADSOCIAL As Boolean, ByVal aMORTIZAPRESTAMOS As Boolean, ByVal rIESGOEMBARAZO As Boolean) As MATERNIDADES
        Dim mATERNIDADES As MATERNIDADES = New MATERNIDADES()
        mATERNIDADES.IDMATERNIDADES = iDMATERNIDADES
        mATERNIDADES.NOMINANORMAL = nOMINANORMAL
        mATERNIDADES.NOMINASEGURIDADSOCIAL = nOMINASEGURIDADSOCIAL
        mATERNIDADES.AMORTIZAPRESTAMOS = aMORTIZAPRESTAMOS
        mATERNIDADES.RIESGOEMBARAZO = rIESGOEMBARAZO
        Return mATERNIDADES
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDMATERNIDADES() As Integer
        Get
            Return Me._IDMATERNIDADES
        End Get
        Set
            If (Me._IDMATERNIDADES <> value) Then
                Me.ReportPropertyChanging("IDMATERNIDADES")
                Me._IDMATERNIDADES = StructuralObject.SetValidValue(value, "IDMATERNIDADES")
                Me.ReportPropertyChanged("IDMATERNIDADES")
            End If
        End Set
    End Property
    Private _IDMATERNIDADES As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDPERSONA() As Nullable(Of Integer)
        Get
            Return Me._IDPERSONA
        End Get
        Set
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Nullable(Of Integer)
    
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BASECOTIZACIONSEGURIDADSOCIAL() As Nullable(Of Decimal)
        Get
            Return Me._BASECOTIZACIONSEGURIDADSOCIAL
        End Get
        Set
            Me.ReportPropertyChanging("BASECOTIZACIONSEGURIDADSOCIAL")
            Me._BASECOTIZACIONSEGURIDADSOCIAL = StructuralObject.SetValidValue(value, "BASECOTIZACIONSEGURIDADSOCIAL")
            Me.ReportPropertyChanged("BASECOTIZACIONSEGURIDADSOCIAL")
        End Set
    End Property
    Private _BASECOTIZACIONSEGURIDADSOCIAL As Nullable(Of Decimal)
    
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PORCENTAJEREDUCCIONJORNADA() As Nullable(Of Decimal)
        Get
            Return Me._PORCENTAJEREDUCCIONJORNADA
        End Get
        Set
            Me.ReportPropertyChanging("PORCENTAJEREDUCCIONJORNADA")
            Me._PORCENTAJEREDUCCIONJORNADA = StructuralObject.SetValidValue(value, "PORCENTAJEREDUCCIONJORNADA")
            Me.ReportPropertyChanged("PORCENTAJEREDUCCIONJORNADA")
        End Set
    End Property
    Private _PORCENTAJEREDUCCIONJORNADA As Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AMORTIZAPRESTAMOS() As Boolean
        Get
            Return Me._AMORTIZAPRESTAMOS
        End Get
        Set
            Me.ReportPropertyChanging("AMORTIZAPRESTAMOS")
            Me._AMORTIZAPRESTAMOS = StructuralObject.SetValidValue(value, "AMORTIZAPRESTAMOS")
            Me.ReportPropertyChanged("AMORTIZAPRESTAMOS")
        End Set
    End Property
    Private _AMORTIZAPRESTAMOS As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property RIESGOEMBARAZO() As Boolean
        Get
            Return Me._RIESGOEMBARAZO
        End Get
        Set
            Me.ReportPropertyChanging("RIESGOEMBARAZO")
            Me._RIESGOEMBARAZO = StructuralObject.SetValidValue(value, "RIESGOEMBARAZO")
            Me.ReportPropertyChanged("RIESGOEMBARAZO")
        End Set
    End Property
    Private _RIESGOEMBARAZO As Boolean
    
    #End Region
    
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "MATERNIDADES_FK_01", "PERSONAS")>  _
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.MATERNIDADES_FK_01", "PERSONAS").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.MATERNIDADES_FK_01", "PERSONAS").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.MATERNIDADES_FK_01", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.MATERNIDADES_FK_01", "PERSONAS", value)
            End If
        End Set
    End Property
    
    #End Region
End Class

<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="MENUS"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class MENUS
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new MENUS object.
    '''</summary>
    '''<param name="iDMENUS">Initial value of the IDMENUS property.</param>
    '''<param name="mOSTRARENPANEL">Initial value of the MOSTRARENPANEL property.</param>
    '''<param name="dESPLEGADO">Initial value of the DESPLEGADO property.</param>
    Public Shared Function CreateMENUS(ByVal iDMENUS As Integer, ByVal mOSTRARENPANEL As Boolean, ByVal dESPLEGADO As Boolean) As MENUS
        Dim mENUS As MENUS = New MENUS()
        mENUS.IDMENUS = iDMENUS
        mENUS.MOSTRARENPANEL = mOSTRARENPANEL
        mENUS.DESPLEGADO = dESPLEGADO
        Return mENUS
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDMENUS() As Integer
        Get
            Return Me._IDMENUS
        End Get
        Set
            If (Me._IDMENUS <> value) Then
                Me.ReportPropertyChanging("IDMENUS")
                Me._IDMENUS = StructuralObject.SetValidValue(value, "IDMENUS")
                Me.ReportPropertyChanged("IDMENUS")
            End If
        End Set
    End Property
    Private _IDMENUS As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TEXTO() As String
        Get
            Return Me._TEXTO
        End Get
        Set
            Me.ReportPropertyChanging("TEXTO")
            Me._TEXTO = StructuralObject.SetValidValue(value, true, "TEXTO")
            Me.ReportPropertyChanged("TEXTO")
        End Set
    End Property
    Private _TEXTO As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AYUDA() As String
        Get
            Return Me._AYUDA
        End Get
        Set
            Me.ReportPropertyChanging("AYUDA")
            Me._AYUDA = StructuralObject.SetValidValue(value, true, "AYUDA")
            Me.ReportPropertyChanged("AYUDA")
        End Set
    End Property
    Private _AYUDA As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ACCION() As String
        Get
            Return Me._ACCION
        End Get
        Set
            Me.ReportPropertyChanging("ACCION")
            Me._ACCION = StructuralObject.SetValidValue(value, true, "ACCION")
            Me.ReportPropertyChanged("ACCION")
        End Set
    End Property
    Private _ACCION As String
    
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDMENUPADRE() As Nullable(Of Integer)
        Get
            Return Me._IDMENUPADRE
        End Get
        Set
            Me.ReportPropertyChanging("IDMENUPADRE")
            Me._IDMENUPADRE = StructuralObject.SetValidValue(value, "IDMENUPADRE")
            Me.ReportPropertyChanged("IDMENUPADRE")
        End Set
    End Property
    Private _IDMENUPADRE As Nullable(Of Integer)
    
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property MOSTRARENPANEL() As Boolean
        Get
            Return Me._MOSTRARENPANEL
        End Get
        Set
            Me.ReportPropertyChanging("MOSTRARENPANEL")
            Me._MOSTRARENPANEL = StructuralObject.SetValidValue(value, "MOSTRARENPANEL")
            Me.ReportPropertyChanged("MOSTRARENPANEL")
        End Set
    End Property
    Private _MOSTRARENPANEL As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDPERMISO() As Nullable(Of Integer)
        Get
            Return Me._IDPERMISO
        End Get
        Set
            Me.ReportPropertyChanging("IDPERMISO")
            Me._IDPERMISO = StructuralObject.SetValidValue(value, "IDPERMISO")
            Me.ReportPropertyChanged("IDPERMISO")
        End Set
    End Property
    Private _IDPERMISO As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DESPLEGADO() As Boolean
        Get
            Return Me._DESPLEGADO
        End Get
        Set
            Me.ReportPropertyChanging("DESPLEGADO")
            Me._DESPLEGADO = StructuralObject.SetValidValue(value, "DESPLEGADO")
            Me.ReportPropertyChanged("DESPLEGADO")
        End Set
    End Property
    Private _DESPLEGADO As Boolean
    
    #End Region
    
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "MENUS_FK_01", "GRUPOSMENUS")>  _
    Public Property GRUPOSMENUS() As GRUPOSMENUS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSMENUS)("Model.MENUS_FK_01", "GRUPOSMENUS").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSMENUS)("Model.MENUS_FK_01", "GRUPOSMENUS").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property GRUPOSMENUSReference() As EntityReference(Of GRUPOSMENUS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSMENUS)("Model.MENUS_FK_01", "GRUPOSMENUS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of GRUPOSMENUS)("Model.MENUS_FK_01", "GRUPOSMENUS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "MENUS_FK_02", "PERMISOS")>  _
    Public Property PERMISOS() As PERMISOS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERMISOS)("Model.MENUS_FK_02", "PERMISOS").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERMISOS)("Model.MENUS_FK_02", "PERMISOS").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PERMISOSReference() As EntityReference(Of PERMISOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERMISOS)("Model.MENUS_FK_02", "PERMISOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERMISOS)("Model.MENUS_FK_02", "PERMISOS", value)
            End If
        End Set
    End Property
    
    #End Region
End Class

<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="MOTIVOS_ADMINISTRATIVOS"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class MOTIVOS_ADMINISTRATIVOS
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new MOTIVOS_ADMINISTRATIVOS object.
    '''</summary>
    '''<param name="iDMOTIVO">Initial value of the IDMOTIVO property.</param>
    '''<param name="aCTIVOB">Initial value of the ACTIVOB property.</param>
    Public Shared Function CreateMOTIVOS_ADMINISTRATIVOS(ByVal iDMOTIVO As Integer, ByVal aCTIVOB As Boolean) As MOTIVOS_ADMINISTRATIVOS
        Dim mOTIVOS_ADMINISTRATIVOS As MOTIVOS_ADMINISTRATIVOS = New MOTIVOS_ADMINISTRATIVOS()
        mOTIVOS_ADMINISTRATIVOS.IDMOTIVO = iDMOTIVO
        mOTIVOS_ADMINISTRATIVOS.ACTIVOB = aCTIVOB
        Return mOTIVOS_ADMINISTRATIVOS
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDMOTIVO() As Integer
        Get
            Return Me._IDMOTIVO
        End Get
        Set
            If (Me._IDMOTIVO <> value) Then
                Me.ReportPropertyChanging("IDMOTIVO")
                Me._IDMOTIVO = StructuralObject.SetValidValue(value, "IDMOTIVO")
                Me.ReportPropertyChanged("IDMOTIVO")
            End If
        End Set
    End Property
    Private _IDMOTIVO As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MOTIVO() As String
        Get
            Return Me._MOTIVO
        End Get
        Set
            Me.ReportPropertyChanging("MOTIVO")
            Me._MOTIVO = StructuralObject.SetValidValue(value, true, "MOTIVO")
            Me.ReportPropertyChanged("MOTIVO")
        End Set
    End Property
    Private _MOTIVO As String
    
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ACTIVO() As String
        Get
            Return Me._ACTIVO
        End Get
        Set
            Me.ReportPropertyChanging("ACTIVO")
            Me._ACTIVO = StructuralObject.SetValidValue(value, true, "ACTIVO")
            Me.ReportPropertyChanged("ACTIVO")
        End Set
    End Property
    Private _ACTIVO As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TIPO() As String
        Get
            Return Me._TIPO
        End Get
        Set
            Me.ReportPropertyChanging("TIPO")
            Me._TIPO = StructuralObject.SetValidValue(value, true, "TIPO")
            Me.ReportPropertyChanged("TIPO")
        End Set
    End Property
    Private _TIPO As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDTIPOAPTOS() As Nullable(Of Integer)
        Get
            Return Me._IDTIPOAPTOS
        End Get
        Set
            Me.ReportPropertyChanging("IDTIPOAPTOS")
            Me._IDTIPOAPTOS = StructuralObject.SetValidValue(value, "IDTIPOAPTOS")
            Me.ReportPropertyChanged("IDTIPOAPTOS")
        End Set
    End Property
    Private _IDTIPOAPTOS As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ACTIVOB() As Boolean
        Get
            Return Me._ACTIVOB
        End Get
        Set
            Me.ReportPropertyChanging("ACTIVOB")
            Me._ACTIVOB = StructuralObject.SetValidValue(value, "ACTIVOB")
            Me.ReportPropertyChanged("ACTIVOB")
        End Set
    End Property
    Private _ACTIVOB As Boolean
    
    #End Region
    
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ACTOSADMINPREP_FK2", "ACTOSADMINPREP")>  _
    Public Property ACTOSADMINPREP() As EntityCollection(Of ACTOSADMINPREP)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ACTOSADMINPREP)("Model.ACTOSADMINPREP_FK2", "ACTOSADMINPREP")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ACTOSADMINPREP)("Model.ACTOSADMINPREP_FK2", "ACTOSADMINPREP", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "MOTIVOS_ADMINISTRATIVOS_FK1", "TIPOAPTOSADMINISTRATIVOS")>  _
    Public Property TIPOAPTOSADMINISTRATIVOS() As TIPOAPTOSADMINISTRATIVOS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOAPTOSADMINISTRATIVOS)("Model.MOTIVOS_ADMINISTRATIVOS_FK1", "TIPOAPTOSADMINISTRATIVOS").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOAPTOSADMINISTRATIVOS)("Model.MOTIVOS_ADMINISTRATIVOS_FK1", "TIPOAPTOSADMINISTRATIVOS").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property TIPOAPTOSADMINISTRATIVOSReference() As EntityReference(Of TIPOAPTOSADMINISTRATIVOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOAPTOSADMINISTRATIVOS)("Model.MOTIVOS_ADMINISTRATIVOS_FK1", "TIPOAPTOSADMINISTRATIVOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TIPOAPTOSADMINISTRATIVOS)("Model.MOTIVOS_ADMINISTRATIVOS_FK1", "TIPOAPTOSADMINISTRATIVOS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK_1", "VIDA_ADMINISTRATIVA")>  _
    Public Property VIDA_ADMINISTRATIVA() As EntityCollection(Of VIDA_ADMINISTRATIVA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_1", "VIDA_ADMINISTRATIVA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_1", "VIDA_ADMINISTRATIVA", value)
            End If
        End Set
    End Property
    
    #End Region
    
    Public ReadOnly Property TIPMOT() As String
        Get
            If Me.TIPOAPTOSADMINISTRATIVOS Is Nothing Then Return Nothing
            Return Me.TIPOAPTOSADMINISTRATIVOS.DESCRIPCION
        End Get
    End Property
End Class
