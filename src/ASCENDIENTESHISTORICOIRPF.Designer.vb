Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.EntityClient
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' No Metadoc Comments
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="ASCENDIENTESHISTORICOIRPF")>
<Serializable>
<DataContractAttribute(IsReference:=True)>
Public Class ASCENDIENTESHISTORICOIRPF
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new ASCENDIENTESHISTORICOIRPF object.
    ''' </summary>
    ''' <param name="iDASCENDIENTESHISTORICOIRPF">Initial value of the IDASCENDIENTESHISTORICOIRPF property.</param>
    ''' <param name="mOVILIDADREDUCIDA">Initial value of the MOVILIDADREDUCIDA property.</param>
    Public Shared Function CreateASCENDIENTESHISTORICOIRPF(iDASCENDIENTESHISTORICOIRPF As Int32, mOVILIDADREDUCIDA As Boolean) As ASCENDIENTESHISTORICOIRPF
        Dim entity As New ASCENDIENTESHISTORICOIRPF()
        entity.IDASCENDIENTESHISTORICOIRPF = iDASCENDIENTESHISTORICOIRPF
        entity.MOVILIDADREDUCIDA = mOVILIDADREDUCIDA
        Return entity
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDASCENDIENTESHISTORICOIRPF As Int32
        Get
            Return _IDASCENDIENTESHISTORICOIRPF
        End Get
        Set(value As Int32)
            If _IDASCENDIENTESHISTORICOIRPF <> value Then
                ReportPropertyChanging("IDASCENDIENTESHISTORICOIRPF")
                _IDASCENDIENTESHISTORICOIRPF = StructuralObject.SetValidValue(value, "IDASCENDIENTESHISTORICOIRPF")
                ReportPropertyChanged("IDASCENDIENTESHISTORICOIRPF")
            End If
        End Set
    End Property
    Private _IDASCENDIENTESHISTORICOIRPF As Int32

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NOMBRE As String
        Get
            Return _NOMBRE
        End Get
        Set(value As String)
            ReportPropertyChanging("NOMBRE")
            _NOMBRE = StructuralObject.SetValidValue(value, True, "NOMBRE")
            ReportPropertyChanged("NOMBRE")
        End Set
    End Property
    Private _NOMBRE As String

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHANACIMIENTO As Nullable(Of DateTime)
        Get
            Return _FECHANACIMIENTO
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("FECHANACIMIENTO")
            _FECHANACIMIENTO = StructuralObject.SetValidValue(value, "FECHANACIMIENTO")
            ReportPropertyChanged("FECHANACIMIENTO")
        End Set
    End Property
    Private _FECHANACIMIENTO As Nullable(Of DateTime)

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CONVIVENCIA As Nullable(Of Int32)
        Get
            Return _CONVIVENCIA
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("CONVIVENCIA")
            _CONVIVENCIA = StructuralObject.SetValidValue(value, "CONVIVENCIA")
            ReportPropertyChanged("CONVIVENCIA")
        End Set
    End Property
    Private _CONVIVENCIA As Nullable(Of Int32)

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDDISCAPACIDAD As Nullable(Of Int32)
        Get
            Return _IDDISCAPACIDAD
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("IDDISCAPACIDAD")
            _IDDISCAPACIDAD = StructuralObject.SetValidValue(value, "IDDISCAPACIDAD")
            ReportPropertyChanged("IDDISCAPACIDAD")
        End Set
    End Property
    Private _IDDISCAPACIDAD As Nullable(Of Int32)

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property MOVILIDADREDUCIDA As Boolean
        Get
            Return _MOVILIDADREDUCIDA
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("MOVILIDADREDUCIDA")
            _MOVILIDADREDUCIDA = StructuralObject.SetValidValue(value, "MOVILIDADREDUCIDA")
            ReportPropertyChanged("MOVILIDADREDUCIDA")
        End Set
    End Property
    Private _MOVILIDADREDUCIDA As Boolean

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDHISTORICOIRPF As Nullable(Of Int32)
        Get
            Return _IDHISTORICOIRPF
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("IDHISTORICOIRPF")
            _IDHISTORICOIRPF = StructuralObject.SetValidValue(value, "IDHISTORICOIRPF")
            ReportPropertyChanged("IDHISTORICOIRPF")
        End Set
    End Property
    Private _IDHISTORICOIRPF As Nullable(Of Int32)

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "ASCENDIENTESHISTORICOIRP_FK_01", "ENUMERACIONES")>
    Public Property ENUMERACIONES As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ASCENDIENTESHISTORICOIRP_FK_01", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ASCENDIENTESHISTORICOIRP_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ENUMERACIONESReference As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ASCENDIENTESHISTORICOIRP_FK_01", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.ASCENDIENTESHISTORICOIRP_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "ASCENDIENTESHISTORICOIRP_FK_02", "HISTORICOIRPF")>
    Public Property HISTORICOIRPF As HISTORICOIRPF
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HISTORICOIRPF)("Model.ASCENDIENTESHISTORICOIRP_FK_02", "HISTORICOIRPF").Value
        End Get
        Set(value As HISTORICOIRPF)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HISTORICOIRPF)("Model.ASCENDIENTESHISTORICOIRP_FK_02", "HISTORICOIRPF").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property HISTORICOIRPFReference As EntityReference(Of HISTORICOIRPF)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HISTORICOIRPF)("Model.ASCENDIENTESHISTORICOIRP_FK_02", "HISTORICOIRPF")
        End Get
        Set(value As EntityReference(Of HISTORICOIRPF))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of HISTORICOIRPF)("Model.ASCENDIENTESHISTORICOIRP_FK_02", "HISTORICOIRPF", value)
            End If
        End Set
    End Property

#End Region

#Region "Compatibility"
    Public Property DISCAPACIDAD As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES
        End Get
        Set(value As ENUMERACIONES)
            Me.ENUMERACIONES = value
        End Set
    End Property
#End Region

End Class
