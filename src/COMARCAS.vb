' Maps one row of the COMARCAS entity, keyed by the string CODIGOCOMARCA, with a required province
' code and an optional name. Setters report changes to the inherited EntityObject tracking and
' validate strings against the declared nullability. The PROVINCIAS navigation property and its
' EntityReference link each row to its province through the COMARCAS_FK_01 relationship.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="COMARCAS"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class COMARCAS
    Inherits EntityObject
    
    Private _CODIGOCOMARCA As String
    Private _CODIGOPROVINCIA As String
    Private _NOMBRE As String
    
    '''<summary>
    '''Create a new COMARCAS object.
    '''</summary>
    Public Shared Function CreateCOMARCAS(ByVal cODIGOCOMARCA As String, ByVal cODIGOPROVINCIA As String) As COMARCAS
        ' Both required strings are parameters, and NOMBRE starts as Nothing. Passing Nothing for
        ' cODIGOPROVINCIA makes its setter throw a ConstraintException, so no entity is returned.
        Dim entity As New COMARCAS()
        entity.CODIGOCOMARCA = cODIGOCOMARCA
        entity.CODIGOPROVINCIA = cODIGOPROVINCIA
        Return entity
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=true),  _
     DataMemberAttribute()>  _
    Public Property CODIGOCOMARCA() As String
        Get
            Return Me._CODIGOCOMARCA
        End Get
        Set
            ' When the new key matches the stored one, the setter returns without notifying and
            ' without calling SetValidValue. On a fresh instance the stored key is Nothing, so
            ' assigning Nothing also takes this path and the key stays Nothing.
            If (Me._CODIGOCOMARCA <> value) Then
                Me.ReportPropertyChanging("CODIGOCOMARCA")
                Me._CODIGOCOMARCA = StructuralObject.SetValidValue(value, false, "CODIGOCOMARCA")
                Me.ReportPropertyChanged("CODIGOCOMARCA")
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CODIGOPROVINCIA() As String
        Get
            Return Me._CODIGOPROVINCIA
        End Get
        Set
            Me.ReportPropertyChanging("CODIGOPROVINCIA")
            ' Passing false makes Nothing invalid for the province code, and SetValidValue throws
            ' a ConstraintException for it.
            Me._CODIGOPROVINCIA = StructuralObject.SetValidValue(value, false, "CODIGOPROVINCIA")
            Me.ReportPropertyChanged("CODIGOPROVINCIA")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NOMBRE() As String
        Get
            Return Me._NOMBRE
        End Get
        Set
            Me.ReportPropertyChanging("NOMBRE")
            ' Passing true accepts Nothing for the name.
            Me._NOMBRE = StructuralObject.SetValidValue(value, true, "NOMBRE")
            Me.ReportPropertyChanged("NOMBRE")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "COMARCAS_FK_01", "PROVINCIAS")>  _
    Public Property PROVINCIAS() As PROVINCIAS
        Get
            ' Value is Nothing until a PROVINCIAS entity is loaded or attached for COMARCAS_FK_01.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PROVINCIAS)("Model.COMARCAS_FK_01", "PROVINCIAS").Value
        End Get
        Set
            ' Assigning an entity links it, and assigning Nothing removes the link.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PROVINCIAS)("Model.COMARCAS_FK_01", "PROVINCIAS").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PROVINCIASReference() As EntityReference(Of PROVINCIAS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PROVINCIAS)("Model.COMARCAS_FK_01", "PROVINCIAS")
        End Get
        Set
            ' A Nothing reference is ignored. Any other reference is adopted through
            ' InitializeRelatedReference, which restores the link after deserialization.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PROVINCIAS)("Model.COMARCAS_FK_01", "PROVINCIAS", value)
            End If
        End Set
    End Property
End Class
