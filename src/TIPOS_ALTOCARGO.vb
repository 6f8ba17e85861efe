'''<summary>
''' No Metadoc Available
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TIPOS_ALTOCARGO"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class TIPOS_ALTOCARGO
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new TIPOS_ALTOCARGO object.
    '''</summary>
    '''<param name="iDTIPO">Initial value of the IDTIPO property.</param>
    Public Shared Function CreateTIPOS_ALTOCARGO(ByVal iDTIPO As Global.System.Int32) As TIPOS_ALTOCARGO
        ' Only the key is required. TIPO_PERSONAL and DESCRIPCION start as Nothing.
        Dim high_charges_types As New TIPOS_ALTOCARGO()
        high_charges_types.IDTIPO = iDTIPO
        Return high_charges_types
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
            ' The equality check avoids ReportPropertyChanging for an unchanged key. That call
            ' throws for a key property once the entity is tracked.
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
            ' The true flag matches IsNullable:=true, so Nothing is stored instead of raising a
            ' ConstraintException.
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
            ' No equality guard on this setter: repeating the current text still marks DESCRIPCION
            ' modified.
            Me._DESCRIPCION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As Global.System.String
    
    #End Region
    
End Class
