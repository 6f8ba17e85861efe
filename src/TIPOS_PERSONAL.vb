'''<summary>
''' No Metadoc Available
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TIPOS_PERSONAL"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class TIPOS_PERSONAL
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new TIPOS_PERSONAL object.
    '''</summary>
    '''<param name="iDTIPO">Initial value of the IDTIPO property.</param>
    Public Shared Function CreateTIPOS_PERSONAL(ByVal iDTIPO As Global.System.Int32) As TIPOS_PERSONAL
        ' Creates a detached instance with only IDTIPO set. The string properties stay Nothing,
        ' and both collections are created empty on first access.
        Dim type_personals As New TIPOS_PERSONAL()
        type_personals.IDTIPO = iDTIPO
        Return type_personals
    End Function
    
    #End Region
    
    #Region "Scalar Properties"
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDTIPO() As Global.System.Int32
        Get
            Return Me._IDTIPO
        End Get
        Set
            ' Re-assigning the same key skips the notifications. A changed key on a tracked entity
            ' throws in ReportPropertyChanging.
            If (Me._IDTIPO <> value) Then
                Me.ReportPropertyChanging("IDTIPO")
                Me._IDTIPO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDTIPO")
                Me.ReportPropertyChanged("IDTIPO")
            End If
        End Set
    End Property
    Private _IDTIPO As Global.System.Int32
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TIPO_PERSONAL() As Global.System.String
        Get
            Return Me._TIPO_PERSONAL
        End Get
        Set
            Me.ReportPropertyChanging("TIPO_PERSONAL")
            ' Nullable string: Nothing passes validation because the second argument is true.
            Me._TIPO_PERSONAL = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "TIPO_PERSONAL")
            Me.ReportPropertyChanged("TIPO_PERSONAL")
        End Set
    End Property
    Private _TIPO_PERSONAL As Global.System.String
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DESCRIPCION() As Global.System.String
        Get
            Return Me._DESCRIPCION
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCION")
            ' Changing is reported before the write so the tracker keeps the original text.
            ' Changed follows to flag the property modified.
            Me._DESCRIPCION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As Global.System.String
    
    #End Region
    
    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_26", "PERSONAS")>  _
    Public Property PERSONAS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of PERSONAS)
        Get
            ' Returns the collection for association Model.PERSONAS_FK_26. The relationship
            ' manager creates it when first requested, so callers can add to it without a null
            ' check.
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_26", "PERSONAS")
        End Get
        Set
            ' Nothing is ignored. Only a non-null collection replaces the initialised one.
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_26", "PERSONAS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK4", "VIDA_ADMINISTRATIVA")>  _
    Public Property VIDA_ADMINISTRATIVA() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of VIDA_ADMINISTRATIVA)
        Get
            ' Returns the collection for association Model.VIDA_ADMINISTRATIVA_FK4. It is
            ' independent of the PERSONAS collection above.
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK4", "VIDA_ADMINISTRATIVA")
        End Get
        Set
            ' As with PERSONAS, a Nothing value leaves the current collection in place.
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK4", "VIDA_ADMINISTRATIVA", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class
