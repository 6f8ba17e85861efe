Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>  _
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="GRUPO")>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class GRUPO
    Inherits EntityObject
    
    Public Shared Function CreateGRUPO(ByVal iDGRUPO As Integer, ByVal aCTIVO As Boolean) As GRUPO
        Dim nuevoGrupo As GRUPO = New GRUPO()
        nuevoGrupo.IDGRUPO = iDGRUPO
        nuevoGrupo.ACTIVO = aCTIVO
        Return nuevoGrupo
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property IDGRUPO() As Integer
        Get
            Return Me._IDGRUPO
        End Get
        Set
            If (Me._IDGRUPO <> value) Then
                Me.ReportPropertyChanging("IDGRUPO")
                Me._IDGRUPO = StructuralObject.SetValidValue(value, "IDGRUPO")
                Me.ReportPropertyChanged("IDGRUPO")
            End If
        End Set
    End Property
    Private _IDGRUPO As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property GRUPO1() As String
        Get
            Return Me._GRUPO1
        End Get
        Set
            Me.ReportPropertyChanging("GRUPO1")
            Me._GRUPO1 = StructuralObject.SetValidValue(value, true, "GRUPO1")
            Me.ReportPropertyChanged("GRUPO1")
        End Set
    End Property
    Private _GRUPO1 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ACTIVO() As Boolean
        Get
            Return Me._ACTIVO
        End Get
        Set
            Me.ReportPropertyChanging("ACTIVO")
            Me._ACTIVO = StructuralObject.SetValidValue(value, "ACTIVO")
            Me.ReportPropertyChanged("ACTIVO")
        End Set
    End Property
    Private _ACTIVO As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IMPORTE_G() As Nullable(Of Integer)
        Get
            Return Me._IMPORTE_G
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTE_G")
            Me._IMPORTE_G = StructuralObject.SetValidValue(value, "IMPORTE_G")
            Me.ReportPropertyChanged("IMPORTE_G")
        End Set
    End Property
    Private _IMPORTE_G As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IMPORTE_TRI_TOA() As Nullable(Of Integer)
        Get
            Return Me._IMPORTE_TRI_TOA
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTE_TRI_TOA")
            Me._IMPORTE_TRI_TOA = StructuralObject.SetValidValue(value, "IMPORTE_TRI_TOA")
            Me.ReportPropertyChanged("IMPORTE_TRI_TOA")
        End Set
    End Property
    Private _IMPORTE_TRI_TOA As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IMPORTE_TRI_TC() As Nullable(Of Integer)
        Get
            Return Me._IMPORTE_TRI_TC
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTE_TRI_TC")
            Me._IMPORTE_TRI_TC = StructuralObject.SetValidValue(value, "IMPORTE_TRI_TC")
            Me.ReportPropertyChanged("IMPORTE_TRI_TC")
        End Set
    End Property
    Private _IMPORTE_TRI_TC As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IMPORTE_TRI_TCE() As Nullable(Of Integer)
        Get
            Return Me._IMPORTE_TRI_TCE
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTE_TRI_TCE")
            Me._IMPORTE_TRI_TCE = StructuralObject.SetValidValue(value, "IMPORTE_TRI_TCE")
            Me.ReportPropertyChanged("IMPORTE_TRI_TCE")
        End Set
    End Property
    Private _IMPORTE_TRI_TCE As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IMPORTE_G_EXTRAS() As Nullable(Of Integer)
        Get
            Return Me._IMPORTE_G_EXTRAS
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTE_G_EXTRAS")
            Me._IMPORTE_G_EXTRAS = StructuralObject.SetValidValue(value, "IMPORTE_G_EXTRAS")
            Me.ReportPropertyChanged("IMPORTE_G_EXTRAS")
        End Set
    End Property
    Private _IMPORTE_G_EXTRAS As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IMPORTE_TRI_TOAE() As Nullable(Of Integer)
        Get
            Return Me._IMPORTE_TRI_TOAE
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTE_TRI_TOAE")
            Me._IMPORTE_TRI_TOAE = StructuralObject.SetValidValue(value, "IMPORTE_TRI_TOAE")
            Me.ReportPropertyChanged("IMPORTE_TRI_TOAE")
        End Set
    End Property
    Private _IMPORTE_TRI_TOAE As Nullable(Of Integer)

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "COMPLEMENTOSCARRERA_FK2", "COMPLEMENTOSCARRERA")>  _
    Public Property COMPLEMENTOSCARRERA() As EntityCollection(Of COMPLEMENTOSCARRERA)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of COMPLEMENTOSCARRERA)("Model.COMPLEMENTOSCARRERA_FK2", "COMPLEMENTOSCARRERA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of COMPLEMENTOSCARRERA)("Model.COMPLEMENTOSCARRERA_FK2", "COMPLEMENTOSCARRERA", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "CUERPO_FK1", "CUERPO")>  _
    Public Property CUERPO() As EntityCollection(Of CUERPO)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CUERPO)("Model.CUERPO_FK1", "CUERPO")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CUERPO)("Model.CUERPO_FK1", "CUERPO", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK_3", "RPT_DESCRIP")>  _
    Public Property RPT_DESCRIP() As EntityCollection(Of RPT_DESCRIP)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK_3", "RPT_DESCRIP")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK_3", "RPT_DESCRIP", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK1", "RPT_DESCRIP")>  _
    Public Property RPT_DESCRIP1() As EntityCollection(Of RPT_DESCRIP)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK1", "RPT_DESCRIP")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK1", "RPT_DESCRIP", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "TRIENIOS_FK1", "TRIENIOS")>  _
    Public Property TRIENIOS() As EntityCollection(Of TRIENIOS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TRIENIOS)("Model.TRIENIOS_FK1", "TRIENIOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TRIENIOS)("Model.TRIENIOS_FK1", "TRIENIOS", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK_5", "VIDA_ADMINISTRATIVA")>  _
    Public Property VIDA_ADMINISTRATIVA() As EntityCollection(Of VIDA_ADMINISTRATIVA)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_5", "VIDA_ADMINISTRATIVA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_5", "VIDA_ADMINISTRATIVA", value)
            End If
        End Set
    End Property

