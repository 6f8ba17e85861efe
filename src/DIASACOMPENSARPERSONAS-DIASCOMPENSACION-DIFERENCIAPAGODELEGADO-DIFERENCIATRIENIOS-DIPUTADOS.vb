' Defines five Entity Framework entity classes on EntityObject, each mapping one entity type of
' the "Model" conceptual namespace to properties that ObjectContext change tracking can observe.
' Every scalar setter passes the value through StructuralObject.SetValidValue and wraps the field
' write between ReportPropertyChanging and ReportPropertyChanged, naming the property by a string
' that must match the property exactly. Navigation properties reach the related PERSONAS or
' HORASMES entity through the RelationshipManager, using relationship and role strings that must
' match their attributes. Each shared Create function returns a new detached instance with only
' its non-nullable properties set, and DIASCOMPENSACION adds TimeSpan views over decimal tick
' counts.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' DataContract(IsReference:=True) makes data contract serialization keep object identity, so an
''' instance reached through several references is written once and linked by reference.
''' Serializable allows binary serialization of the fields.
''' </summary>
<EdmEntityType(NamespaceName:="Model", Name:="DIASACOMPENSARPERSONAS"),Serializable(),DataContract(IsReference:=True)>  _
Public Class DIASACOMPENSARPERSONAS
    Inherits EntityObject
    
    ''' <summary>
    ''' Entity key. Because of the equality guard, assigning the current value does nothing, and
    ''' only a real change raises the notifications. Entity Framework rejects key changes on an
    ''' entity it tracks as unchanged or modified, so set the key before the entity is attached.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true,IsNullable:=false),DataMemberAttribute()> _
    Public Property IDDIAACOMPENSARPERSONA() As Integer
        Get
            Return Me._IDDIAACOMPENSARPERSONA
        End Get
        Set
            If (Me._IDDIAACOMPENSARPERSONA <> value) Then
                Me.ReportPropertyChanging("IDDIAACOMPENSARPERSONA")
                ' For a non-nullable Integer there is no Nothing to reject, so SetValidValue hands
                ' the value back as given.
                Me._IDDIAACOMPENSARPERSONA = StructuralObject.SetValidValue(value, "IDDIAACOMPENSARPERSONA")
                Me.ReportPropertyChanged("IDDIAACOMPENSARPERSONA")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Writing this field directly would skip both notifications and leave the change tracker
    ''' unaware of the new value.
    ''' </summary>
    Private _IDDIAACOMPENSARPERSONA As Integer
    
    ''' <summary>
    ''' Nullable person id. Unlike the key setter there is no equality guard, so every assignment
    ''' raises both notifications, even when it repeats the same value or Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property IDPERSONA() As Nullable(Of Integer)
        Get
            Return Me._IDPERSONA
        End Get
        Set
            ' The order matters. Changing lets the tracker capture the original value before the
            ' write, and Changed records the modification after it. Moving the write outside the
            ' pair or dropping either call leaves the tracked state out of step with the field.
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Nullable(Of Integer)
    
    ''' <summary>
    ''' The model marks this date as nullable, so Nothing is a valid value and the setter applies no
    ''' date-range check.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property FECHA() As Nullable(Of Date)
        Get
            Return Me._FECHA
        End Get
        Set
            Me.ReportPropertyChanging("FECHA")
            Me._FECHA = StructuralObject.SetValidValue(value, "FECHA")
            Me.ReportPropertyChanged("FECHA")
        End Set
    End Property
    Private _FECHA As Nullable(Of Date)
    
    ''' <summary>
    ''' Nothing in this class compares FECHACOMPENSACION with FECHA, so any order between the two
    ''' dates is not enforced here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property FECHACOMPENSACION() As Nullable(Of Date)
        Get
            Return Me._FECHACOMPENSACION
        End Get
        Set
            Me.ReportPropertyChanging("FECHACOMPENSACION")
            Me._FECHACOMPENSACION = StructuralObject.SetValidValue(value, "FECHACOMPENSACION")
            Me.ReportPropertyChanged("FECHACOMPENSACION")
        End Set
    End Property
    Private _FECHACOMPENSACION As Nullable(Of Date)
    
    ''' <summary>
    ''' The True argument is SetValidValue's isNullable flag. With False, assigning Nothing would
    ''' throw a ConstraintException. No length check happens here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property DESCRIPCION() As String
        Get
            Return Me._DESCRIPCION
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCION")
            Me._DESCRIPCION = StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String
    
    ''' <summary>
    ''' FECHALIMITEVALIDEZ is stored as given. This class never checks FECHA or FECHACOMPENSACION
    ''' against it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property FECHALIMITEVALIDEZ() As Nullable(Of Date)
        Get
            Return Me._FECHALIMITEVALIDEZ
        End Get
        Set
            Me.ReportPropertyChanging("FECHALIMITEVALIDEZ")
            Me._FECHALIMITEVALIDEZ = StructuralObject.SetValidValue(value, "FECHALIMITEVALIDEZ")
            Me.ReportPropertyChanged("FECHALIMITEVALIDEZ")
        End Set
    End Property
    Private _FECHALIMITEVALIDEZ As Nullable(Of Date)
    
    ''' <summary>
    ''' NUMERODIAS has no range check, so zero or negative counts are stored unchanged.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property NUMERODIAS() As Nullable(Of Integer)
        Get
            Return Me._NUMERODIAS
        End Get
        Set
            Me.ReportPropertyChanging("NUMERODIAS")
            Me._NUMERODIAS = StructuralObject.SetValidValue(value, "NUMERODIAS")
            Me.ReportPropertyChanged("NUMERODIAS")
        End Set
    End Property
    Private _NUMERODIAS As Nullable(Of Integer)
    
    ''' <summary>
    ''' The getter returns the Value of the EntityReference for the PERSONAS role of relationship
    ''' "Model.DIASACOMPENSARPERSONAS_FK1", which is Nothing while no related entity is attached or
    ''' loaded. XmlIgnore and SoapIgnore keep it out of XML and SOAP serialization, while DataMember
    ''' keeps it in data contract serialization.
    ''' </summary>
    <XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("Model", "DIASACOMPENSARPERSONAS_FK1", "PERSONAS")> _
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.DIASACOMPENSARPERSONAS_FK1", "PERSONAS").Value
        End Get
        Set
            ' Assigning Value adds or replaces the association, and assigning Nothing removes it.
            ' The relationship name and role must match the attribute above, or the lookup fails
            ' at run time.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.DIASACOMPENSARPERSONAS_FK1", "PERSONAS").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Exposes the EntityReference object itself. Browsable(False) hides it from designers, and
    ''' DataMember serializes it so the relationship can be restored after deserialization.
    ''' </summary>
    <BrowsableAttribute(false),DataMemberAttribute()> _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.DIASACOMPENSARPERSONAS_FK1", "PERSONAS")
        End Get
        Set
            ' A null value is ignored, leaving the current reference in place. Otherwise
            ' InitializeRelatedReference binds the given reference object to this entity under the
            ' same relationship and role.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.DIASACOMPENSARPERSONAS_FK1", "PERSONAS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' Create a new DIASACOMPENSARPERSONAS object.
    '''</summary>
    '''<param name="iDDIAACOMPENSARPERSONA">Initial value of the IDDIAACOMPENSARPERSONA property.</param>
    Public Shared Function CreateDIASACOMPENSARPERSONAS(ByVal iDDIAACOMPENSARPERSONA As Integer) As DIASACOMPENSARPERSONAS
        ' Builds a detached instance and sets only the key. For example,
        ' CreateDIASACOMPENSARPERSONAS(7) yields IDDIAACOMPENSARPERSONA = 7, with IDPERSONA, the
        ' three dates, DESCRIPCION and NUMERODIAS all Nothing and PERSONAS unset.
        Dim DIASACOMPENSARPERSONAS As DIASACOMPENSARPERSONAS = New DIASACOMPENSARPERSONAS()
        ' This goes through the property, so the equality guard applies. An argument of 0 equals
        ' the field's default, so the assignment is skipped and the key simply stays 0.
        DIASACOMPENSARPERSONAS.IDDIAACOMPENSARPERSONA = iDDIAACOMPENSARPERSONA
        Return DIASACOMPENSARPERSONAS
    End Function
