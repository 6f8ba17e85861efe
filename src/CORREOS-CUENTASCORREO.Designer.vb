Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<DataContract(IsReference:=true),  _
 Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="CORREOS")>  _
Public Class CORREOS
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Create a new CORREOS object.
    '''</summary>
    '''<param name="iDCORREO">Initial value of the IDCORREO property.</param>
    Public Shared Function CreateCORREOS(ByVal iDCORREO As Global.System.Int32) As CORREOS
        Dim entidad As CORREOS = New CORREOS()
        entidad.IDCORREO = iDCORREO
        Return entidad
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDCORREO() As Global.System.Int32
        Get
            Return Me._IDCORREO
        End Get
        Set
            If (Me._IDCORREO <> value) Then
                Me.ReportPropertyChanging("IDCORREO")
                Me._IDCORREO = StructuralObject.SetValidValue(value, "IDCORREO")
                Me.ReportPropertyChanged("IDCORREO")
            End If
        End Set
    End Property
    Private _IDCORREO As Global.System.Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDCUENTA() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDCUENTA
        End Get
        Set
            Me.ReportPropertyChanging("IDCUENTA")
            Me._IDCUENTA = StructuralObject.SetValidValue(value, "IDCUENTA")
            Me.ReportPropertyChanged("IDCUENTA")
        End Set
    End Property
    Private _IDCUENTA As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property REMITENTE() As Global.System.String
        Get
            Return Me._REMITENTE
        End Get
        Set
            Me.ReportPropertyChanging("REMITENTE")
            Me._REMITENTE = StructuralObject.SetValidValue(value, true, "REMITENTE")
            Me.ReportPropertyChanged("REMITENTE")
        End Set
    End Property
    Private _REMITENTE As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DESTINATARIO() As Global.System.String
        Get
            Return Me._DESTINATARIO
        End Get
        Set
            Me.ReportPropertyChanging("DESTINATARIO")
            Me._DESTINATARIO = StructuralObject.SetValidValue(value, true, "DESTINATARIO")
            Me.ReportPropertyChanged("DESTINATARIO")
        End Set
    End Property
    Private _DESTINATARIO As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DIRECCIONRESPUESTA() As Global.System.String
        Get
            Return Me._DIRECCIONRESPUESTA
        End Get
        Set
            Me.ReportPropertyChanging("DIRECCIONRESPUESTA")
            Me._DIRECCIONRESPUESTA = StructuralObject.SetValidValue(value, true, "DIRECCIONRESPUESTA")
            Me.ReportPropertyChanged("DIRECCIONRESPUESTA")
        End Set
    End Property
    Private _DIRECCIONRESPUESTA As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ASUNTO() As Global.System.String
        Get
            Return Me._ASUNTO
        End Get
        Set
            Me.ReportPropertyChanging("ASUNTO")
            Me._ASUNTO = StructuralObject.SetValidValue(value, true, "ASUNTO")
            Me.ReportPropertyChanged("ASUNTO")
        End Set
    End Property
    Private _ASUNTO As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CUERPO() As Global.System.String
        Get
            Return Me._CUERPO
        End Get
        Set
            Me.ReportPropertyChanging("CUERPO")
            Me._CUERPO = StructuralObject.SetValidValue(value, true, "CUERPO")
            Me.ReportPropertyChanged("CUERPO")
        End Set
    End Property
    Private _CUERPO As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RUTAFICHEROADJUNTO() As Global.System.String
        Get
            Return Me._RUTAFICHEROADJUNTO
        End Get
        Set
            Me.ReportPropertyChanging("RUTAFICHEROADJUNTO")
            Me._RUTAFICHEROADJUNTO = StructuralObject.SetValidValue(value, true, "RUTAFICHEROADJUNTO")
            Me.ReportPropertyChanged("RUTAFICHEROADJUNTO")
        End Set
    End Property
    Private _RUTAFICHEROADJUNTO As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDFICHEROADJUNTO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDFICHEROADJUNTO
        End Get
        Set
            Me.ReportPropertyChanging("IDFICHEROADJUNTO")
            Me._IDFICHEROADJUNTO = StructuralObject.SetValidValue(value, "IDFICHEROADJUNTO")
            Me.ReportPropertyChanged("IDFICHEROADJUNTO")
        End Set
    End Property
    Private _IDFICHEROADJUNTO As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHACREACION() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHACREACION
        End Get
        Set
            Me.ReportPropertyChanging("FECHACREACION")
            Me._FECHACREACION = StructuralObject.SetValidValue(value, "FECHACREACION")
            Me.ReportPropertyChanged("FECHACREACION")
        End Set
    End Property
    Private _FECHACREACION As Global.System.Nullable(Of Global.System.DateTime)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAENVIO() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHAENVIO
        End Get
        Set
            Me.ReportPropertyChanging("FECHAENVIO")
            Me._FECHAENVIO = StructuralObject.SetValidValue(value, "FECHAENVIO")
            Me.ReportPropertyChanged("FECHAENVIO")
        End Set
    End Property
    Private _FECHAENVIO As Global.System.Nullable(Of Global.System.DateTime)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAULTIMOINTENTO() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHAULTIMOINTENTO
        End Get
        Set
            Me.ReportPropertyChanging("FECHAULTIMOINTENTO")
            Me._FECHAULTIMOINTENTO = StructuralObject.SetValidValue(value, "FECHAULTIMOINTENTO")
            Me.ReportPropertyChanged("FECHAULTIMOINTENTO")
        End Set
    End Property
    Private _FECHAULTIMOINTENTO As Global.System.Nullable(Of Global.System.DateTime)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAANULACION() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHAANULACION
        End Get
        Set
            Me.ReportPropertyChanging("FECHAANULACION")
            Me._FECHAANULACION = StructuralObject.SetValidValue(value, "FECHAANULACION")
            Me.ReportPropertyChanged("FECHAANULACION")
        End Set
    End Property
    Private _FECHAANULACION As Global.System.Nullable(Of Global.System.DateTime)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAAVISOERROR() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHAAVISOERROR
        End Get
        Set
            Me.ReportPropertyChanging("FECHAAVISOERROR")
            Me._FECHAAVISOERROR = StructuralObject.SetValidValue(value, "FECHAAVISOERROR")
            Me.ReportPropertyChanged("FECHAAVISOERROR")
        End Set
    End Property
    Private _FECHAAVISOERROR As Global.System.Nullable(Of Global.System.DateTime)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDPERSONA() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDPERSONA
        End Get
        Set
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDAPLICACION() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDAPLICACION
        End Get
        Set
            Me.ReportPropertyChanging("IDAPLICACION")
            Me._IDAPLICACION = StructuralObject.SetValidValue(value, "IDAPLICACION")
            Me.ReportPropertyChanged("IDAPLICACION")
        End Set
    End Property
    Private _IDAPLICACION As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CODIGOAPLICACION() As Global.System.String
        Get
            Return Me._CODIGOAPLICACION
        End Get
        Set
            Me.ReportPropertyChanging("CODIGOAPLICACION")
            Me._CODIGOAPLICACION = StructuralObject.SetValidValue(value, true, "CODIGOAPLICACION")
            Me.ReportPropertyChanged("CODIGOAPLICACION")
        End Set
    End Property
    Private _CODIGOAPLICACION As Global.System.String

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "CORREOS_FK_01", "CUENTASCORREO")>  _
    Public Property CUENTASCORREO() As CUENTASCORREO
        Get
            Return CType(Me,System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUENTASCORREO)("Model.CORREOS_FK_01", "CUENTASCORREO").Value
        End Get
        Set
            CType(Me,System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUENTASCORREO)("Model.CORREOS_FK_01", "CUENTASCORREO").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property CUENTASCORREOReference() As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of CUENTASCORREO)
        Get
            Return CType(Me,System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUENTASCORREO)("Model.CORREOS_FK_01", "CUENTASCORREO")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CUENTASCORREO)("Model.CORREOS_FK_01", "CUENTASCORREO", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "CORREOS_FK_02", "FICHEROS")>  _
    Public Property FICHEROS() As FICHEROS
        Get
            Return CType(Me,System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.CORREOS_FK_02", "FICHEROS").Value
        End Get
        Set
            CType(Me,System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.CORREOS_FK_02", "FICHEROS").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FICHEROSReference() As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FICHEROS)
        Get
            Return CType(Me,System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.CORREOS_FK_02", "FICHEROS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FICHEROS)("Model.CORREOS_FK_02", "FICHEROS", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "CORREOS_FK_03", "PERSONAS")>  _
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me,System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.CORREOS_FK_03", "PERSONAS").Value
        End Get
        Set
            CType(Me,System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.CORREOS_FK_03", "PERSONAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PERSONASReference() As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of PERSONAS)
        Get
            Return CType(Me,System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.CORREOS_FK_03", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.CORREOS_FK_03", "PERSONAS", value)
            End If
        End Set
    End Property

End Class

<DataContract(IsReference:=true),  _
 Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="CUENTASCORREO")>  _
Public Class CUENTASCORREO
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Create a new CUENTASCORREO object.
    '''</summary>
    '''<param name="iDCUENTA">Initial value of the IDCUENTA property.</param>
    '''<param name="sSL">Initial value of the SSL property.</param>
    '''<param name="dESHABILITADA">Initial value of the DESHABILITADA property.</param>
    Public Shared Function CreateCUENTASCORREO(ByVal iDCUENTA As Global.System.Int32, ByVal sSL As Global.System.Boolean, ByVal dESHABILITADA As Global.System.Boolean) As CUENTASCORREO
        Dim entidad As CUENTASCORREO = New CUENTASCORREO()
        entidad.IDCUENTA = iDCUENTA
        entidad.SSL = sSL
        entidad.DESHABILITADA = dESHABILITADA
        Return entidad
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDCUENTA() As Global.System.Int32
        Get
            Return Me._IDCUENTA
        End Get
        Set
            If (Me._IDCUENTA <> value) Then
                Me.ReportPropertyChanging("IDCUENTA")
                Me._IDCUENTA = StructuralObject.SetValidValue(value, "IDCUENTA")
                Me.ReportPropertyChanged("IDCUENTA")
            End If
        End Set
    End Property
    Private _IDCUENTA As Global.System.Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CODIGO() As Global.System.String
        Get
            Return Me._CODIGO
        End Get
        Set
            Me.ReportPropertyChanging("CODIGO")
            Me._CODIGO = StructuralObject.SetValidValue(value, true, "CODIGO")
            Me.ReportPropertyChanged("CODIGO")
        End Set
    End Property
    Private _CODIGO As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SERVIDORSMTP() As Global.System.String
        Get
            Return Me._SERVIDORSMTP
        End Get
        Set
            Me.ReportPropertyChanging("SERVIDORSMTP")
            Me._SERVIDORSMTP = StructuralObject.SetValidValue(value, true, "SERVIDORSMTP")
            Me.ReportPropertyChanged("SERVIDORSMTP")
        End Set
    End Property
    Private _SERVIDORSMTP As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property REMITENTE() As Global.System.String
        Get
            Return Me._REMITENTE
        End Get
        Set
            Me.ReportPropertyChanging("REMITENTE")
            Me._REMITENTE = StructuralObject.SetValidValue(value, true, "REMITENTE")
            Me.ReportPropertyChanged("REMITENTE")
        End Set
    End Property
    Private _REMITENTE As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CUENTACORREO() As Global.System.String
        Get
            Return Me._CUENTACORREO
        End Get
        Set
            Me.ReportPropertyChanging("CUENTACORREO")
            Me._CUENTACORREO = StructuralObject.SetValidValue(value, true, "CUENTACORREO")
            Me.ReportPropertyChanged("CUENTACORREO")
        End Set
    End Property
    Private _CUENTACORREO As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PASSWORDENC() As Global.System.String
        Get
            Return Me._PASSWORDENC
        End Get
        Set
            Me.ReportPropertyChanging("PASSWORDENC")
            Me._PASSWORDENC = StructuralObject.SetValidValue(value, true, "PASSWORDENC")
            Me.ReportPropertyChanged("PASSWORDENC")
        End Set
    End Property
    Private _PASSWORDENC As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PUERTO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._PUERTO
        End Get
        Set
            Me.ReportPropertyChanging("PUERTO")
            Me._PUERTO = StructuralObject.SetValidValue(value, "PUERTO")
            Me.ReportPropertyChanged("PUERTO")
        End Set
    End Property
    Private _PUERTO As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SSL() As Global.System.Boolean
        Get
            Return Me._SSL
        End Get
        Set
            Me.ReportPropertyChanging("SSL")
            Me._SSL = StructuralObject.SetValidValue(value, "SSL")
            Me.ReportPropertyChanged("SSL")
        End Set
    End Property
    Private _SSL As Global.System.Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DESHABILITADA() As Global.System.Boolean
        Get
            Return Me._DESHABILITADA
        End Get
        Set
            Me.ReportPropertyChanging("DESHABILITADA")
            Me._DESHABILITADA = StructuralObject.SetValidValue(value, "DESHABILITADA")
            Me.ReportPropertyChanged("DESHABILITADA")
        End Set
    End Property
    Private _DESHABILITADA As Global.System.Boolean

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "CORREOS_FK_01", "CORREOS")>  _
    Public Property CORREOS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of CORREOS)
        Get
            Return CType(Me,System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CORREOS)("Model.CORREOS_FK_01", "CORREOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CORREOS)("Model.CORREOS_FK_01", "CORREOS", value)
            End If
        End Set
    End Property

End Class