End Class

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="GRUPO_ALTOCARGO"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class GRUPO_ALTOCARGO
    Inherits EntityObject
    
    '''<summary>
    '''Create a new GRUPO_ALTOCARGO object.
    '''</summary>
    '''<param name="iDGRUPO">Initial value of the IDGRUPO property.</param>
    Public Shared Function CreateGRUPO_ALTOCARGO(ByVal iDGRUPO As Integer) As GRUPO_ALTOCARGO
        Dim nuevoGrupoAltoCargo As GRUPO_ALTOCARGO = New GRUPO_ALTOCARGO()
        nuevoGrupoAltoCargo.IDGRUPO = iDGRUPO
        Return nuevoGrupoAltoCargo
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDGRUPO() As Integer
        Get
            Return Me._IDGRUPO
        End Get
        Set
            If (Me._IDGRUPO <> value) Then
                Me.ReportPropertyChanging("IDGRUPO")
                Me._IDGRUPO = StructuralObject.SetValidValue(value, "IDGRUPO")
                Me.ReportPropertyChanged("IDGRUPO")
            End If
        End Set
    End Property
    Private _IDGRUPO As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property GRUPO() As String
        Get
            Return Me._GRUPO
        End Get
        Set
            Me.ReportPropertyChanging("GRUPO")
            Me._GRUPO = StructuralObject.SetValidValue(value, true, "GRUPO")
            Me.ReportPropertyChanged("GRUPO")
        End Set
    End Property
    Private _GRUPO As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ACTIVO() As String
        Get
            Return Me._ACTIVO
        End Get
        Set
            Me.ReportPropertyChanging("ACTIVO")
            Me._ACTIVO = StructuralObject.SetValidValue(value, true, "ACTIVO")
            Me.ReportPropertyChanged("ACTIVO")
        End Set
    End Property
    Private _ACTIVO As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IMPORTE_G() As Nullable(Of Decimal)
        Get
            Return Me._IMPORTE_G
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTE_G")
            Me._IMPORTE_G = StructuralObject.SetValidValue(value, "IMPORTE_G")
            Me.ReportPropertyChanged("IMPORTE_G")
        End Set
    End Property
    Private _IMPORTE_G As Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IMPORTE_TRI_TOA() As Nullable(Of Decimal)
        Get
            Return Me._IMPORTE_TRI_TOA
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTE_TRI_TOA")
            Me._IMPORTE_TRI_TOA = StructuralObject.SetValidValue(value, "IMPORTE_TRI_TOA")
            Me.ReportPropertyChanged("IMPORTE_TRI_TOA")
        End Set
    End Property
    Private _IMPORTE_TRI_TOA As Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IMPORTE_G_EXTRAS() As Nullable(Of Decimal)
        Get
            Return Me._IMPORTE_G_EXTRAS
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTE_G_EXTRAS")
            Me._IMPORTE_G_EXTRAS = StructuralObject.SetValidValue(value, "IMPORTE_G_EXTRAS")
            Me.ReportPropertyChanged("IMPORTE_G_EXTRAS")
        End Set
    End Property
    Private _IMPORTE_G_EXTRAS As Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IMPORTE_TRI_TOAE() As Nullable(Of Decimal)
        Get
            Return Me._IMPORTE_TRI_TOAE
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTE_TRI_TOAE")
            Me._IMPORTE_TRI_TOAE = StructuralObject.SetValidValue(value, "IMPORTE_TRI_TOAE")
            Me.ReportPropertyChanged("IMPORTE_TRI_TOAE")
        End Set
    End Property
    Private _IMPORTE_TRI_TOAE As Nullable(Of Decimal)
    
