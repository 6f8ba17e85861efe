' Defines the HORARIOS entity for the Entity Framework object layer. It is a keyed row with two
' optional text columns and three one-to-many links, to EXCEPCIONESHORARIOS, HORARIOSPERSONAS and
' TURNOSTEMPORALES. The scalar setters wrap each store in ReportPropertyChanging and
' ReportPropertyChanged, so the inherited change tracker learns of edits. The navigation
' properties keep no fields and delegate to the relationship manager, which owns the related
' collections.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
''' <summary>
''' IsReference on the data contract makes the serializer write an object reached twice only once,
''' so graphs linked through the navigation collections serialize without endless recursion.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="HORARIOS")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class HORARIOS
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new HORARIOS object.
    '''</summary>
    '''<param name="iDHORARIO">Initial value of the IDHORARIO property.</param>
    Public Shared Function CreateHORARIOS(iDHORARIO As Int32) As HORARIOS
        ' Only the key is set, and DESCRIPCION and CODIGOANTIGUO stay Nothing. Because _IDHORARIO
        ' starts at 0, CreateHORARIOS(7) runs the setter body and reports a change, while
        ' CreateHORARIOS(0) skips it because the values already match.
        Dim nuevoHorario As HORARIOS = New HORARIOS()
        nuevoHorario.IDHORARIO = iDHORARIO
        Return nuevoHorario
    End Function

    #End Region

    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property IDHORARIO As Int32
        Get
            Return Me._IDHORARIO
        End Get
        Set(ByVal value As Int32)
            ' Unlike the other setters, the key setter reports only a real change, so reassigning
            ' the current key leaves the change tracker untouched. Entity Framework rejects key
            ' changes on an entity it already tracks.
            If (Me._IDHORARIO <> value) Then
                Me.ReportPropertyChanging("IDHORARIO")
                Me._IDHORARIO = StructuralObject.SetValidValue(value, "IDHORARIO")
                Me.ReportPropertyChanged("IDHORARIO")
            End If
        End Set
    End Property
    Private _IDHORARIO As Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property DESCRIPCION As String
        Get
            Return Me._DESCRIPCION
        End Get
        Set(ByVal value As String)
            ' There is no equality check here, so every assignment is reported, even one with the
            ' same text, and it can mark the entity modified.
            Me.ReportPropertyChanging("DESCRIPCION")
            ' The true argument allows Nothing, matching IsNullable:=true on the column. With
            ' false, a Nothing value would be rejected with an exception.
            Me._DESCRIPCION = StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property CODIGOANTIGUO As String
        Get
            Return Me._CODIGOANTIGUO
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CODIGOANTIGUO")
            Me._CODIGOANTIGUO = StructuralObject.SetValidValue(value, true, "CODIGOANTIGUO")
            Me.ReportPropertyChanged("CODIGOANTIGUO")
        End Set
    End Property
    Private _CODIGOANTIGUO As String

    #End Region

    #Region "Navigation Properties"
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep this collection out of XML and SOAP output, while DataMember
    ''' still carries it in data contract serialization.
    ''' </summary>
    <XmlIgnoreAttribute(),   _
     SoapIgnoreAttribute(),   _
     DataMemberAttribute(),   _
     EdmRelationshipNavigationPropertyAttribute("Model", "EXCEPCIONESHORARIOS_FK_01", "EXCEPCIONESHORARIOS")>  _
    Public Property EXCEPCIONESHORARIOS As EntityCollection(Of EXCEPCIONESHORARIOS)
        Get
            ' There is no backing field. The relationship manager returns the collection it keeps
            ' for role EXCEPCIONESHORARIOS of Model.EXCEPCIONESHORARIOS_FK_01, so every call sees
            ' the same tracked set.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of EXCEPCIONESHORARIOS)("Model.EXCEPCIONESHORARIOS_FK_01", "EXCEPCIONESHORARIOS")
        End Get
        Set(ByVal value As EntityCollection(Of EXCEPCIONESHORARIOS))
            ' Assigning Nothing is ignored rather than clearing the link. A real collection, such
            ' as one built by a deserializer, is attached through InitializeRelatedCollection.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of EXCEPCIONESHORARIOS)("Model.EXCEPCIONESHORARIOS_FK_01", "EXCEPCIONESHORARIOS", value)
            End If
        End Set
    End Property

    #End Region

    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),   _
     SoapIgnoreAttribute(),   _
     DataMemberAttribute(),   _
     EdmRelationshipNavigationPropertyAttribute("Model", "HORARIOSPERSONAS_FK_03", "HORARIOSPERSONAS")>  _
    Public Property HORARIOSPERSONAS As EntityCollection(Of HORARIOSPERSONAS)
        Get
            ' This follows the same pattern for Model.HORARIOSPERSONAS_FK_03. The relationship and
            ' role strings must match the model, or the lookup fails at run time.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HORARIOSPERSONAS)("Model.HORARIOSPERSONAS_FK_03", "HORARIOSPERSONAS")
        End Get
        Set(ByVal value As EntityCollection(Of HORARIOSPERSONAS))
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HORARIOSPERSONAS)("Model.HORARIOSPERSONAS_FK_03", "HORARIOSPERSONAS", value)
            End If
        End Set
    End Property

    #End Region

    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),   _
     SoapIgnoreAttribute(),   _
     DataMemberAttribute(),   _
     EdmRelationshipNavigationPropertyAttribute("Model", "TURNOSTEMPORALES_FK_02", "TURNOSTEMPORALES")>  _
    Public Property TURNOSTEMPORALES As EntityCollection(Of TURNOSTEMPORALES)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TURNOSTEMPORALES)("Model.TURNOSTEMPORALES_FK_02", "TURNOSTEMPORALES")
        End Get
        Set(ByVal value As EntityCollection(Of TURNOSTEMPORALES))
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TURNOSTEMPORALES)("Model.TURNOSTEMPORALES_FK_02", "TURNOSTEMPORALES", value)
            End If
        End Set
    End Property

    #End Region

End Class
