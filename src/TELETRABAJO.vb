'''<summary>
''' No Metadoc Available
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TELETRABAJO"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class TELETRABAJO
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new TELETRABAJO object.
    '''</summary>
    '''<param name="iDTELETRABAJO">Initial value of the IDTELETRABAJO property.</param>
    '''<param name="lUNES">Initial value of the LUNES property.</param>
    '''<param name="mARTES">Initial value of the MARTES property.</param>
    '''<param name="mIERCOLES">Initial value of the MIERCOLES property.</param>
    '''<param name="jUEVES">Initial value of the JUEVES property.</param>
    '''<param name="vIERNES">Initial value of the VIERNES property.</param>
    Public Shared Function CreateTELETRABAJO(ByVal iDTELETRABAJO As Global.System.Int32, ByVal lUNES As Global.System.Boolean, ByVal mARTES As Global.System.Boolean, ByVal mIERCOLES As Global.System.Boolean, ByVal jUEVES As Global.System.Boolean, ByVal vIERNES As Global.System.Boolean) As TELETRABAJO
        ' Builds a detached instance and assigns only the properties the model marks as
        ' non-nullable, that is, the key and the five Boolean properties. IDPERSONA, FECHAINICIO
        ' and FECHAFIN stay Nothing, and the PERSONAS reference stays empty until the caller sets
        ' them.
        Dim telecommutings As New TELETRABAJO()
        ' The key setter reports a change only when the value differs from the field, which starts
        ' at 0. CreateTELETRABAJO(0, ...) therefore raises no key notifications, while
        ' CreateTELETRABAJO(7, ...) raises one Changing/Changed pair. Neither matters here,
        ' because the new object is not yet attached to a context.
        telecommutings.IDTELETRABAJO = iDTELETRABAJO
        ' The Boolean setters have no equality guard. Passing False still raises both
        ' notifications even though the field already holds False.
        telecommutings.LUNES = lUNES
        telecommutings.MARTES = mARTES
        telecommutings.MIERCOLES = mIERCOLES
        telecommutings.JUEVES = jUEVES
        telecommutings.VIERNES = vIERNES
        ' The returned object belongs to no context. It has to be added or attached before its
        ' values are saved as a row.
        Return telecommutings
    End Function
    
    #End Region
    
    #Region "Scalar Properties"
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDTELETRABAJO() As Global.System.Int32
        Get
            ' Returns the backing field directly. This value is the entity key, so once the object
            ' is attached it identifies the tracked row.
            Return Me._IDTELETRABAJO
        End Get
        Set
            ' The equality guard lets code assign the current key again without calling
            ' ReportPropertyChanging. On a tracked entity, that call throws for a key property,
            ' because keys cannot change once attached. Assigning a different key to a tracked
            ' object still throws at the next line.
            If (Me._IDTELETRABAJO <> value) Then
                ' Changing must run before the field is written so the change tracker can capture
                ' the original value. Changed runs afterwards to record the property as modified
                ' and raise PropertyChanged. Swapping the two calls would lose the original value.
                Me.ReportPropertyChanging("IDTELETRABAJO")
                ' For a non-nullable Int32, SetValidValue returns the value unchanged. The call
                ' keeps every property on the same validation path.
                Me._IDTELETRABAJO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDTELETRABAJO")
                Me.ReportPropertyChanged("IDTELETRABAJO")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Holds the key. It is 0 until assigned by the factory or the setter.
    ''' </summary>
    Private _IDTELETRABAJO As Global.System.Int32
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDPERSONA() As Global.System.Nullable(Of Global.System.Int32)
        Get
            ' Nothing here means the column holds no value for this row.
            Return Me._IDPERSONA
        End Get
        Set
            ' This setter has no equality guard. Assigning the value it already holds still raises
            ' both notifications and marks the property modified.
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    ''' <summary>
    ''' Nullable backing field, so it starts as Nothing on a new instance.
    ''' </summary>
    Private _IDPERSONA As Global.System.Nullable(Of Global.System.Int32)
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FECHAINICIO() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            ' Nothing when unset. The value is independent of FECHAFIN, since neither setter looks
            ' at the other date.
            Return Me._FECHAINICIO
        End Get
        Set
            ' Same order as every other setter: report Changing, write the field through
            ' SetValidValue, then report Changed.
            Me.ReportPropertyChanging("FECHAINICIO")
            Me._FECHAINICIO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FECHAINICIO")
            Me.ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property
    Private _FECHAINICIO As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FECHAFIN() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            ' Nothing when unset. The getter returns the stored value without adjustment.
            Return Me._FECHAFIN
        End Get
        Set
            Me.ReportPropertyChanging("FECHAFIN")
            ' For a Nullable(Of DateTime), SetValidValue stores the value as given, including
            ' Nothing.
            Me._FECHAFIN = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FECHAFIN")
            Me.ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
    Private _FECHAFIN As Global.System.Nullable(Of Global.System.DateTime)
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property LUNES() As Global.System.Boolean
        Get
            ' Non-nullable in the model, so there is never Nothing to handle. An instance made
            ' with New rather than the factory reads False here until assigned.
            Return Me._LUNES
        End Get
        Set
            Me.ReportPropertyChanging("LUNES")
            ' The field is written only between the two Report calls, so observers of
            ' PropertyChanging still see the old value.
            Me._LUNES = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "LUNES")
            Me.ReportPropertyChanged("LUNES")
        End Set
    End Property
    Private _LUNES As Global.System.Boolean
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MARTES() As Global.System.Boolean
        Get
            Return Me._MARTES
        End Get
        Set
            Me.ReportPropertyChanging("MARTES")
            ' Same pattern as LUNES. Each of the five Boolean properties is reported under its own
            ' name string, and that string must match the property name for change tracking to
            ' find it.
            Me._MARTES = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "MARTES")
            Me.ReportPropertyChanged("MARTES")
        End Set
    End Property
    Private _MARTES As Global.System.Boolean
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MIERCOLES() As Global.System.Boolean
        Get
            Return Me._MIERCOLES
        End Get
        Set
            Me.ReportPropertyChanging("MIERCOLES")
            Me._MIERCOLES = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "MIERCOLES")
            Me.ReportPropertyChanged("MIERCOLES")
        End Set
    End Property
    Private _MIERCOLES As Global.System.Boolean
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property JUEVES() As Global.System.Boolean
        Get
            Return Me._JUEVES
        End Get
        Set
            Me.ReportPropertyChanging("JUEVES")
            ' The name passed to SetValidValue is used only to identify the property if validation
            ' fails.
            Me._JUEVES = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "JUEVES")
            Me.ReportPropertyChanged("JUEVES")
        End Set
    End Property
    Private _JUEVES As Global.System.Boolean
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VIERNES() As Global.System.Boolean
        Get
            Return Me._VIERNES
        End Get
        Set
            Me.ReportPropertyChanging("VIERNES")
            Me._VIERNES = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "VIERNES")
            Me.ReportPropertyChanged("VIERNES")
        End Set
    End Property
    ''' <summary>
    ''' Defaults to False, like the other four Boolean fields.
    ''' </summary>
    Private _VIERNES As Global.System.Boolean
    
    #End Region
    
    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "TELETRABAJO_FK1", "PERSONAS")>  _
    Public Property PERSONAS() As PERSONAS
        Get
            ' Reads Value from the EntityReference of association Model.TELETRABAJO_FK1, role
            ' PERSONAS. It returns Nothing when the reference currently holds no related object,
            ' for example when it has not been loaded. The association and role strings must match
            ' the model and must stay identical to those in PERSONASReference.
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TELETRABAJO_FK1", "PERSONAS").Value
        End Get
        Set
            ' Assigning Value replaces the related PERSONAS through the relationship manager.
            ' Assigning Nothing removes the relationship.
            CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TELETRABAJO_FK1", "PERSONAS").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PERSONASReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of PERSONAS)
        Get
            ' Returns the EntityReference itself, which exposes loading and the related entity
            ' key. DataMember lets data-contract serialization carry it, and Browsable(false)
            ' keeps it out of designers.
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TELETRABAJO_FK1", "PERSONAS")
        End Get
        Set
            ' Nothing is ignored, so the existing reference stays in place.
            If (Not (value) Is Nothing) Then
                ' Passes a supplied reference, for example one produced during deserialization, to
                ' the relationship manager for this association.
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.TELETRABAJO_FK1", "PERSONAS", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class