End Class

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="GRUPOBD"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class GRUPOBD
    Inherits EntityObject
    
    '''<summary>
    '''Create a new GRUPOBD object.
    '''</summary>
    '''<param name="iDGRUPOBD">Initial value of the IDGRUPOBD property.</param>
    Public Shared Function CreateGRUPOBD(ByVal iDGRUPOBD As Integer) As GRUPOBD
        Dim nuevoGrupoBD As GRUPOBD = New GRUPOBD()
        nuevoGrupoBD.IDGRUPOBD = iDGRUPOBD
        Return nuevoGrupoBD
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDGRUPOBD() As Integer
        Get
            Return Me._IDGRUPOBD
        End Get
        Set
            If (Me._IDGRUPOBD <> value) Then
                Me.ReportPropertyChanging("IDGRUPOBD")
                Me._IDGRUPOBD = StructuralObject.SetValidValue(value, "IDGRUPOBD")
                Me.ReportPropertyChanged("IDGRUPOBD")
            End If
        End Set
    End Property
    Private _IDGRUPOBD As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "CONEXIONESBD_FK_01", "CONEXIONESBD")>  _
    Public Property CONEXIONESBD() As EntityCollection(Of CONEXIONESBD)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CONEXIONESBD)("Model.CONEXIONESBD_FK_01", "CONEXIONESBD")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CONEXIONESBD)("Model.CONEXIONESBD_FK_01", "CONEXIONESBD", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "USUARIOS_FK_01", "USUARIOS")>  _
    Public Property USUARIOS() As EntityCollection(Of USUARIOS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of USUARIOS)("Model.USUARIOS_FK_01", "USUARIOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of USUARIOS)("Model.USUARIOS_FK_01", "USUARIOS", value)
            End If
        End Set
    End Property
    
End Class

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="GRUPOSENUMERACIONES"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class GRUPOSENUMERACIONES
    Inherits EntityObject
    
    '''<summary>
    '''Create a new GRUPOSENUMERACIONES object.
    '''</summary>
    '''<param name="iDGRUPOENUMERACION">Initial value of the IDGRUPOENUMERACION property.</param>
    '''<param name="gRUPO">Initial value of the GRUPO property.</param>
    '''<param name="oCULTO">Initial value of the OCULTO property.</param>
    Public Shared Function CreateGRUPOSENUMERACIONES(ByVal iDGRUPOENUMERACION As Integer, ByVal gRUPO As String, ByVal oCULTO As Boolean) As GRUPOSENUMERACIONES
        Dim nuevoGrupoEnumeraciones As GRUPOSENUMERACIONES = New GRUPOSENUMERACIONES()
        nuevoGrupoEnumeraciones.IDGRUPOENUMERACION = iDGRUPOENUMERACION
        nuevoGrupoEnumeraciones.GRUPO = gRUPO
        nuevoGrupoEnumeraciones.OCULTO = oCULTO
        Return nuevoGrupoEnumeraciones
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDGRUPOENUMERACION() As Integer
        Get
            Return Me._IDGRUPOENUMERACION
        End Get
        Set
            If (Me._IDGRUPOENUMERACION <> value) Then
                Me.ReportPropertyChanging("IDGRUPOENUMERACION")
                Me._IDGRUPOENUMERACION = StructuralObject.SetValidValue(value, "IDGRUPOENUMERACION")
                Me.ReportPropertyChanged("IDGRUPOENUMERACION")
            End If
        End Set
    End Property
    Private _IDGRUPOENUMERACION As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property GRUPO() As String
        Get
            Return Me._GRUPO
        End Get
        Set
            Me.ReportPropertyChanging("GRUPO")
            Me._GRUPO = StructuralObject.SetValidValue(value, false, "GRUPO")
            Me.ReportPropertyChanged("GRUPO")
        End Set
    End Property
    Private _GRUPO As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OCULTO() As Boolean
        Get
            Return Me._OCULTO
        End Get
        Set
            Me.ReportPropertyChanging("OCULTO")
            Me._OCULTO = StructuralObject.SetValidValue(value, "OCULTO")
            Me.ReportPropertyChanged("OCULTO")
        End Set
    End Property
    Private _OCULTO As Boolean
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ENUMERACIONES_FK_01", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES() As EntityCollection(Of ENUMERACIONES)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ENUMERACIONES)("Model.ENUMERACIONES_FK_01", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ENUMERACIONES)("Model.ENUMERACIONES_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    
End Class