End Class

''' <summary>
''' Both hour quantities are stored as decimal columns that hold TimeSpan tick counts. The two
''' unmapped TimeSpan properties at the end of the class convert in each direction.
''' </summary>
<EdmEntityType(NamespaceName:="Model", Name:="DIASCOMPENSACION"),Serializable(),DataContract(IsReference:=True)>  _
Public Class DIASCOMPENSACION
    Inherits EntityObject
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true,IsNullable:=false),DataMemberAttribute()> _
    Public Property IDDIACOMPENSACION() As Integer
        Get
            Return Me._IDDIACOMPENSACION
        End Get
        Set
            If (Me._IDDIACOMPENSACION <> value) Then
                Me.ReportPropertyChanging("IDDIACOMPENSACION")
                Me._IDDIACOMPENSACION = StructuralObject.SetValidValue(value, "IDDIACOMPENSACION")
                Me.ReportPropertyChanged("IDDIACOMPENSACION")
            End If
        End Set
    End Property
    Private _IDDIACOMPENSACION As Integer
    
    ''' <summary>
    ''' IDHORAMES is a nullable id held beside the HORASMES navigation property. Assigning Nothing
    ''' is accepted.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property IDHORAMES() As Nullable(Of Integer)
        Get
            Return Me._IDHORAMES
        End Get
        Set
            Me.ReportPropertyChanging("IDHORAMES")
            Me._IDHORAMES = StructuralObject.SetValidValue(value, "IDHORAMES")
            Me.ReportPropertyChanged("IDHORAMES")
        End Set
    End Property
    Private _IDHORAMES As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property FECHA() As Nullable(Of Date)
        Get
            Return Me._FECHA
        End Get
        Set
            Me.ReportPropertyChanging("FECHA")
            Me._FECHA = StructuralObject.SetValidValue(value, "FECHA")
            Me.ReportPropertyChanged("FECHA")
        End Set
    End Property
    Private _FECHA As Nullable(Of Date)
    
    ''' <summary>
    ''' The code reads this decimal as a count of TimeSpan ticks (100 nanoseconds each), not as
    ''' hours. Write it through NUMEROHORAS unless the caller already works in ticks.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property NUMEROHORAS_D() As Nullable(Of Decimal)
        Get
            Return Me._NUMEROHORAS_D
        End Get
        Set
            Me.ReportPropertyChanging("NUMEROHORAS_D")
            Me._NUMEROHORAS_D = StructuralObject.SetValidValue(value, "NUMEROHORAS_D")
            Me.ReportPropertyChanged("NUMEROHORAS_D")
        End Set
    End Property
    Private _NUMEROHORAS_D As Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property OBSERVACIONES() As String
        Get
            Return Me._OBSERVACIONES
        End Get
        Set
            Me.ReportPropertyChanging("OBSERVACIONES")
            ' The True isNullable flag lets OBSERVACIONES hold Nothing. Any text length is
            ' accepted by this setter.
            Me._OBSERVACIONES = StructuralObject.SetValidValue(value, true, "OBSERVACIONES")
            Me.ReportPropertyChanged("OBSERVACIONES")
        End Set
    End Property
    Private _OBSERVACIONES As String
    
    ''' <summary>
    ''' Uses the same tick encoding as NUMEROHORAS_D and is read and written by
    ''' HORASPARASALDOARECUPERAR.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property HORASPARASALDOARECUPERAR_D() As Nullable(Of Decimal)
        Get
            Return Me._HORASPARASALDOARECUPERAR_D
        End Get
        Set
            Me.ReportPropertyChanging("HORASPARASALDOARECUPERAR_D")
            Me._HORASPARASALDOARECUPERAR_D = StructuralObject.SetValidValue(value, "HORASPARASALDOARECUPERAR_D")
            Me.ReportPropertyChanged("HORASPARASALDOARECUPERAR_D")
        End Set
    End Property
    Private _HORASPARASALDOARECUPERAR_D As Nullable(Of Decimal)
    
    <XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("Model", "DIASCOMPENSACION_FK_01", "HORASMES")> _
    Public Property HORASMES() As HORASMES
        Get
            ' Returns the HORASMES entity for relationship "Model.DIASCOMPENSACION_FK_01", or
            ' Nothing when none is related or loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORASMES)("Model.DIASCOMPENSACION_FK_01", "HORASMES").Value
        End Get
        Set
            ' Assigning a HORASMES replaces the association, and assigning Nothing removes it.
            ' This setter does not change IDHORAMES.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORASMES)("Model.DIASCOMPENSACION_FK_01", "HORASMES").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),DataMemberAttribute()> _
    Public Property HORASMESReference() As EntityReference(Of HORASMES)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORASMES)("Model.DIASCOMPENSACION_FK_01", "HORASMES")
        End Get
        Set
            ' Nothing is ignored, so only a real EntityReference is bound to this entity through
            ' InitializeRelatedReference.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of HORASMES)("Model.DIASCOMPENSACION_FK_01", "HORASMES", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' Create a new DIASCOMPENSACION object.
    '''</summary>
    '''<param name="iDDIACOMPENSACION">Initial value of the IDDIACOMPENSACION property.</param>
    Public Shared Function CreateDIASCOMPENSACION(ByVal iDDIACOMPENSACION As Integer) As DIASCOMPENSACION
        ' Only the key is set, so NUMEROHORAS and HORASPARASALDOARECUPERAR read as Nothing until
        ' their decimal columns receive values.
        Dim DIASCOMPENSACION As DIASCOMPENSACION = New DIASCOMPENSACION()
        DIASCOMPENSACION.IDDIACOMPENSACION = iDDIACOMPENSACION
        Return DIASCOMPENSACION
    End Function
    ''' <summary>
    ''' TimeSpan view over NUMEROHORAS_D. It carries no Edm or DataMember attribute and has no
    ''' backing field, so mapping, serialization and change notifications all go through
    ''' NUMEROHORAS_D.
    ''' </summary>
    Public Property NUMEROHORAS() As Nullable(Of TimeSpan)
        Get
            If NUMEROHORAS_D.HasValue Then
                ' The decimal becomes Int64 ticks, so 36000000000 gives one hour. Convert.ToInt64
                ' rounds a fractional decimal to the nearest integer with ties to even (2.5
                ' becomes 2), and it throws OverflowException outside the Int64 range.
                Return New TimeSpan(Convert.ToInt64(NUMEROHORAS_D.Value))
            Else
                ' Returns an empty Nullable(Of TimeSpan) rather than TimeSpan.Zero, so "no hours
                ' recorded" stays distinct from zero hours.
                Return Nothing
            End If
        End Get
        Set(ByVal value As Nullable(Of TimeSpan))
            If value.HasValue Then
                ' Stores the exact tick count: 1.5 hours is 54000000000 ticks, saved as decimal
                ' 54000000000. The notifications raised name NUMEROHORAS_D, not NUMEROHORAS.
                NUMEROHORAS_D = New Nullable(Of Decimal)(New Decimal(value.Value.Ticks))
            Else
                ' Clearing the TimeSpan clears the decimal, so the getter then returns Nothing
                ' again.
                NUMEROHORAS_D = Nothing
            End If
        End Set
    End Property
    ''' <summary>
    ''' Works like NUMEROHORAS but over HORASPARASALDOARECUPERAR_D. Negative balances round-trip
    ''' because Decimal and Int64 are both signed: minus 30 minutes is stored as -18000000000.
    ''' </summary>
    Public Property HORASPARASALDOARECUPERAR() As Nullable(Of TimeSpan)
        Get
            If HORASPARASALDOARECUPERAR_D.HasValue Then
                ' The same rounding to even and the same OverflowException rules apply when the
                ' stored decimal is converted back to ticks.
                Return New TimeSpan(Convert.ToInt64(HORASPARASALDOARECUPERAR_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As Nullable(Of TimeSpan))
            If value.HasValue Then
                ' Ticks are always whole numbers, so a value written here reads back through the
                ' getter without rounding.
                HORASPARASALDOARECUPERAR_D = New Nullable(Of Decimal)(New Decimal(value.Value.Ticks))
            Else
                HORASPARASALDOARECUPERAR_D = Nothing
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds a date range and two decimal bases for one person. This class does not check that
''' FECHAINICIO comes before FECHAFIN.
''' </summary>
<EdmEntityType(NamespaceName:="Model", Name:="DIFERENCIAPAGODELEGADO"),Serializable(),DataContract(IsReference:=True)>  _
Public Class DIFERENCIAPAGODELEGADO
    Inherits EntityObject
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true,IsNullable:=false),DataMemberAttribute()> _
    Public Property IDDIFERENCIAPAGODELEGADO() As Integer
        Get
            Return Me._IDDIFERENCIAPAGODELEGADO
        End Get
        Set
            If (Me._IDDIFERENCIAPAGODELEGADO <> value) Then
                Me.ReportPropertyChanging("IDDIFERENCIAPAGODELEGADO")
                Me._IDDIFERENCIAPAGODELEGADO = StructuralObject.SetValidValue(value, "IDDIFERENCIAPAGODELEGADO")
                Me.ReportPropertyChanged("IDDIFERENCIAPAGODELEGADO")
            End If
        End Set
    End Property
    Private _IDDIFERENCIAPAGODELEGADO As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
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
    ''' The decimal is stored as assigned. This setter applies no rounding, scale or sign check.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property BASEDIARIASEGURIDADSOCIAL() As Nullable(Of Decimal)
        Get
            Return Me._BASEDIARIASEGURIDADSOCIAL
        End Get
        Set
            Me.ReportPropertyChanging("BASEDIARIASEGURIDADSOCIAL")
            Me._BASEDIARIASEGURIDADSOCIAL = StructuralObject.SetValidValue(value, "BASEDIARIASEGURIDADSOCIAL")
            Me.ReportPropertyChanged("BASEDIARIASEGURIDADSOCIAL")
        End Set
    End Property
    Private _BASEDIARIASEGURIDADSOCIAL As Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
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
    ''' BASEPAGODIRECTO follows the same rules as BASEDIARIASEGURIDADSOCIAL, and no relation between
    ''' the two amounts is computed here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property BASEPAGODIRECTO() As Nullable(Of Decimal)
        Get
            Return Me._BASEPAGODIRECTO
        End Get
        Set
            Me.ReportPropertyChanging("BASEPAGODIRECTO")
            Me._BASEPAGODIRECTO = StructuralObject.SetValidValue(value, "BASEPAGODIRECTO")
            Me.ReportPropertyChanged("BASEPAGODIRECTO")
        End Set
    End Property
    Private _BASEPAGODIRECTO As Nullable(Of Decimal)
    
    <XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("Model", "DIFERENCIAPAGODELEGADO_FK_01", "PERSONAS")> _
    Public Property PERSONAS() As PERSONAS
        Get
            ' Returns the PERSONAS entity for relationship "Model.DIFERENCIAPAGODELEGADO_FK_01",
            ' or Nothing when none is related or loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.DIFERENCIAPAGODELEGADO_FK_01", "PERSONAS").Value
        End Get
        Set
            ' This setter changes only the association. It does not write IDPERSONA.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.DIFERENCIAPAGODELEGADO_FK_01", "PERSONAS").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),DataMemberAttribute()> _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.DIFERENCIAPAGODELEGADO_FK_01", "PERSONAS")
        End Get
        Set
            ' Nothing is ignored. A real reference is bound to this entity under the
            ' "Model.DIFERENCIAPAGODELEGADO_FK_01" relationship.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.DIFERENCIAPAGODELEGADO_FK_01", "PERSONAS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' Create a new DIFERENCIAPAGODELEGADO object.
    '''</summary>
    '''<param name="iDDIFERENCIAPAGODELEGADO">Initial value of the IDDIFERENCIAPAGODELEGADO property.</param>
    Public Shared Function CreateDIFERENCIAPAGODELEGADO(ByVal iDDIFERENCIAPAGODELEGADO As Integer) As DIFERENCIAPAGODELEGADO
        ' Only the key is assigned. Both dates, both decimal bases and IDPERSONA stay Nothing.
        Dim DIFERENCIAPAGODELEGADO As DIFERENCIAPAGODELEGADO = New DIFERENCIAPAGODELEGADO()
        DIFERENCIAPAGODELEGADO.IDDIFERENCIAPAGODELEGADO = iDDIFERENCIAPAGODELEGADO
        Return DIFERENCIAPAGODELEGADO
    End Function
End Class

''' <summary>
''' Holds a count, a description, a type string and a pair of dates for one person, linked to
''' PERSONAS.
''' </summary>
<EdmEntityType(NamespaceName:="Model", Name:="DIFERENCIATRIENIOS"),Serializable(),DataContract(IsReference:=True)>  _
Public Class DIFERENCIATRIENIOS
    Inherits EntityObject
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true,IsNullable:=false),DataMemberAttribute()> _
    Public Property IDDIFERENCIASTRIENIOS() As Integer
        Get
            Return Me._IDDIFERENCIASTRIENIOS
        End Get
        Set
            If (Me._IDDIFERENCIASTRIENIOS <> value) Then
                Me.ReportPropertyChanging("IDDIFERENCIASTRIENIOS")
                Me._IDDIFERENCIASTRIENIOS = StructuralObject.SetValidValue(value, "IDDIFERENCIASTRIENIOS")
                Me.ReportPropertyChanged("IDDIFERENCIASTRIENIOS")
            End If
        End Set
    End Property
    Private _IDDIFERENCIASTRIENIOS As Integer
    
    ''' <summary>
    ''' NUMEROTRIENIOS is a nullable count with no range check, so zero or negative values pass
    ''' through.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property NUMEROTRIENIOS() As Nullable(Of Integer)
        Get
            Return Me._NUMEROTRIENIOS
        End Get
        Set
            Me.ReportPropertyChanging("NUMEROTRIENIOS")
            Me._NUMEROTRIENIOS = StructuralObject.SetValidValue(value, "NUMEROTRIENIOS")
            Me.ReportPropertyChanged("NUMEROTRIENIOS")
        End Set
    End Property
    Private _NUMEROTRIENIOS As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property DESCRIPCION() As String
        Get
            Return Me._DESCRIPCION
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCION")
            Me._DESCRIPCION = StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String
    
    ''' <summary>
    ''' TIPO accepts any string, including Nothing. No set of allowed values is enforced by this
    ''' setter.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property TIPO() As String
        Get
            Return Me._TIPO
        End Get
        Set
            Me.ReportPropertyChanging("TIPO")
            Me._TIPO = StructuralObject.SetValidValue(value, true, "TIPO")
            Me.ReportPropertyChanged("TIPO")
        End Set
    End Property
    Private _TIPO As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property FECHAALTA() As Nullable(Of Date)
        Get
            Return Me._FECHAALTA
        End Get
        Set
            Me.ReportPropertyChanging("FECHAALTA")
            Me._FECHAALTA = StructuralObject.SetValidValue(value, "FECHAALTA")
            Me.ReportPropertyChanged("FECHAALTA")
        End Set
    End Property
    Private _FECHAALTA As Nullable(Of Date)
    
    ''' <summary>
    ''' Nothing is a valid value for FECHABAJA, and no order against FECHAALTA is checked here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=true),DataMemberAttribute()> _
    Public Property FECHABAJA() As Nullable(Of Date)
        Get
            Return Me._FECHABAJA
        End Get
        Set
            Me.ReportPropertyChanging("FECHABAJA")
            Me._FECHABAJA = StructuralObject.SetValidValue(value, "FECHABAJA")
            Me.ReportPropertyChanged("FECHABAJA")
        End Set
    End Property
    Private _FECHABAJA As Nullable(Of Date)
    
    <XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("Model", "DIFERENCIATRIENIOS_FK_01", "PERSONAS")> _
    Public Property PERSONAS() As PERSONAS
        Get
            ' Returns the PERSONAS entity for relationship "Model.DIFERENCIATRIENIOS_FK_01", or
            ' Nothing when none is related or loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.DIFERENCIATRIENIOS_FK_01", "PERSONAS").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.DIFERENCIATRIENIOS_FK_01", "PERSONAS").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),DataMemberAttribute()> _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.DIFERENCIATRIENIOS_FK_01", "PERSONAS")
        End Get
        Set
            ' Nothing is ignored. Otherwise the given reference is bound under
            ' "Model.DIFERENCIATRIENIOS_FK_01".
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.DIFERENCIATRIENIOS_FK_01", "PERSONAS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' Create a new DIFERENCIATRIENIOS object.
    '''</summary>
    '''<param name="iDDIFERENCIASTRIENIOS">Initial value of the IDDIFERENCIASTRIENIOS property.</param>
    Public Shared Function CreateDIFERENCIATRIENIOS(ByVal iDDIFERENCIASTRIENIOS As Integer) As DIFERENCIATRIENIOS
        ' Only IDDIFERENCIASTRIENIOS is assigned, through the guarded key setter. Every other
        ' scalar starts as Nothing.
        Dim DIFERENCIATRIENIOS As DIFERENCIATRIENIOS = New DIFERENCIATRIENIOS()
        DIFERENCIATRIENIOS.IDDIFERENCIASTRIENIOS = iDDIFERENCIASTRIENIOS
        Return DIFERENCIATRIENIOS
    End Function
End Class

''' <summary>
''' DIPUTADOS is the only class here with a required non-key scalar, so its Create function takes
''' two arguments.
''' </summary>
<EdmEntityType(NamespaceName:="Model", Name:="DIPUTADOS"),Serializable(),DataContract(IsReference:=True)>  _
Public Class DIPUTADOS
    Inherits EntityObject
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true,IsNullable:=false),DataMemberAttribute()> _
    Public Property IDDIPUTADOS() As Integer
        Get
            Return Me._IDDIPUTADOS
        End Get
        Set
            If (Me._IDDIPUTADOS <> value) Then
                Me.ReportPropertyChanging("IDDIPUTADOS")
                Me._IDDIPUTADOS = StructuralObject.SetValidValue(value, "IDDIPUTADOS")
                Me.ReportPropertyChanged("IDDIPUTADOS")
            End If
        End Set
    End Property
    Private _IDDIPUTADOS As Integer
    
    ''' <summary>
    ''' IsNullable is False and the type is a plain Integer, so IDPERSONAS can never hold Nothing
    ''' and defaults to 0. It has no equality guard, so every assignment raises the notifications.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false,IsNullable:=false),DataMemberAttribute()> _
    Public Property IDPERSONAS() As Integer
        Get
            Return Me._IDPERSONAS
        End Get
        Set
            Me.ReportPropertyChanging("IDPERSONAS")
            Me._IDPERSONAS = StructuralObject.SetValidValue(value, "IDPERSONAS")
            Me.ReportPropertyChanged("IDPERSONAS")
        End Set
    End Property
    Private _IDPERSONAS As Integer
    
    <XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("Model", "DIPUTADOS_FK_01", "PERSONAS")> _
    Public Property PERSONAS() As PERSONAS
        Get
            ' Returns the PERSONAS entity for relationship "Model.DIPUTADOS_FK_01", or Nothing
            ' when none is related or loaded. It is read independently of IDPERSONAS.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.DIPUTADOS_FK_01", "PERSONAS").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.DIPUTADOS_FK_01", "PERSONAS").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),DataMemberAttribute()> _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.DIPUTADOS_FK_01", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' A non-null reference is bound to this entity under "Model.DIPUTADOS_FK_01".
                ' Nothing is ignored.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.DIPUTADOS_FK_01", "PERSONAS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' Create a new DIPUTADOS object.
    '''</summary>
    '''<param name="iDDIPUTADOS">Initial value of the IDDIPUTADOS property.</param>
    '''<param name="iDPERSONAS">Initial value of the IDPERSONAS property.</param>
    Public Shared Function CreateDIPUTADOS(ByVal iDDIPUTADOS As Integer, ByVal iDPERSONAS As Integer) As DIPUTADOS
        ' For example, CreateDIPUTADOS(3, 12) sets IDDIPUTADOS to 3 and IDPERSONAS to 12, and
        ' leaves the PERSONAS navigation unset.
        Dim DIPUTADOS As DIPUTADOS = New DIPUTADOS()
        DIPUTADOS.IDDIPUTADOS = iDDIPUTADOS
        ' Even when the argument is 0, this assignment raises notifications, because unlike the
        ' key setter the IDPERSONAS setter has no equality guard.
        DIPUTADOS.IDPERSONAS = iDPERSONAS
        Return DIPUTADOS
    End Function
End Class
