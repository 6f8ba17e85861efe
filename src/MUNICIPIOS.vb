' Maps one row of the Model.MUNICIPIOS entity onto an Entity Framework EntityObject. It has a
' string key, four nullable string columns and four navigation properties that resolve through the
' RelationshipManager instead of stored fields. Every scalar setter wraps the write in
' ReportPropertyChanging and ReportPropertyChanged, so an attached ObjectContext's change tracker
' sees both old and new values, and SetValidValue enforces the column's nullability before the
' field is stored. Related rows are reached by relationship-name strings, which must match the
' conceptual model exactly. The attributes let DataContract serialize the same instance with
' references preserved, while XML and SOAP serialization skip the relationships.
Option Strict Off
Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=true makes the DataContract serializer write object ids, so an object reached twice
''' in the graph is written once and referenced afterwards instead of being repeated or recursed
''' into.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="MUNICIPIOS"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class MUNICIPIOS
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new MUNICIPIOS object.
    '''</summary>
    '''<param name="cODIGOMUNICIPIO">Initial value of the CODIGOMUNICIPIO property.</param>
    Public Shared Function CreateMUNICIPIOS(cODIGOMUNICIPIO As String) As MUNICIPIOS
        ' Only the key is required by the model, so it is the only argument; the other columns
        ' stay Nothing until assigned.
        Dim entidad As New MUNICIPIOS()
        entidad.CODIGOMUNICIPIO = cODIGOMUNICIPIO
        Return entidad
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CODIGOMUNICIPIO() As String
        Get
            Return Me._CODIGOMUNICIPIO
        End Get
        Set
            ' The equality guard keeps re-assigning the current key from being reported as a
            ' change. VB string comparison treats Nothing and "" as equal, so on a fresh object
            ' both CreateMUNICIPIOS(Nothing) and CreateMUNICIPIOS("") skip the body and the field
            ' stays Nothing without any validation.
            If (Me._CODIGOMUNICIPIO <> Value) Then
                Me.ReportPropertyChanging("CODIGOMUNICIPIO")
                ' With isNullable false, SetValidValue throws on Nothing. For example, changing
                ' "X" to Nothing passes the guard and throws here, after ReportPropertyChanging
                ' has already run but before the field changes.
                Me._CODIGOMUNICIPIO = StructuralObject.SetValidValue(Value, false,"CODIGOMUNICIPIO")
                Me.ReportPropertyChanged("CODIGOMUNICIPIO")
            End If
        End Set
    End Property
    Private _CODIGOMUNICIPIO As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CODIGOCOMARCA() As String
        Get
            Return Me._CODIGOCOMARCA
        End Get
        Set
            ' Unlike the key, the nullable columns have no equality guard, so assigning the value
            ' already held still raises both notifications.
            Me.ReportPropertyChanging("CODIGOCOMARCA")
            ' Passing true lets Nothing through, matching IsNullable:=true on the attribute above.
            Me._CODIGOCOMARCA = StructuralObject.SetValidValue(Value, true,"CODIGOCOMARCA")
            Me.ReportPropertyChanged("CODIGOCOMARCA")
        End Set
    End Property
    Private _CODIGOCOMARCA As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CODIGOPROVINCIA() As String
        Get
            Return Me._CODIGOPROVINCIA
        End Get
        Set
            Me.ReportPropertyChanging("CODIGOPROVINCIA")
            Me._CODIGOPROVINCIA = StructuralObject.SetValidValue(Value, true,"CODIGOPROVINCIA")
            Me.ReportPropertyChanged("CODIGOPROVINCIA")
        End Set
    End Property
    Private _CODIGOPROVINCIA As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NOMBRE() As String
        Get
            Return Me._NOMBRE
        End Get
        Set
            Me.ReportPropertyChanging("NOMBRE")
            Me._NOMBRE = StructuralObject.SetValidValue(Value, true,"NOMBRE")
            Me.ReportPropertyChanged("NOMBRE")
        End Set
    End Property
    Private _NOMBRE As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DC() As String
        Get
            Return Me._DC
        End Get
        Set
            Me.ReportPropertyChanging("DC")
            Me._DC = StructuralObject.SetValidValue(Value, true,"DC")
            Me.ReportPropertyChanged("DC")
        End Set
    End Property
    Private _DC As String
    
    #End Region
    
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "CODIGOSPOSTALES_FK_01", "CODIGOSPOSTALES")>  _
    Public Property CODIGOSPOSTALES() As EntityCollection(Of CODIGOSPOSTALES)
        Get
            ' The relationship name is the namespace Model plus the name in the attribute, and the
            ' second argument is the target role. The collection is empty until related rows are
            ' loaded or added.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CODIGOSPOSTALES)("Model.CODIGOSPOSTALES_FK_01", "CODIGOSPOSTALES")
        End Get
        Set
            ' Assigning Nothing is ignored, so this setter can only hand a collection to
            ' InitializeRelatedCollection and can never detach one.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CODIGOSPOSTALES)("Model.CODIGOSPOSTALES_FK_01", "CODIGOSPOSTALES", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "MUNICIPIOS_FK_01", "PROVINCIAS")>  _
    Public Property PROVINCIAS() As PROVINCIAS
        Get
            ' Reads the Value of the same EntityReference that PROVINCIASReference exposes, so it
            ' returns Nothing while no province is loaded or set.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PROVINCIAS)("Model.MUNICIPIOS_FK_01", "PROVINCIAS").Value
        End Get
        Set
            ' Unlike the collection setters, Nothing is passed straight to the reference here,
            ' which clears the related province instead of being ignored.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PROVINCIAS)("Model.MUNICIPIOS_FK_01", "PROVINCIAS").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from design-time property grids. It exposes the EntityReference itself, so callers
    ''' can load it or inspect it without going through PROVINCIAS.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PROVINCIASReference() As EntityReference(Of PROVINCIAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PROVINCIAS)("Model.MUNICIPIOS_FK_01", "PROVINCIAS")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PROVINCIAS)("Model.MUNICIPIOS_FK_01", "PROVINCIAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PERSONAS and PERSONAS1 target the same entity type over two relationships, PERSONAS_FK_14
    ''' and PERSONAS_FK_17. They are separate sets, and a person can appear in either one or in
    ''' both.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_14", "PERSONAS")>  _
    Public Property PERSONAS() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_14", "PERSONAS")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_14", "PERSONAS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_17", "PERSONAS")>  _
    Public Property PERSONAS1() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_17", "PERSONAS")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_17", "PERSONAS", value)
            End If
        End Set
    End Property
    
    #End Region

End Class
