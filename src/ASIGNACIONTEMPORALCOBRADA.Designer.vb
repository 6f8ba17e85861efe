Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.EntityClient
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' No Metadoc Comments
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="ASIGNACIONTEMPORALCOBRADA")>
<Serializable>
<DataContractAttribute(IsReference:=True)>
Public Class ASIGNACIONTEMPORALCOBRADA
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new ASIGNACIONTEMPORALCOBRADA object.
    ''' </summary>
    ''' <param name="iDASIGNACIONTEMP">Initial value of the IDASIGNACIONTEMP property.</param>
    ''' <param name="iDPERSONA">Initial value of the IDPERSONA property.</param>
    Public Shared Function CreateASIGNACIONTEMPORALCOBRADA(iDASIGNACIONTEMP As Decimal, iDPERSONA As Int32) As ASIGNACIONTEMPORALCOBRADA
        Dim entity As New ASIGNACIONTEMPORALCOBRADA()
        entity.IDASIGNACIONTEMP = iDASIGNACIONTEMP
        entity.IDPERSONA = iDPERSONA
        Return entity
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDASIGNACIONTEMP As Decimal
        Get
            Return _IDASIGNACIONTEMP
        End Get
        Set(value As Decimal)
            If _IDASIGNACIONTEMP <> value Then
                ReportPropertyChanging("IDASIGNACIONTEMP")
                _IDASIGNACIONTEMP = StructuralObject.SetValidValue(value, "IDASIGNACIONTEMP")
                ReportPropertyChanged("IDASIGNACIONTEMP")
            End If
        End Set
    End Property
    Private _IDASIGNACIONTEMP As Decimal

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDPERSONA As Int32
        Get
            Return _IDPERSONA
        End Get
        Set(value As Int32)
            ReportPropertyChanging("IDPERSONA")
            _IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Int32

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DIASPAGADO As Nullable(Of Int32)
        Get
            Return _DIASPAGADO
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("DIASPAGADO")
            _DIASPAGADO = StructuralObject.SetValidValue(value, "DIASPAGADO")
            ReportPropertyChanged("DIASPAGADO")
        End Set
    End Property
    Private _DIASPAGADO As Nullable(Of Int32)

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IMPORTEPAGADO As Nullable(Of Decimal)
        Get
            Return _IMPORTEPAGADO
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("IMPORTEPAGADO")
            _IMPORTEPAGADO = StructuralObject.SetValidValue(value, "IMPORTEPAGADO")
            ReportPropertyChanged("IMPORTEPAGADO")
        End Set
    End Property
    Private _IMPORTEPAGADO As Nullable(Of Decimal)

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ANO As Nullable(Of Int32)
        Get
            Return _ANO
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("ANO")
            _ANO = StructuralObject.SetValidValue(value, "ANO")
            ReportPropertyChanged("ANO")
        End Set
    End Property
    Private _ANO As Nullable(Of Int32)

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MES As Nullable(Of Int32)
        Get
            Return _MES
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("MES")
            _MES = StructuralObject.SetValidValue(value, "MES")
            ReportPropertyChanged("MES")
        End Set
    End Property
    Private _MES As Nullable(Of Int32)

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "ASIGNACIONTEMPORALCOBRADA_FK1", "PERSONAS")>
    Public Property PERSONAS As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ASIGNACIONTEMPORALCOBRADA_FK1", "PERSONAS").Value
        End Get
        Set(value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ASIGNACIONTEMPORALCOBRADA_FK1", "PERSONAS").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Sin documentación adicional sobre esta propiedad en el documento de metadatos.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property PERSONASReference As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ASIGNACIONTEMPORALCOBRADA_FK1", "PERSONAS")
        End Get
        Set(value As EntityReference(Of PERSONAS))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.ASIGNACIONTEMPORALCOBRADA_FK1", "PERSONAS", value)
            End If
        End Set
    End Property

#End Region

End Class
