' Maps one row of the BANCOS entity: an integer key, a required code, an optional name and BIC,
' and a Boolean obsolete flag. Setters report each change to the tracking inherited from
' EntityObject. SetValidValue checks each value against the nullability declared in its attribute.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="BANCOS"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class BANCOS
    Inherits EntityObject
    
    Private _IDBANCO As Integer
    Private _CODIGO As String
    Private _NOMBRE As String
    Private _BIC As String
    Private _OBSOLETO As Boolean
    
    '''<summary>
    '''Create a new BANCOS object.
    '''</summary>
    Public Shared Function CreateBANCOS(ByVal iDBANCO As Integer, ByVal cODIGO As String, ByVal oBSOLETO As Boolean) As BANCOS
        ' The factory takes only the key, the required code and the flag. NOMBRE and BIC start as
        ' Nothing, which their nullable attributes allow.
        Dim entity As New BANCOS()
        entity.IDBANCO = iDBANCO
        entity.CODIGO = cODIGO
        entity.OBSOLETO = oBSOLETO
        Return entity
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=true),  _
     DataMemberAttribute()>  _
    Public Property IDBANCO() As Integer
        Get
            Return Me._IDBANCO
        End Get
        Set
            ' An equal value skips the notifications, so assigning the current key, including 0 on
            ' a fresh instance, does nothing.
            If (Me._IDBANCO <> value) Then
                Me.ReportPropertyChanging("IDBANCO")
                Me._IDBANCO = StructuralObject.SetValidValue(value, "IDBANCO")
                Me.ReportPropertyChanged("IDBANCO")
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CODIGO() As String
        Get
            Return Me._CODIGO
        End Get
        Set
            Me.ReportPropertyChanging("CODIGO")
            ' Passing false marks the string as required, and SetValidValue throws a
            ' ConstraintException for Nothing. So CreateBANCOS(5, Nothing, False) fails here,
            ' after IDBANCO has already been set, and never returns an entity.
            Me._CODIGO = StructuralObject.SetValidValue(value, false, "CODIGO")
            Me.ReportPropertyChanged("CODIGO")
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
            ' Passing true accepts Nothing for NOMBRE, and the BIC setter follows the same rule.
            Me._NOMBRE = StructuralObject.SetValidValue(value, true, "NOMBRE")
            Me.ReportPropertyChanged("NOMBRE")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property BIC() As String
        Get
            Return Me._BIC
        End Get
        Set
            Me.ReportPropertyChanging("BIC")
            Me._BIC = StructuralObject.SetValidValue(value, true, "BIC")
            Me.ReportPropertyChanged("BIC")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OBSOLETO() As Boolean
        Get
            Return Me._OBSOLETO
        End Get
        Set
            Me.ReportPropertyChanging("OBSOLETO")
            Me._OBSOLETO = StructuralObject.SetValidValue(value, "OBSOLETO")
            Me.ReportPropertyChanged("OBSOLETO")
        End Set
    End Property
End Class
