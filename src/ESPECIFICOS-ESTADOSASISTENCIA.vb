' Declares two change-tracked entity classes for the "Model" conceptual model, built on Entity
' Framework's EntityObject. Each scalar setter wraps the field write between
' ReportPropertyChanging and ReportPropertyChanged so the object context can snapshot the old
' value and mark the property modified. ESTADOSASISTENCIA also resolves two related entities
' through its RelationshipManager, by association name and target role, and exposes each both as
' the entity and as its EntityReference. The shared factory methods set only the key; every other
' property starts as Nothing until assigned.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True makes DataContract serialization write shared or circular object graphs by
''' reference instead of duplicating them; the DataMember attributes sit on the properties, so
''' deserialization goes through the setters below.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>  _
<System.Serializable()>  _
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="ESPECIFICOS")>  _
Public Class ESPECIFICOS
    Inherits EntityObject
    
    '''<summary>
    '''There are no comments for Property IDESPECIFICO in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property IDESPECIFICO() As Integer
        Get
            Return Me._IDESPECIFICO
        End Get
        Set
            ' The equality guard means writing an equal key raises no notifications at all, so an
            ' unchanged key is never reported as a change.
            If (Me._IDESPECIFICO <> Value) Then
                Me.ReportPropertyChanging("IDESPECIFICO")
                ' For a non-nullable Integer, SetValidValue passes the value through unchanged;
                ' the call keeps every setter on the same validate-then-store path.
                Me._IDESPECIFICO = StructuralObject.SetValidValue(Value, "IDESPECIFICO")
                Me.ReportPropertyChanged("IDESPECIFICO")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The default is 0 until the setter or the factory assigns a key.
    ''' </summary>
    Private _IDESPECIFICO As Integer
    
    '''<summary>
    '''There are no comments for Property IDRPTDES in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IDRPTDES() As System.Nullable(Of Integer)
        Get
            Return Me._IDRPTDES
        End Get
        Set
            ' Unlike the key setter there is no equality check here, so assigning the same value
            ' still raises both notifications and the tracker can treat the column as modified.
            Me.ReportPropertyChanging("IDRPTDES")
            ' Changing must run before this write because the tracker reads the old value at that
            ' point; writing the field first would lose the original value.
            Me._IDRPTDES = StructuralObject.SetValidValue(Value, "IDRPTDES")
            Me.ReportPropertyChanged("IDRPTDES")
        End Set
    End Property
    Private _IDRPTDES As System.Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property IMPORTE_M in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IMPORTE_M() As System.Nullable(Of Decimal)
        Get
            Return Me._IMPORTE_M
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTE_M")
            ' Nothing is accepted here because the attribute declares IsNullable true.
            Me._IMPORTE_M = StructuralObject.SetValidValue(Value, "IMPORTE_M")
            Me.ReportPropertyChanged("IMPORTE_M")
        End Set
    End Property
    Private _IMPORTE_M As System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property IMPORTE_EXTRAS in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IMPORTE_EXTRAS() As System.Nullable(Of Decimal)
        Get
            Return Me._IMPORTE_EXTRAS
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTE_EXTRAS")
            Me._IMPORTE_EXTRAS = StructuralObject.SetValidValue(Value, "IMPORTE_EXTRAS")
            Me.ReportPropertyChanged("IMPORTE_EXTRAS")
        End Set
    End Property
    Private _IMPORTE_EXTRAS As System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property IMPORTE_TOTAL in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IMPORTE_TOTAL() As System.Nullable(Of Decimal)
        Get
            Return Me._IMPORTE_TOTAL
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTE_TOTAL")
            ' IMPORTE_TOTAL is stored independently; nothing in this class derives it from
            ' IMPORTE_M or IMPORTE_EXTRAS, so any caller that changes those amounts must keep the
            ' total consistent itself.
            Me._IMPORTE_TOTAL = StructuralObject.SetValidValue(Value, "IMPORTE_TOTAL")
            Me.ReportPropertyChanged("IMPORTE_TOTAL")
        End Set
    End Property
    Private _IMPORTE_TOTAL As System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property IMPORTE_DEDICACION in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IMPORTE_DEDICACION() As System.Nullable(Of Decimal)
        Get
            Return Me._IMPORTE_DEDICACION
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTE_DEDICACION")
            ' Same notify-write-notify order as the other amounts; Decimal values pass through
            ' SetValidValue unchanged.
            Me._IMPORTE_DEDICACION = StructuralObject.SetValidValue(Value, "IMPORTE_DEDICACION")
            Me.ReportPropertyChanged("IMPORTE_DEDICACION")
        End Set
    End Property
    Private _IMPORTE_DEDICACION As System.Nullable(Of Decimal)
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new ESPECIFICOS object.
    '''</summary>
    '''<param name="iDESPECIFICO">Initial value of the IDESPECIFICO property.</param>
    Public Shared Function CreateESPECIFICOS(iDESPECIFICO As Integer) As ESPECIFICOS
        Dim esPECIFICOS As New ESPECIFICOS()
        esPECIFICOS.IDESPECIFICO = iDESPECIFICO
        Return esPECIFICOS
    End Function
    #End Region

End Class

''' <summary>
''' Holds one record with an optional user, timestamp and free-text fields, linked to one
''' ASISTENCIAS row through ESTADOSASISTENCIA_FK1 and one TIPOSESTADOSASISTENCIA row through
''' ESTADOSASISTENCIA_FK2.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>  _
<System.Serializable()>  _
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="ESTADOSASISTENCIA")>  _
Public Class ESTADOSASISTENCIA
    Inherits EntityObject
    
    '''<summary>
    '''There are no comments for Property IDESTADOASISTENCIA in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property IDESTADOASISTENCIA() As Integer
        Get
            Return Me._IDESTADOASISTENCIA
        End Get
        Set
            ' As in ESPECIFICOS, only a differing key raises notifications; a new instance starts
            ' at 0, so assigning 0 is a no-op.
            If (Me._IDESTADOASISTENCIA <> Value) Then
                Me.ReportPropertyChanging("IDESTADOASISTENCIA")
                Me._IDESTADOASISTENCIA = StructuralObject.SetValidValue(Value, "IDESTADOASISTENCIA")
                Me.ReportPropertyChanged("IDESTADOASISTENCIA")
            End If
        End Set
    End Property
    Private _IDESTADOASISTENCIA As Integer
    
    '''<summary>
    '''There are no comments for Property IDASISTENCIA in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IDASISTENCIA() As System.Nullable(Of Integer)
        Get
            Return Me._IDASISTENCIA
        End Get
        Set
            Me.ReportPropertyChanging("IDASISTENCIA")
            Me._IDASISTENCIA = StructuralObject.SetValidValue(Value, "IDASISTENCIA")
            Me.ReportPropertyChanged("IDASISTENCIA")
        End Set
    End Property
    Private _IDASISTENCIA As System.Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property FECHAHORA in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property FECHAHORA() As System.Nullable(Of Date)
        Get
            Return Me._FECHAHORA
        End Get
        Set
            Me.ReportPropertyChanging("FECHAHORA")
            ' A Date is stored as given; SetValidValue does not convert time zones or truncate
            ' precision.
            Me._FECHAHORA = StructuralObject.SetValidValue(Value, "FECHAHORA")
            Me.ReportPropertyChanged("FECHAHORA")
        End Set
    End Property
    Private _FECHAHORA As System.Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property IDESTADO in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IDESTADO() As System.Nullable(Of Integer)
        Get
            ' IDESTADO is a plain nullable column in this class; the TIPOSESTADOSASISTENCIA
            ' navigation below is resolved separately through the relationship manager, and this
            ' setter does not update it.
            Return Me._IDESTADO
        End Get
        Set
            Me.ReportPropertyChanging("IDESTADO")
            Me._IDESTADO = StructuralObject.SetValidValue(Value, "IDESTADO")
            Me.ReportPropertyChanged("IDESTADO")
        End Set
    End Property
    Private _IDESTADO As System.Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property USUARIO in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property USUARIO() As String
        Get
            Return Me._USUARIO
        End Get
        Set
            Me.ReportPropertyChanging("USUARIO")
            ' The True argument tells SetValidValue that Nothing is allowed; passing False would
            ' make a null string throw instead.
            Me._USUARIO = StructuralObject.SetValidValue(Value, true, "USUARIO")
            Me.ReportPropertyChanged("USUARIO")
        End Set
    End Property
    Private _USUARIO As String
    
    '''<summary>
    '''There are no comments for Property INFORMACIONANEXA in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property INFORMACIONANEXA() As String
        Get
            Return Me._INFORMACIONANEXA
        End Get
        Set
            Me.ReportPropertyChanging("INFORMACIONANEXA")
            ' Same nullable string rule as USUARIO; no length limit is checked here, so oversized
            ' text fails only when the store rejects it.
            Me._INFORMACIONANEXA = StructuralObject.SetValidValue(Value, true, "INFORMACIONANEXA")
            Me.ReportPropertyChanged("INFORMACIONANEXA")
        End Set
    End Property
    Private _INFORMACIONANEXA As String
    
    '''<summary>
    '''There are no comments for Property OBSERVACIONES in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property OBSERVACIONES() As String
        Get
            Return Me._OBSERVACIONES
        End Get
        Set
            Me.ReportPropertyChanging("OBSERVACIONES")
            ' OBSERVACIONES follows the same pattern, so an empty string and Nothing are stored as
            ' distinct values.
            Me._OBSERVACIONES = StructuralObject.SetValidValue(Value, true, "OBSERVACIONES")
            Me.ReportPropertyChanged("OBSERVACIONES")
        End Set
    End Property
    Private _OBSERVACIONES As String
    
    #Region "Navigation Properties"
    
    '''<summary>
    '''There are no comments for ASISTENCIAS in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ESTADOSASISTENCIA_FK1", "ASISTENCIAS")>  _
    Public Property ASISTENCIAS() As ASISTENCIAS
        Get
            ' Returns the Value of the EntityReference, which is Nothing when no related entity is
            ' set or it has not been loaded; the association and role strings must match the model
            ' exactly or the lookup fails at runtime.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ASISTENCIAS)("Model.ESTADOSASISTENCIA_FK1", "ASISTENCIAS").Value
        End Get
        Set
            ' Assigning through Value updates the relationship in the tracker, and assigning
            ' Nothing detaches the current related entity.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ASISTENCIAS)("Model.ESTADOSASISTENCIA_FK1", "ASISTENCIAS").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ASISTENCIAS in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ASISTENCIASReference() As EntityReference(Of ASISTENCIAS)
        Get
            ' Gives callers the EntityReference itself, for example to call Load or inspect
            ' IsLoaded, rather than just the related object.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ASISTENCIAS)("Model.ESTADOSASISTENCIA_FK1", "ASISTENCIAS")
        End Get
        Set
            ' A Nothing value is ignored, so the existing reference stays in place; only a real
            ' reference is wired in.
            If (Not (value) Is Nothing) Then
                ' InitializeRelatedReference attaches an externally created reference, such as one
                ' rebuilt by deserialization, to this entity's relationship manager.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ASISTENCIAS)("Model.ESTADOSASISTENCIA_FK1", "ASISTENCIAS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for TIPOSESTADOSASISTENCIA in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ESTADOSASISTENCIA_FK2", "TIPOSESTADOSASISTENCIA")>  _
    Public Property TIPOSESTADOSASISTENCIA() As TIPOSESTADOSASISTENCIA
        Get
            ' Same lookup as ASISTENCIAS but through ESTADOSASISTENCIA_FK2, returning Nothing when
            ' no type entity is present or loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSESTADOSASISTENCIA)("Model.ESTADOSASISTENCIA_FK2", "TIPOSESTADOSASISTENCIA").Value
        End Get
        Set
            ' Setting this changes the tracked relationship, and setting Nothing removes it.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSESTADOSASISTENCIA)("Model.ESTADOSASISTENCIA_FK2", "TIPOSESTADOSASISTENCIA").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for TIPOSESTADOSASISTENCIA in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property TIPOSESTADOSASISTENCIAReference() As EntityReference(Of TIPOSESTADOSASISTENCIA)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSESTADOSASISTENCIA)("Model.ESTADOSASISTENCIA_FK2", "TIPOSESTADOSASISTENCIA")
        End Get
        Set
            ' Nothing is skipped for the same reason as in ASISTENCIASReference, leaving the
            ' current reference untouched.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TIPOSESTADOSASISTENCIA)("Model.ESTADOSASISTENCIA_FK2", "TIPOSESTADOSASISTENCIA", value)
            End If
        End Set
    End Property
    #End Region
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new ESTADOSASISTENCIA object.
    '''</summary>
    '''<param name="iDESTADOASISTENCIA">Initial value of the IDESTADOASISTENCIA property.</param>
    Public Shared Function CreateESTADOSASISTENCIA(iDESTADOASISTENCIA As Integer) As ESTADOSASISTENCIA
        Dim esTADOSASISTENCIA As New ESTADOSASISTENCIA()
        ' The assignment goes through the guarded setter, so CreateESTADOSASISTENCIA(0) raises no
        ' notifications while CreateESTADOSASISTENCIA(7) raises one Changing and Changed pair; the
        ' optional columns and both navigations start empty.
        esTADOSASISTENCIA.IDESTADOASISTENCIA = iDESTADOASISTENCIA
        Return esTADOSASISTENCIA
    End Function
    #End Region

End Class
