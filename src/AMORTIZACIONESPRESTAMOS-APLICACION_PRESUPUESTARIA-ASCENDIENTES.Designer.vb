Option Strict On
Option Explicit On

Imports System
Imports System.Data.Entity.Core.EntityClient
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="AMORTIZACIONESPRESTAMOS")>
<Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Partial Public Class AMORTIZACIONESPRESTAMOS
    Inherits EntityObject
    ''' <summary>
    ''' Create a new AMORTIZACIONESPRESTAMOS object.
    ''' </summary>
    ''' <param name="iDAMORTIZACIONESPRESTAMOS">Initial value of the IDAMORTIZACIONESPRESTAMOS property.</param>
    ''' <param name="aMORTIZADO">Initial value of the AMORTIZADO property.</param>
    Public Shared Function CreateAMORTIZACIONESPRESTAMOS(ByVal iDAMORTIZACIONESPRESTAMOS As Global.System.Int32, ByVal aMORTIZADO As Global.System.Boolean) As AMORTIZACIONESPRESTAMOS
        Dim entidad As New AMORTIZACIONESPRESTAMOS()
        entidad.IDAMORTIZACIONESPRESTAMOS = iDAMORTIZACIONESPRESTAMOS
        entidad.AMORTIZADO = aMORTIZADO
        Return entidad
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDAMORTIZACIONESPRESTAMOS() As Global.System.Int32
        Get
            Return Me._IDAMORTIZACIONESPRESTAMOS
        End Get
        Set
            If (Me._IDAMORTIZACIONESPRESTAMOS <> value) Then
                Me.ReportPropertyChanging("IDAMORTIZACIONESPRESTAMOS")
                Me._IDAMORTIZACIONESPRESTAMOS = StructuralObject.SetValidValue(value, "IDAMORTIZACIONESPRESTAMOS")
                Me.ReportPropertyChanged("IDAMORTIZACIONESPRESTAMOS")
            End If
        End Set
    End Property
    Private _IDAMORTIZACIONESPRESTAMOS As Global.System.Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDPRESTAMO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDPRESTAMO
        End Get
        Set
            Me.ReportPropertyChanging("IDPRESTAMO")
            Me._IDPRESTAMO = StructuralObject.SetValidValue(value, "IDPRESTAMO")
            Me.ReportPropertyChanged("IDPRESTAMO")
        End Set
    End Property
    Private _IDPRESTAMO As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDNOMINAAMORTIZADO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDNOMINAAMORTIZADO
        End Get
        Set
            Me.ReportPropertyChanging("IDNOMINAAMORTIZADO")
            Me._IDNOMINAAMORTIZADO = StructuralObject.SetValidValue(value, "IDNOMINAAMORTIZADO")
            Me.ReportPropertyChanged("IDNOMINAAMORTIZADO")
        End Set
    End Property
    Private _IDNOMINAAMORTIZADO As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CANTIDADAMORTIZADA() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._CANTIDADAMORTIZADA
        End Get
        Set
            Me.ReportPropertyChanging("CANTIDADAMORTIZADA")
            Me._CANTIDADAMORTIZADA = StructuralObject.SetValidValue(value, "CANTIDADAMORTIZADA")
            Me.ReportPropertyChanged("CANTIDADAMORTIZADA")
        End Set
    End Property
    Private _CANTIDADAMORTIZADA As Global.System.Nullable(Of Global.System.Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SALDORESTANTE() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._SALDORESTANTE
        End Get
        Set
            Me.ReportPropertyChanging("SALDORESTANTE")
            Me._SALDORESTANTE = StructuralObject.SetValidValue(value, "SALDORESTANTE")
            Me.ReportPropertyChanged("SALDORESTANTE")
        End Set
    End Property
    Private _SALDORESTANTE As Global.System.Nullable(Of Global.System.Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property INTERESBANCOESPAÑA() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._INTERESBANCOESPAÑA
        End Get
        Set
            Me.ReportPropertyChanging("INTERESBANCOESPAÑA")
            Me._INTERESBANCOESPAÑA = StructuralObject.SetValidValue(value, "INTERESBANCOESPAÑA")
            Me.ReportPropertyChanged("INTERESBANCOESPAÑA")
        End Set
    End Property
    Private _INTERESBANCOESPAÑA As Global.System.Nullable(Of Global.System.Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IMPORTEPAGOESPECIE() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._IMPORTEPAGOESPECIE
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTEPAGOESPECIE")
            Me._IMPORTEPAGOESPECIE = StructuralObject.SetValidValue(value, "IMPORTEPAGOESPECIE")
            Me.ReportPropertyChanged("IMPORTEPAGOESPECIE")
        End Set
    End Property
    Private _IMPORTEPAGOESPECIE As Global.System.Nullable(Of Global.System.Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AMORTIZADO() As Global.System.Boolean
        Get
            Return Me._AMORTIZADO
        End Get
        Set
            Me.ReportPropertyChanging("AMORTIZADO")
            Me._AMORTIZADO = StructuralObject.SetValidValue(value, "AMORTIZADO")
            Me.ReportPropertyChanged("AMORTIZADO")
        End Set
    End Property
    Private _AMORTIZADO As Global.System.Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AÑO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._AÑO
        End Get
        Set
            Me.ReportPropertyChanging("AÑO")
            Me._AÑO = StructuralObject.SetValidValue(value, "AÑO")
            Me.ReportPropertyChanged("AÑO")
        End Set
    End Property
    Private _AÑO As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MES() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._MES
        End Get
        Set
            Me.ReportPropertyChanging("MES")
            Me._MES = StructuralObject.SetValidValue(value, "MES")
            Me.ReportPropertyChanged("MES")
        End Set
    End Property
    Private _MES As Global.System.Nullable(Of Global.System.Int32)

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "AMORTIZACIONESPRESTAMOS_FK_01", "PRESTAMOS")>  _
    Public Property PRESTAMOS() As PRESTAMOS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PRESTAMOS)("Model.AMORTIZACIONESPRESTAMOS_FK_01", "PRESTAMOS").Value
        End Get
        Set(ByVal value As PRESTAMOS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PRESTAMOS)("Model.AMORTIZACIONESPRESTAMOS_FK_01", "PRESTAMOS").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PRESTAMOSReference() As EntityReference(Of PRESTAMOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PRESTAMOS)("Model.AMORTIZACIONESPRESTAMOS_FK_01", "PRESTAMOS")
        End Get
        Set(ByVal value As EntityReference(Of PRESTAMOS))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PRESTAMOS)("Model.AMORTIZACIONESPRESTAMOS_FK_01", "PRESTAMOS", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "AMORTIZACIONESPRESTAMOS_FK_02", "NOMINAS")>  _
    Public Property NOMINAS() As NOMINAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.AMORTIZACIONESPRESTAMOS_FK_02", "NOMINAS").Value
        End Get
        Set(ByVal value As NOMINAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.AMORTIZACIONESPRESTAMOS_FK_02", "NOMINAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property NOMINASReference() As EntityReference(Of NOMINAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.AMORTIZACIONESPRESTAMOS_FK_02", "NOMINAS")
        End Get
        Set(ByVal value As EntityReference(Of NOMINAS))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINAS)("Model.AMORTIZACIONESPRESTAMOS_FK_02", "NOMINAS", value)
            End If
        End Set
    End Property

End Class

<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="APLICACION_PRESUPUESTARIA")>
<Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Partial Public Class APLICACION_PRESUPUESTARIA
    Inherits EntityObject
    ''' <summary>
    ''' Create a new APLICACION_PRESUPUESTARIA object.
    ''' </summary>
    ''' <param name="iDAPRESUP">Initial value of the IDAPRESUP property.</param>
    Public Shared Function CreateAPLICACION_PRESUPUESTARIA(ByVal iDAPRESUP As Global.System.Int32) As APLICACION_PRESUPUESTARIA
        Dim entidad As New APLICACION_PRESUPUESTARIA()
        entidad.IDAPRESUP = iDAPRESUP
        Return entidad
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDAPRESUP() As Global.System.Int32
        Get
            Return Me._IDAPRESUP
        End Get
        Set
            If (Me._IDAPRESUP <> value) Then
                Me.ReportPropertyChanging("IDAPRESUP")
                Me._IDAPRESUP = StructuralObject.SetValidValue(value, "IDAPRESUP")
                Me.ReportPropertyChanged("IDAPRESUP")
            End If
        End Set
    End Property
    Private _IDAPRESUP As Global.System.Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property APLICACION() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._APLICACION
        End Get
        Set
            Me.ReportPropertyChanging("APLICACION")
            Me._APLICACION = StructuralObject.SetValidValue(value, "APLICACION")
            Me.ReportPropertyChanged("APLICACION")
        End Set
    End Property
    Private _APLICACION As Global.System.Nullable(Of Global.System.Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DENOMINACION() As Global.System.String
        Get
            Return Me._DENOMINACION
        End Get
        Set
            Me.ReportPropertyChanging("DENOMINACION")
            Me._DENOMINACION = StructuralObject.SetValidValue(value, true, "DENOMINACION")
            Me.ReportPropertyChanged("DENOMINACION")
        End Set
    End Property
    Private _DENOMINACION As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CORRESPONDENCIA() As Global.System.String
        Get
            Return Me._CORRESPONDENCIA
        End Get
        Set
            Me.ReportPropertyChanging("CORRESPONDENCIA")
            Me._CORRESPONDENCIA = StructuralObject.SetValidValue(value, true, "CORRESPONDENCIA")
            Me.ReportPropertyChanged("CORRESPONDENCIA")
        End Set
    End Property
    Private _CORRESPONDENCIA As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ACTIVA() As Global.System.String
        Get
            Return Me._ACTIVA
        End Get
        Set
            Me.ReportPropertyChanging("ACTIVA")
            Me._ACTIVA = StructuralObject.SetValidValue(value, true, "ACTIVA")
            Me.ReportPropertyChanged("ACTIVA")
        End Set
    End Property
    Private _ACTIVA As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDGRUPO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDGRUPO
        End Get
        Set
            Me.ReportPropertyChanging("IDGRUPO")
            Me._IDGRUPO = StructuralObject.SetValidValue(value, "IDGRUPO")
            Me.ReportPropertyChanged("IDGRUPO")
        End Set
    End Property
    Private _IDGRUPO As Global.System.Nullable(Of Global.System.Int32)

End Class

<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="ASCENDIENTES")>
<Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Partial Public Class ASCENDIENTES
    Inherits EntityObject
    ''' <summary>
    ''' Create a new ASCENDIENTES object.
    ''' </summary>
    ''' <param name="iDASCENDIENTES">Initial value of the IDASCENDIENTES property.</param>
    ''' <param name="mOVILIDADREDUCIDA">Initial value of the MOVILIDADREDUCIDA property.</param>
    Public Shared Function CreateASCENDIENTES(ByVal iDASCENDIENTES As Global.System.Int32, ByVal mOVILIDADREDUCIDA As Global.System.Boolean) As ASCENDIENTES
        Dim entidad As New ASCENDIENTES()
        entidad.IDASCENDIENTES = iDASCENDIENTES
        entidad.MOVILIDADREDUCIDA = mOVILIDADREDUCIDA
        Return entidad
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDASCENDIENTES() As Global.System.Int32
        Get
            Return Me._IDASCENDIENTES
        End Get
        Set
            If (Me._IDASCENDIENTES <> value) Then
                Me.ReportPropertyChanging("IDASCENDIENTES")
                Me._IDASCENDIENTES = StructuralObject.SetValidValue(value, "IDASCENDIENTES")
                Me.ReportPropertyChanged("IDASCENDIENTES")
            End If
        End Set
    End Property
    Private _IDASCENDIENTES As Global.System.Int32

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
    Public Property NOMBRE() As Global.System.String
        Get
            Return Me._NOMBRE
        End Get
        Set
            Me.ReportPropertyChanging("NOMBRE")
            Me._NOMBRE = StructuralObject.SetValidValue(value, true, "NOMBRE")
            Me.ReportPropertyChanged("NOMBRE")
        End Set
    End Property
    Private _NOMBRE As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHANACIMIENTO() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHANACIMIENTO
        End Get
        Set
            Me.ReportPropertyChanging("FECHANACIMIENTO")
            Me._FECHANACIMIENTO = StructuralObject.SetValidValue(value, "FECHANACIMIENTO")
            Me.ReportPropertyChanged("FECHANACIMIENTO")
        End Set
    End Property
    Private _FECHANACIMIENTO As Global.System.Nullable(Of Global.System.DateTime)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CONVIVENCIA() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._CONVIVENCIA
        End Get
        Set
            Me.ReportPropertyChanging("CONVIVENCIA")
            Me._CONVIVENCIA = StructuralObject.SetValidValue(value, "CONVIVENCIA")
            Me.ReportPropertyChanged("CONVIVENCIA")
        End Set
    End Property
    Private _CONVIVENCIA As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDDISCAPACIDAD() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDDISCAPACIDAD
        End Get
        Set
            Me.ReportPropertyChanging("IDDISCAPACIDAD")
            Me._IDDISCAPACIDAD = StructuralObject.SetValidValue(value, "IDDISCAPACIDAD")
            Me.ReportPropertyChanged("IDDISCAPACIDAD")
        End Set
    End Property
    Private _IDDISCAPACIDAD As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property MOVILIDADREDUCIDA() As Global.System.Boolean
        Get
            Return Me._MOVILIDADREDUCIDA
        End Get
        Set
            Me.ReportPropertyChanging("MOVILIDADREDUCIDA")
            Me._MOVILIDADREDUCIDA = StructuralObject.SetValidValue(value, "MOVILIDADREDUCIDA")
            Me.ReportPropertyChanged("MOVILIDADREDUCIDA")
        End Set
    End Property
    Private _MOVILIDADREDUCIDA As Global.System.Boolean

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ASCENDIENTES_FK_01", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ASCENDIENTES_FK_01", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ASCENDIENTES_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ASCENDIENTES_FK_01", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.ASCENDIENTES_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ASCENDIENTES_FK_02", "PERSONAS")>  _
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ASCENDIENTES_FK_02", "PERSONAS").Value
        End Get
        Set(ByVal value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ASCENDIENTES_FK_02", "PERSONAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ASCENDIENTES_FK_02", "PERSONAS")
        End Get
        Set(ByVal value As EntityReference(Of PERSONAS))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.ASCENDIENTES_FK_02", "PERSONAS", value)
            End If
        End Set
    End Property

    Public Property DISCAPACIDAD() As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES
        End Get
        Set(ByVal value As ENUMERACIONES)
            Me.ENUMERACIONES = value
        End Set
    End Property

End Class
