'''<summary>
''' No Metadoc Available
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TIPOAPTOSADMINISTRATIVOS"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class TIPOAPTOSADMINISTRATIVOS
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new TIPOAPTOSADMINISTRATIVOS object.
    '''</summary>
    '''<param name="iDTIPO">Initial value of the IDTIPO property.</param>
    '''<param name="aCTIVO">Initial value of the ACTIVO property.</param>
    Public Shared Function CreateTIPOAPTOSADMINISTRATIVOS(ByVal iDTIPO As Global.System.Int32, ByVal aCTIVO As Global.System.Boolean) As TIPOAPTOSADMINISTRATIVOS
        ' Both IDTIPO and ACTIVO are required here, because ACTIVO is a non-nullable Boolean in
        ' this entity. In TIPOACTOSADMINISTRATIVOS, ACTIVO is nullable and left out of the
        ' factory.
        Dim aptitudetypes As New TIPOAPTOSADMINISTRATIVOS()
        aptitudetypes.IDTIPO = iDTIPO
        ' Passing False still raises notifications, since this setter reports unconditionally.
        aptitudetypes.ACTIVO = aCTIVO
        Return aptitudetypes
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
            ' The guard keeps a same-value assignment from calling ReportPropertyChanging, which
            ' throws for a key property of a tracked entity.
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
    Public Property DESCRIPCION() As Global.System.String
        Get
            Return Me._DESCRIPCION
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCION")
            ' The true flag allows Nothing, mirroring IsNullable:=true on the attribute above.
            Me._DESCRIPCION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As Global.System.String
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ACTIVO() As Global.System.Boolean
        Get
            ' Never Nothing. An instance made with New rather than the factory reads False until
            ' assigned.
            Return Me._ACTIVO
        End Get
        Set
            Me.ReportPropertyChanging("ACTIVO")
            ' For a plain Boolean, SetValidValue returns the value unchanged.
            Me._ACTIVO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "ACTIVO")
            Me.ReportPropertyChanged("ACTIVO")
        End Set
    End Property
    Private _ACTIVO As Global.System.Boolean
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CORREO() As Global.System.String
        Get
            Return Me._CORREO
        End Get
        Set
            Me.ReportPropertyChanging("CORREO")
            ' Nullable string: Nothing is accepted and stored.
            Me._CORREO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "CORREO")
            Me.ReportPropertyChanged("CORREO")
        End Set
    End Property
    Private _CORREO As Global.System.String
    
    #End Region
    
    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "MOTIVOS_ADMINISTRATIVOS_FK1", "MOTIVOS_ADMINISTRATIVOS")>  _
    Public Property MOTIVOS_ADMINISTRATIVOS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of MOTIVOS_ADMINISTRATIVOS)
        Get
            ' Returns the EntityCollection for association Model.MOTIVOS_ADMINISTRATIVOS_FK1. The
            ' relationship manager creates it on first access, so the getter does not return
            ' Nothing. Its contents depend on what has been loaded or added.
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of MOTIVOS_ADMINISTRATIVOS)("Model.MOTIVOS_ADMINISTRATIVOS_FK1", "MOTIVOS_ADMINISTRATIVOS")
        End Get
        Set
            ' Nothing is ignored, which leaves the current collection untouched.
            If (Not (value) Is Nothing) Then
                ' Hands a supplied collection, such as one rebuilt by deserialization, to the
                ' relationship manager for this association and role.
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of MOTIVOS_ADMINISTRATIVOS)("Model.MOTIVOS_ADMINISTRATIVOS_FK1", "MOTIVOS_ADMINISTRATIVOS", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class
