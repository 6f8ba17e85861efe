' Defines an Entity Framework ObjectContext entity for the "RETENCIONJUDICIAL" type in the "Model"
' namespace. It holds an integer key plus nullable scalars: two ids, a start and end date, two
' decimal balances and several text fields. Scalar setters route each store through
' ReportPropertyChanging, StructuralObject.SetValidValue and ReportPropertyChanged so the
' inherited EntityObject tracking records the edit. Related data is reached through the
' RelationshipManager by relationship and role name: one DEDUCCIONESRETENCIONESJUDICI collection
' and single PERSONAS and PLANTILLAS references, each reference also exposed as an
' EntityReference. These setters never copy between the IDPERSONA or IDPLANTILLA scalars and those
' references.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="RETENCIONJUDICIAL"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class RETENCIONJUDICIAL
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new RETENCIONJUDICIAL object.
    ''' </summary>
    ''' <param name="iDRETENCIONJUDICIAL">Initial value of the IDRETENCIONJUDICIAL property.</param>
    Public Shared Function CreateRETENCIONJUDICIAL(ByVal iDRETENCIONJUDICIAL As Integer) As RETENCIONJUDICIAL
        ' Only the key is required, and every other property starts as Nothing.
        ' CreateRETENCIONJUDICIAL(12) gives IDRETENCIONJUDICIAL 12 with no dates, balances,
        ' PERSONAS or PLANTILLAS.
        Dim entity As RETENCIONJUDICIAL = New RETENCIONJUDICIAL()
        entity.IDRETENCIONJUDICIAL = iDRETENCIONJUDICIAL
        Return entity
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' IDRETENCIONJUDICIAL is the only key member, is not nullable, and identifies the object in
    ''' the context.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDRETENCIONJUDICIAL() As Integer
        Get
            Return Me._IDRETENCIONJUDICIAL
        End Get
        Set
            ' Same-value assignments skip notification, so calling the factory with 0 reports
            ' nothing. Entity Framework refuses a reported key change on an entity already tracked
            ' as unchanged or modified.
            If (Me._IDRETENCIONJUDICIAL <> value) Then
                Me.ReportPropertyChanging("IDRETENCIONJUDICIAL")
                Me._IDRETENCIONJUDICIAL = StructuralObject.SetValidValue(value, "IDRETENCIONJUDICIAL")
                Me.ReportPropertyChanged("IDRETENCIONJUDICIAL")
            End If
        End Set
    End Property
    Private _IDRETENCIONJUDICIAL As Integer
    
    ''' <summary>
    ''' IDPERSONA is a plain nullable integer. Setting it neither loads nor changes the PERSONAS
    ''' reference in this class's code.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDPERSONA() As Nullable(Of Integer)
        Get
            Return Me._IDPERSONA
        End Get
        Set
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Nullable(Of Integer)
    
    ''' <summary>
    ''' FECHAINICIO and FECHAFIN are independent Nullable(Of Date) values. This class enforces no
    ''' ordering between them, and Nothing clears either one.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAINICIO() As Nullable(Of Date)
        Get
            Return Me._FECHAINICIO
        End Get
        Set
            Me.ReportPropertyChanging("FECHAINICIO")
            Me._FECHAINICIO = StructuralObject.SetValidValue(value, "FECHAINICIO")
            Me.ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property
    Private _FECHAINICIO As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAFIN() As Nullable(Of Date)
        Get
            Return Me._FECHAFIN
        End Get
        Set
            Me.ReportPropertyChanging("FECHAFIN")
            Me._FECHAFIN = StructuralObject.SetValidValue(value, "FECHAFIN")
            Me.ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
    Private _FECHAFIN As Nullable(Of Date)
    
    ''' <summary>
    ''' SALDOINICIO and SALDORESTANTE are separate nullable Decimal fields, and the setters never
    ''' derive one from the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SALDOINICIO() As Nullable(Of Decimal)
        Get
            Return Me._SALDOINICIO
        End Get
        Set
            ' Non-key setters report changing and changed even when the value is unchanged, so a
            ' same-value assignment still reaches the change tracker.
            Me.ReportPropertyChanging("SALDOINICIO")
            Me._SALDOINICIO = StructuralObject.SetValidValue(value, "SALDOINICIO")
            Me.ReportPropertyChanged("SALDOINICIO")
        End Set
    End Property
    Private _SALDOINICIO As Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SALDORESTANTE() As Nullable(Of Decimal)
        Get
            Return Me._SALDORESTANTE
        End Get
        Set
            Me.ReportPropertyChanging("SALDORESTANTE")
            Me._SALDORESTANTE = StructuralObject.SetValidValue(value, "SALDORESTANTE")
            Me.ReportPropertyChanged("SALDORESTANTE")
        End Set
    End Property
    Private _SALDORESTANTE As Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DESCRIPCION() As String
        Get
            Return Me._DESCRIPCION
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCION")
            ' True marks the column nullable, so Nothing and empty strings are both stored as
            ' given. The same holds for JUZGADO, IBAN and REFERENCIAFICHERO.
            Me._DESCRIPCION = StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property JUZGADO() As String
        Get
            Return Me._JUZGADO
        End Get
        Set
            Me.ReportPropertyChanging("JUZGADO")
            Me._JUZGADO = StructuralObject.SetValidValue(value, true, "JUZGADO")
            Me.ReportPropertyChanged("JUZGADO")
        End Set
    End Property
    Private _JUZGADO As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IBAN() As String
        Get
            Return Me._IBAN
        End Get
        Set
            Me.ReportPropertyChanging("IBAN")
            Me._IBAN = StructuralObject.SetValidValue(value, true, "IBAN")
            Me.ReportPropertyChanged("IBAN")
        End Set
    End Property
    Private _IBAN As String
    
    ''' <summary>
    ''' IDPLANTILLA is stored independently of the PLANTILLAS reference below. Assigning it does not
    ''' relate or load a PLANTILLAS entity here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDPLANTILLA() As Nullable(Of Integer)
        Get
            Return Me._IDPLANTILLA
        End Get
        Set
            Me.ReportPropertyChanging("IDPLANTILLA")
            Me._IDPLANTILLA = StructuralObject.SetValidValue(value, "IDPLANTILLA")
            Me.ReportPropertyChanged("IDPLANTILLA")
        End Set
    End Property
    Private _IDPLANTILLA As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property REFERENCIAFICHERO() As String
        Get
            Return Me._REFERENCIAFICHERO
        End Get
        Set
            Me.ReportPropertyChanging("REFERENCIAFICHERO")
            Me._REFERENCIAFICHERO = StructuralObject.SetValidValue(value, true, "REFERENCIAFICHERO")
            Me.ReportPropertyChanged("REFERENCIAFICHERO")
        End Set
    End Property
    Private _REFERENCIAFICHERO As String
    
    #End Region
    
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' This collection is bound to "Model.DEDUCCIONESRETENCIONESJU_FK_03" with role
    ''' "DEDUCCIONESRETENCIONESJUDICI". XmlIgnore and SoapIgnore keep the XML serializers off it.
    ''' DataMember keeps it in data contract output, where the class-level IsReference prevents
    ''' endless cycles.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "DEDUCCIONESRETENCIONESJU_FK_03", "DEDUCCIONESRETENCIONESJUDICI")>  _
    Public Property DEDUCCIONESRETENCIONESJUDICI() As EntityCollection(Of DEDUCCIONESRETENCIONESJUDICI)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DEDUCCIONESRETENCIONESJUDICI)("Model.DEDUCCIONESRETENCIONESJU_FK_03", "DEDUCCIONESRETENCIONESJUDICI")
        End Get
        Set
            ' Nothing is ignored, so a serializer that supplies no collection leaves the current
            ' one in place.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DEDUCCIONESRETENCIONESJUDICI)("Model.DEDUCCIONESRETENCIONESJU_FK_03", "DEDUCCIONESRETENCIONESJUDICI", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is a single-valued navigation to PERSONAS through "Model.RETENCIONJUDICIAL_FK_01". Both
    ''' accessors resolve the same EntityReference that PERSONASReference returns.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "RETENCIONJUDICIAL_FK_01", "PERSONAS")>  _
    Public Property PERSONAS() As PERSONAS
        Get
            ' Returns the reference's Value, which is Nothing when no PERSONAS is related or it
            ' has not been loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.RETENCIONJUDICIAL_FK_01", "PERSONAS").Value
        End Get
        Set
            ' Assigning Nothing removes the relationship, and assigning an entity replaces the
            ' current one. The change is held by the RelationshipManager, not by a field in this
            ' class.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.RETENCIONJUDICIAL_FK_01", "PERSONAS").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Exposes the EntityReference itself, so callers can Load it or read its EntityKey without
    ''' going through Value. Browsable(false) hides it from property grids.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.RETENCIONJUDICIAL_FK_01", "PERSONAS")
        End Get
        Set
            ' Nothing is ignored, as in the collection setter, so the existing reference stays.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.RETENCIONJUDICIAL_FK_01", "PERSONAS", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PLANTILLAS mirrors PERSONAS but uses "Model.RETENCIONJUDICIAL_FK_02". The getter, setter and
    ''' PLANTILLASReference must all use the same relationship and role strings, or they would
    ''' address different ends.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "RETENCIONJUDICIAL_FK_02", "PLANTILLAS")>  _
    Public Property PLANTILLAS() As PLANTILLAS
        Get
            ' Returns Nothing when no PLANTILLAS is related or the reference has not been loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PLANTILLAS)("Model.RETENCIONJUDICIAL_FK_02", "PLANTILLAS").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PLANTILLAS)("Model.RETENCIONJUDICIAL_FK_02", "PLANTILLAS").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' This gives direct access to the PLANTILLAS EntityReference for loading or key inspection
    ''' without reading its Value.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PLANTILLASReference() As EntityReference(Of PLANTILLAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PLANTILLAS)("Model.RETENCIONJUDICIAL_FK_02", "PLANTILLAS")
        End Get
        Set
            ' Only a non-Nothing reference is passed to InitializeRelatedReference, so
            ' deserializing a missing reference keeps the current one.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PLANTILLAS)("Model.RETENCIONJUDICIAL_FK_02", "PLANTILLAS", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class
