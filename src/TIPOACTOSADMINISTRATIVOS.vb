'''<summary>
''' No Metadoc Available
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TIPOACTOSADMINISTRATIVOS"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class TIPOACTOSADMINISTRATIVOS
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new TIPOACTOSADMINISTRATIVOS object.
    '''</summary>
    '''<param name="iDTIPO">Initial value of the IDTIPO property.</param>
    Public Shared Function CreateTIPOACTOSADMINISTRATIVOS(ByVal iDTIPO As Global.System.Int32) As TIPOACTOSADMINISTRATIVOS
        ' Only IDTIPO is required, because every other property here is nullable. DESCRIPCION,
        ' ACTIVO and CORREO start as Nothing.
        Dim administrativeacttypes As New TIPOACTOSADMINISTRATIVOS()
        ' When iDTIPO is 0 the key setter sees no change and raises no notifications. Any other
        ' value raises one pair, which is harmless on a detached object.
        administrativeacttypes.IDTIPO = iDTIPO
        Return administrativeacttypes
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
            ' Skipping unchanged values avoids ReportPropertyChanging on the key. On a tracked
            ' entity that call throws for key properties, so re-assigning the same IDTIPO does not
            ' throw.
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
            ' The true argument marks the string as nullable, matching IsNullable:=true, so
            ' Nothing is stored as is. With false, SetValidValue would throw a ConstraintException
            ' on Nothing.
            Me._DESCRIPCION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As Global.System.String
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ACTIVO() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            ' ACTIVO is a Nullable(Of Boolean) in this entity, so callers must handle three
            ' states: True, False and Nothing.
            Return Me._ACTIVO
        End Get
        Set
            Me.ReportPropertyChanging("ACTIVO")
            ' No equality guard: writing the same value still marks ACTIVO modified.
            Me._ACTIVO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "ACTIVO")
            Me.ReportPropertyChanged("ACTIVO")
        End Set
    End Property
    Private _ACTIVO As Global.System.Nullable(Of Global.System.Boolean)
    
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
            ' Same nullable-string path as DESCRIPCION. The stored text is not checked beyond the
            ' null rule.
            Me._CORREO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "CORREO")
            Me.ReportPropertyChanged("CORREO")
        End Set
    End Property
    Private _CORREO As Global.System.String
    
    #End Region
    
End Class
