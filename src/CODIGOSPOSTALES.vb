' Maps one row of the CODIGOSPOSTALES entity. A row holds an integer key, a required postal-code
' string, an optional municipality code and extra description, and a nullable date and id. Each
' scalar setter reports before and after the write to the inherited EntityObject tracking.
' SetValidValue enforces the nullability from the property's attribute. The MUNICIPIOS navigation
' property and its EntityReference reach the related row through the CODIGOSPOSTALES_FK_01
' relationship.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="CODIGOSPOSTALES"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class CODIGOSPOSTALES
    Inherits EntityObject
    
    Private _IDCODIGOPOSTAL As Integer
    Private _CODIGOPOSTAL As String
    Private _CODIGOMUNICIPIO As String
    Private _DESCRIPCIONADICIONAL As String
    Private _FECHAALTA As Nullable(Of Date)
    Private _IDALTA As Nullable(Of Integer)
    
    '''<summary>
    '''Create a new CODIGOSPOSTALES object.
    '''</summary>
    Public Shared Function CreateCODIGOSPOSTALES(ByVal iDCODIGOPOSTAL As Integer, ByVal cODIGOPOSTAL As String) As CODIGOSPOSTALES
        ' The factory sets only the key and the required string. The other four scalars start as
        ' Nothing.
        Dim entity As New CODIGOSPOSTALES()
        entity.IDCODIGOPOSTAL = iDCODIGOPOSTAL
        entity.CODIGOPOSTAL = cODIGOPOSTAL
        Return entity
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=true),  _
     DataMemberAttribute()>  _
    Public Property IDCODIGOPOSTAL() As Integer
        Get
            Return Me._IDCODIGOPOSTAL
        End Get
        Set
            ' Reassigning the same key raises no notification. Changing the key of an entity that
            ' a context tracks is rejected by ReportPropertyChanging.
            If (Me._IDCODIGOPOSTAL <> value) Then
                Me.ReportPropertyChanging("IDCODIGOPOSTAL")
                Me._IDCODIGOPOSTAL = StructuralObject.SetValidValue(value, "IDCODIGOPOSTAL")
                Me.ReportPropertyChanged("IDCODIGOPOSTAL")
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CODIGOPOSTAL() As String
        Get
            Return Me._CODIGOPOSTAL
        End Get
        Set
            Me.ReportPropertyChanging("CODIGOPOSTAL")
            ' Passing false makes Nothing invalid. For example, CreateCODIGOSPOSTALES(7, Nothing)
            ' sets the key and then throws a ConstraintException here, so no entity is returned.
            Me._CODIGOPOSTAL = StructuralObject.SetValidValue(value, false, "CODIGOPOSTAL")
            Me.ReportPropertyChanged("CODIGOPOSTAL")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CODIGOMUNICIPIO() As String
        Get
            Return Me._CODIGOMUNICIPIO
        End Get
        Set
            Me.ReportPropertyChanging("CODIGOMUNICIPIO")
            ' Passing true lets Nothing through, and DESCRIPCIONADICIONAL uses the same rule.
            Me._CODIGOMUNICIPIO = StructuralObject.SetValidValue(value, true, "CODIGOMUNICIPIO")
            Me.ReportPropertyChanged("CODIGOMUNICIPIO")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DESCRIPCIONADICIONAL() As String
        Get
            Return Me._DESCRIPCIONADICIONAL
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCIONADICIONAL")
            Me._DESCRIPCIONADICIONAL = StructuralObject.SetValidValue(value, true, "DESCRIPCIONADICIONAL")
            Me.ReportPropertyChanged("DESCRIPCIONADICIONAL")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAALTA() As Nullable(Of Date)
        Get
            Return Me._FECHAALTA
        End Get
        Set
            Me.ReportPropertyChanging("FECHAALTA")
            ' The Nullable(Of Date) overload keeps Nothing as Nothing, so an unset value stays
            ' distinct from any actual date.
            Me._FECHAALTA = StructuralObject.SetValidValue(value, "FECHAALTA")
            Me.ReportPropertyChanged("FECHAALTA")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDALTA() As Nullable(Of Integer)
        Get
            Return Me._IDALTA
        End Get
        Set
            Me.ReportPropertyChanging("IDALTA")
            ' No equality check is made, so every assignment is reported.
            Me._IDALTA = StructuralObject.SetValidValue(value, "IDALTA")
            Me.ReportPropertyChanged("IDALTA")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "CODIGOSPOSTALES_FK_01", "MUNICIPIOS")>  _
    Public Property MUNICIPIOS() As MUNICIPIOS
        Get
            ' Value is Nothing until a MUNICIPIOS entity is loaded or attached. The strings must
            ' match the navigation attribute above.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MUNICIPIOS)("Model.CODIGOSPOSTALES_FK_01", "MUNICIPIOS").Value
        End Get
        Set
            ' Assigning an entity links it, and assigning Nothing removes the link.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MUNICIPIOS)("Model.CODIGOSPOSTALES_FK_01", "MUNICIPIOS").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property MUNICIPIOSReference() As EntityReference(Of MUNICIPIOS)
        Get
            ' The EntityReference returned here offers Load and IsLoaded for explicit fetching of
            ' the related row.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MUNICIPIOS)("Model.CODIGOSPOSTALES_FK_01", "MUNICIPIOS")
        End Get
        Set
            ' A Nothing reference is ignored. Any other reference is adopted through
            ' InitializeRelatedReference, which restores the link after deserialization.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of MUNICIPIOS)("Model.CODIGOSPOSTALES_FK_01", "MUNICIPIOS", value)
            End If
        End Set
    End Property
End Class
