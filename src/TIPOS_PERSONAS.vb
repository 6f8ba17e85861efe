'''<summary>
''' No Metadoc Available
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TIPOS_PERSONAS"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class TIPOS_PERSONAS
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new TIPOS_PERSONAS object.
    '''</summary>
    '''<param name="iDTIPO">Initial value of the IDTIPO property.</param>
    Public Shared Function CreateTIPOS_PERSONAS(ByVal iDTIPO As Global.System.Int32) As TIPOS_PERSONAS
        ' Only the key is passed. TIPO_PERSONAS and DESCRIPCION remain Nothing until assigned.
        Dim people_types As New TIPOS_PERSONAS()
        people_types.IDTIPO = iDTIPO
        Return people_types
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
            ' The guard means CreateTIPOS_PERSONAS(0) raises no key notifications, because the
            ' field already holds 0. It also prevents a same-value assignment from throwing on a
            ' tracked entity.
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
    Public Property TIPO_PERSONAS() As Global.System.String
        Get
            Return Me._TIPO_PERSONAS
        End Get
        Set
            Me.ReportPropertyChanging("TIPO_PERSONAS")
            ' Nothing is accepted because the nullable flag is true, as declared by
            ' IsNullable:=true.
            Me._TIPO_PERSONAS = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "TIPO_PERSONAS")
            Me.ReportPropertyChanged("TIPO_PERSONAS")
        End Set
    End Property
    Private _TIPO_PERSONAS As Global.System.String
    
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
            ' Reported without an equality check, so any assignment marks DESCRIPCION modified.
            Me._DESCRIPCION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As Global.System.String
    
    #End Region
    
End Class
