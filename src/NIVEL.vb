' Represents the Model.NIVEL entity as an Entity Framework EntityObject. It has an integer key, a
' required Boolean, two nullable text columns, a nullable integer, a nullable flag, and seven
' collection navigations. Scalar setters report the change before and after writing the field so
' an attached context can track it, and they pass each value through SetValidValue; only the key
' setter compares first and skips unchanged values. Collections come from the RelationshipManager
' by relationship name and role, so those strings must stay in step with the model. Two target
' types are reached by two relationships each, giving pairs of collections that hold distinct
' sets.
Option Strict Off
Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=true lets DataContract serialization write shared or cyclic objects once and refer
''' to them by id afterwards.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="NIVEL"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class NIVEL
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new NIVEL object.
    '''</summary>
    '''<param name="iDNIVEL">Initial value of the IDNIVEL property.</param>
    '''<param name="aCTIVO">Initial value of the ACTIVO property.</param>
    Public Shared Function CreateNIVEL(iDNIVEL As Integer, aCTIVO As Boolean) As NIVEL
        ' IDNIVEL and ACTIVO are the two columns declared non-nullable, so the factory requires
        ' both; the nullable columns start as Nothing.
        Dim entidad As New NIVEL()
        ' An IDNIVEL of 0 equals the field's default, so the key setter's guard skips it and
        ' reports nothing; any other value, say 3, is reported and stored.
        entidad.IDNIVEL = iDNIVEL
        ' ACTIVO has no guard, so even False, which equals its default, raises both notifications.
        entidad.ACTIVO = aCTIVO
        Return entidad
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDNIVEL() As Integer
        Get
            Return Me._IDNIVEL
        End Get
        Set
            ' Skipping equal values avoids reporting a key change when the key is not actually
            ' changing.
            If (Me._IDNIVEL <> Value) Then
                Me.ReportPropertyChanging("IDNIVEL")
                ' An Integer can't hold Nothing, so this overload of SetValidValue takes no
                ' nullability flag.
                Me._IDNIVEL = StructuralObject.SetValidValue(Value,"IDNIVEL")
                Me.ReportPropertyChanged("IDNIVEL")
            End If
        End Set
    End Property
    Private _IDNIVEL As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NIVEL1() As String
        Get
            Return Me._NIVEL1
        End Get
        Set
            ' Non-key setters report unconditionally, so assigning an unchanged value still raises
            ' both notifications.
            Me.ReportPropertyChanging("NIVEL1")
            ' Passing true accepts Nothing, matching IsNullable:=true on the attribute.
            Me._NIVEL1 = StructuralObject.SetValidValue(Value, true,"NIVEL1")
            Me.ReportPropertyChanged("NIVEL1")
        End Set
    End Property
    Private _NIVEL1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DESCRIPCION() As String
        Get
            Return Me._DESCRIPCION
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCION")
            Me._DESCRIPCION = StructuralObject.SetValidValue(Value, true,"DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ACTIVO() As Boolean
        Get
            Return Me._ACTIVO
        End Get
        Set
            Me.ReportPropertyChanging("ACTIVO")
            ' ACTIVO is a plain Boolean, so False is a real stored setting and not an absent one.
            Me._ACTIVO = StructuralObject.SetValidValue(Value,"ACTIVO")
            Me.ReportPropertyChanged("ACTIVO")
        End Set
    End Property
    Private _ACTIVO As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IMPORTE_N() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IMPORTE_N
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTE_N")
            ' Because the type is Nullable(Of Integer), an unset IMPORTE_N is kept as Nothing and
            ' stays distinct from 0.
            Me._IMPORTE_N = StructuralObject.SetValidValue(Value,"IMPORTE_N")
            Me.ReportPropertyChanged("IMPORTE_N")
        End Set
    End Property
    Private _IMPORTE_N As Global.System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ALTO_CARGO() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._ALTO_CARGO
        End Get
        Set
            Me.ReportPropertyChanging("ALTO_CARGO")
            ' This flag is three-state: True, False or Nothing.
            Me._ALTO_CARGO = StructuralObject.SetValidValue(Value,"ALTO_CARGO")
            Me.ReportPropertyChanged("ALTO_CARGO")
        End Set
    End Property
    Private _ALTO_CARGO As Global.System.Nullable(Of Boolean)
    
    #End Region
    
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "COMPLEMENTONIVEL_FK1", "COMPLEMENTONIVEL")>  _
    Public Property COMPLEMENTONIVEL() As EntityCollection(Of COMPLEMENTONIVEL)
        Get
            ' The string is built from the namespace Model and the relationship name in the
            ' attribute above, plus the target role. If it stops matching the model, the error
            ' appears at runtime, not at compile time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of COMPLEMENTONIVEL)("Model.COMPLEMENTONIVEL_FK1", "COMPLEMENTONIVEL")
        End Get
        Set
            ' Nothing is ignored, so these collection setters can only initialize a collection and
            ' never clear one.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of COMPLEMENTONIVEL)("Model.COMPLEMENTONIVEL_FK1", "COMPLEMENTONIVEL", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "CONSOLIDACION_GRADO_FK1", "CONSOLIDACION_GRADO")>  _
    Public Property CONSOLIDACION_GRADO() As EntityCollection(Of CONSOLIDACION_GRADO)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CONSOLIDACION_GRADO)("Model.CONSOLIDACION_GRADO_FK1", "CONSOLIDACION_GRADO")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CONSOLIDACION_GRADO)("Model.CONSOLIDACION_GRADO_FK1", "CONSOLIDACION_GRADO", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PERSONAS uses PERSONAS_FK_23 and PERSONAS1 uses PERSONAS_FK_25. Both target the same type,
    ''' but they are separate relationships, so adding a person to one does not place it in the
    ''' other.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_23", "PERSONAS")>  _
    Public Property PERSONAS() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_23", "PERSONAS")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_23", "PERSONAS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_25", "PERSONAS")>  _
    Public Property PERSONAS1() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_25", "PERSONAS")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_25", "PERSONAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same pattern as the other collections, keyed on RPT_DESCRIP_FK_5 with the
    ''' RPT_DESCRIP role.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK_5", "RPT_DESCRIP")>  _
    Public Property RPT_DESCRIP() As EntityCollection(Of RPT_DESCRIP)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK_5", "RPT_DESCRIP")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK_5", "RPT_DESCRIP", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VIDA_ADMINISTRATIVA goes through VIDA_ADMINISTRATIVA_FK_3, with an underscore before the 3.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK_3", "VIDA_ADMINISTRATIVA")>  _
    Public Property VIDA_ADMINISTRATIVA() As EntityCollection(Of VIDA_ADMINISTRATIVA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_3", "VIDA_ADMINISTRATIVA")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_3", "VIDA_ADMINISTRATIVA", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VIDA_ADMINISTRATIVA1 goes through VIDA_ADMINISTRATIVA_FK2, a different relationship from the
    ''' _FK_3 one above. The two collections are therefore independent even though they hold the
    ''' same type.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK2", "VIDA_ADMINISTRATIVA")>  _
    Public Property VIDA_ADMINISTRATIVA1() As EntityCollection(Of VIDA_ADMINISTRATIVA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK2", "VIDA_ADMINISTRATIVA")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK2", "VIDA_ADMINISTRATIVA", value)
            End If
        End Set
    End Property
    
    #End Region

End Class
