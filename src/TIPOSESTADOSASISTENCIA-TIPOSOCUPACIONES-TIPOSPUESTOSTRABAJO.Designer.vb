Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


'''<summary>
'''There are no comments for TIPOSESTADOSASISTENCIA in the schema.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TIPOSESTADOSASISTENCIA"),  _
 [Serializable](),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class TIPOSESTADOSASISTENCIA
    Inherits EntityObject
    
    '''<summary>
    '''Create a new TIPOSESTADOSASISTENCIA object.
    '''</summary>
    '''<param name="iDTIPOESTADOASISTENCIA">Initial value of the IDTIPOESTADOASISTENCIA property.</param>
    Public Shared Function CreateTIPOSESTADOSASISTENCIA(ByVal iDTIPOESTADOASISTENCIA As Integer) As TIPOSESTADOSASISTENCIA
        Dim entity As TIPOSESTADOSASISTENCIA = New TIPOSESTADOSASISTENCIA()
        entity.IDTIPOESTADOASISTENCIA = iDTIPOESTADOASISTENCIA
        Return entity
    End Function
    '''<summary>
    '''There are no comments for Property IDTIPOESTADOASISTENCIA in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDTIPOESTADOASISTENCIA() As Integer
        Get
            Return Me._IDTIPOESTADOASISTENCIA
        End Get
        Set
            If (Me._IDTIPOESTADOASISTENCIA <> value) Then
                Me.ReportPropertyChanging("IDTIPOESTADOASISTENCIA")
                Me._IDTIPOESTADOASISTENCIA = StructuralObject.SetValidValue(value, "IDTIPOESTADOASISTENCIA")
                Me.ReportPropertyChanged("IDTIPOESTADOASISTENCIA")
            End If
        End Set
    End Property
    Private _IDTIPOESTADOASISTENCIA As Integer
    
    '''<summary>
    '''There are no comments for Property ESTADO in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ESTADO() As String
        Get
            Return Me._ESTADO
        End Get
        Set
            Me.ReportPropertyChanging("ESTADO")
            Me._ESTADO = StructuralObject.SetValidValue(value, true, "ESTADO")
            Me.ReportPropertyChanged("ESTADO")
        End Set
    End Property
    Private _ESTADO As String
    
    '''<summary>
    '''There are no comments for Property ORDEN in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ORDEN() As Nullable(Of Decimal)
        Get
            Return Me._ORDEN
        End Get
        Set
            Me.ReportPropertyChanging("ORDEN")
            Me._ORDEN = StructuralObject.SetValidValue(value, "ORDEN")
            Me.ReportPropertyChanged("ORDEN")
        End Set
    End Property
    Private _ORDEN As Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for ESTADOSASISTENCIA in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ESTADOSASISTENCIA_FK2", "ESTADOSASISTENCIA")>  _
    Public Property ESTADOSASISTENCIA() As EntityCollection(Of ESTADOSASISTENCIA)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ESTADOSASISTENCIA)("Model.ESTADOSASISTENCIA_FK2", "ESTADOSASISTENCIA")
        End Get
        Set (ByVal value As EntityCollection(Of ESTADOSASISTENCIA))
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ESTADOSASISTENCIA)("Model.ESTADOSASISTENCIA_FK2", "ESTADOSASISTENCIA", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for POSIBLESESTADOSASISTENCIA in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "POSIBLESESTADOSASISTENCIA_FK1", "POSIBLESESTADOSASISTENCIA")>  _
    Public Property POSIBLESESTADOSASISTENCIA() As EntityCollection(Of POSIBLESESTADOSASISTENCIA)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of POSIBLESESTADOSASISTENCIA)("Model.POSIBLESESTADOSASISTENCIA_FK1", "POSIBLESESTADOSASISTENCIA")
        End Get
        Set (ByVal value As EntityCollection(Of POSIBLESESTADOSASISTENCIA))
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of POSIBLESESTADOSASISTENCIA)("Model.POSIBLESESTADOSASISTENCIA_FK1", "POSIBLESESTADOSASISTENCIA", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for POSIBLESESTADOSASISTENCIA in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "POSIBLESESTADOSASISTENCIA_FK2", "POSIBLESESTADOSASISTENCIA")>  _
    Public Property POSIBLESESTADOSASISTENCIA1() As EntityCollection(Of POSIBLESESTADOSASISTENCIA)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of POSIBLESESTADOSASISTENCIA)("Model.POSIBLESESTADOSASISTENCIA_FK2", "POSIBLESESTADOSASISTENCIA")
        End Get
        Set (ByVal value As EntityCollection(Of POSIBLESESTADOSASISTENCIA))
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of POSIBLESESTADOSASISTENCIA)("Model.POSIBLESESTADOSASISTENCIA_FK2", "POSIBLESESTADOSASISTENCIA", value)
            End If
        End Set
    End Property
    
End Class

'''<summary>
'''There are no comments for TIPOSOCUPACIONES in the schema.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TIPOSOCUPACIONES"),  _
 [Serializable](),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class TIPOSOCUPACIONES
    Inherits EntityObject
    
    '''<summary>
    '''Create a new TIPOSOCUPACIONES object.
    '''</summary>
    '''<param name="iDTIPOOCUPACION">Initial value of the IDTIPOOCUPACION property.</param>
    Public Shared Function CreateTIPOSOCUPACIONES(ByVal iDTIPOOCUPACION As Integer) As TIPOSOCUPACIONES
        Dim entity As TIPOSOCUPACIONES = New TIPOSOCUPACIONES()
        entity.IDTIPOOCUPACION = iDTIPOOCUPACION
        Return entity
    End Function
    '''<summary>
    '''There are no comments for Property IDTIPOOCUPACION in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDTIPOOCUPACION() As Integer
        Get
            Return Me._IDTIPOOCUPACION
        End Get
        Set
            If (Me._IDTIPOOCUPACION <> value) Then
                Me.ReportPropertyChanging("IDTIPOOCUPACION")
                Me._IDTIPOOCUPACION = StructuralObject.SetValidValue(value, "IDTIPOOCUPACION")
                Me.ReportPropertyChanged("IDTIPOOCUPACION")
            End If
        End Set
    End Property
    Private _IDTIPOOCUPACION As Integer
    
    '''<summary>
    '''There are no comments for Property DESCRIPCION in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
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
    
    '''<summary>
    '''There are no comments for Property PORCENTAJEIT in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PORCENTAJEIT() As Nullable(Of Decimal)
        Get
            Return Me._PORCENTAJEIT
        End Get
        Set
            Me.ReportPropertyChanging("PORCENTAJEIT")
            Me._PORCENTAJEIT = StructuralObject.SetValidValue(value, "PORCENTAJEIT")
            Me.ReportPropertyChanged("PORCENTAJEIT")
        End Set
    End Property
    Private _PORCENTAJEIT As Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property PORCENTAJEIMS in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PORCENTAJEIMS() As Nullable(Of Decimal)
        Get
            Return Me._PORCENTAJEIMS
        End Get
        Set
            Me.ReportPropertyChanging("PORCENTAJEIMS")
            Me._PORCENTAJEIMS = StructuralObject.SetValidValue(value, "PORCENTAJEIMS")
            Me.ReportPropertyChanged("PORCENTAJEIMS")
        End Set
    End Property
    Private _PORCENTAJEIMS As Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for PUESTOSTRABAJO in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PUESTOSTRABAJO_FK_03", "PUESTOSTRABAJO")>  _
    Public Property PUESTOSTRABAJO() As EntityCollection(Of PUESTOSTRABAJO)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PUESTOSTRABAJO)("Model.PUESTOSTRABAJO_FK_03", "PUESTOSTRABAJO")
        End Get
        Set (ByVal value As EntityCollection(Of PUESTOSTRABAJO))
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PUESTOSTRABAJO)("Model.PUESTOSTRABAJO_FK_03", "PUESTOSTRABAJO", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for TIPOSPUESTOSTRABAJO in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSPUESTOSTRABAJO_FK_02", "TIPOSPUESTOSTRABAJO")>  _
    Public Property TIPOSPUESTOSTRABAJO() As EntityCollection(Of TIPOSPUESTOSTRABAJO)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TIPOSPUESTOSTRABAJO)("Model.TIPOSPUESTOSTRABAJO_FK_02", "TIPOSPUESTOSTRABAJO")
        End Get
        Set (ByVal value As EntityCollection(Of TIPOSPUESTOSTRABAJO))
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TIPOSPUESTOSTRABAJO)("Model.TIPOSPUESTOSTRABAJO_FK_02", "TIPOSPUESTOSTRABAJO", value)
            End If
        End Set
    End Property
    
End Class

'''<summary>
'''There are no comments for TIPOSPUESTOSTRABAJO in the schema.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TIPOSPUESTOSTRABAJO"),  _
 [Serializable](),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class TIPOSPUESTOSTRABAJO
    Inherits EntityObject
    
    '''<summary>
    '''Create a new TIPOSPUESTOSTRABAJO object.
    '''</summary>
    '''<param name="iDTIPOPUESTO">Initial value of the IDTIPOPUESTO property.</param>
    Public Shared Function CreateTIPOSPUESTOSTRABAJO(ByVal iDTIPOPUESTO As Integer) As TIPOSPUESTOSTRABAJO
        Dim entity As TIPOSPUESTOSTRABAJO = New TIPOSPUESTOSTRABAJO()
        entity.IDTIPOPUESTO = iDTIPOPUESTO
        Return entity
    End Function
    '''<summary>
    '''There are no comments for Property IDTIPOPUESTO in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDTIPOPUESTO() As Integer
        Get
            Return Me._IDTIPOPUESTO
        End Get
        Set
            If (Me._IDTIPOPUESTO <> value) Then
                Me.ReportPropertyChanging("IDTIPOPUESTO")
                Me._IDTIPOPUESTO = StructuralObject.SetValidValue(value, "IDTIPOPUESTO")
                Me.ReportPropertyChanged("IDTIPOPUESTO")
            End If
        End Set
    End Property
    Private _IDTIPOPUESTO As Integer
    
    '''<summary>
    '''There are no comments for Property DESCRIPCION in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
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
    
    '''<summary>
    '''There are no comments for Property NIVEL in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NIVEL() As String
        Get
            Return Me._NIVEL
        End Get
        Set
            Me.ReportPropertyChanging("NIVEL")
            Me._NIVEL = StructuralObject.SetValidValue(value, true, "NIVEL")
            Me.ReportPropertyChanged("NIVEL")
        End Set
    End Property
    Private _NIVEL As String
    
    '''<summary>
    '''There are no comments for Property EPIGRAFE in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EPIGRAFE() As String
        Get
            Return Me._EPIGRAFE
        End Get
        Set
            Me.ReportPropertyChanging("EPIGRAFE")
            Me._EPIGRAFE = StructuralObject.SetValidValue(value, true, "EPIGRAFE")
            Me.ReportPropertyChanged("EPIGRAFE")
        End Set
    End Property
    Private _EPIGRAFE As String
    
    '''<summary>
    '''There are no comments for Property GRUPOTARIFA in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property GRUPOTARIFA() As String
        Get
            Return Me._GRUPOTARIFA
        End Get
        Set
            Me.ReportPropertyChanging("GRUPOTARIFA")
            Me._GRUPOTARIFA = StructuralObject.SetValidValue(value, true, "GRUPOTARIFA")
            Me.ReportPropertyChanged("GRUPOTARIFA")
        End Set
    End Property
    Private _GRUPOTARIFA As String
    
    '''<summary>
    '''There are no comments for Property CODIGOANTIGUO in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CODIGOANTIGUO() As String
        Get
            Return Me._CODIGOANTIGUO
        End Get
        Set
            Me.ReportPropertyChanging("CODIGOANTIGUO")
            Me._CODIGOANTIGUO = StructuralObject.SetValidValue(value, true, "CODIGOANTIGUO")
            Me.ReportPropertyChanged("CODIGOANTIGUO")
        End Set
    End Property
    Private _CODIGOANTIGUO As String
    
    '''<summary>
    '''There are no comments for Property IDTIPOPERSONA in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDTIPOPERSONA() As Nullable(Of Integer)
        Get
            Return Me._IDTIPOPERSONA
        End Get
        Set
            Me.ReportPropertyChanging("IDTIPOPERSONA")
            Me._IDTIPOPERSONA = StructuralObject.SetValidValue(value, "IDTIPOPERSONA")
            Me.ReportPropertyChanged("IDTIPOPERSONA")
        End Set
    End Property
    Private _IDTIPOPERSONA As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property IDOCUPACION in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDOCUPACION() As Nullable(Of Integer)
        Get
            Return Me._IDOCUPACION
        End Get
        Set
            Me.ReportPropertyChanging("IDOCUPACION")
            Me._IDOCUPACION = StructuralObject.SetValidValue(value, "IDOCUPACION")
            Me.ReportPropertyChanged("IDOCUPACION")
        End Set
    End Property
    Private _IDOCUPACION As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property IDGRUPOFUNCIONARIO in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDGRUPOFUNCIONARIO() As Nullable(Of Integer)
        Get
            Return Me._IDGRUPOFUNCIONARIO
        End Get
        Set
            Me.ReportPropertyChanging("IDGRUPOFUNCIONARIO")
            Me._IDGRUPOFUNCIONARIO = StructuralObject.SetValidValue(value, "IDGRUPOFUNCIONARIO")
            Me.ReportPropertyChanged("IDGRUPOFUNCIONARIO")
        End Set
    End Property
    Private _IDGRUPOFUNCIONARIO As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property FECHABAJA in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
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
    
    '''<summary>
    '''There are no comments for CONCEPTOSTIPOSPUESTOSTRABAJO in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "CONCEPTOSTIPOSPUESTOSTRA_FK_01", "CONCEPTOSTIPOSPUESTOSTRABAJO")>  _
    Public Property CONCEPTOSTIPOSPUESTOSTRABAJO() As EntityCollection(Of CONCEPTOSTIPOSPUESTOSTRABAJO)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CONCEPTOSTIPOSPUESTOSTRABAJO)("Model.CONCEPTOSTIPOSPUESTOSTRA_FK_01", "CONCEPTOSTIPOSPUESTOSTRABAJO")
        End Get
        Set (ByVal value As EntityCollection(Of CONCEPTOSTIPOSPUESTOSTRABAJO))
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CONCEPTOSTIPOSPUESTOSTRABAJO)("Model.CONCEPTOSTIPOSPUESTOSTRA_FK_01", "CONCEPTOSTIPOSPUESTOSTRABAJO", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ENUMERACIONES in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSPUESTOSTRABAJO_FK_01", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TIPOSPUESTOSTRABAJO_FK_01", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TIPOSPUESTOSTRABAJO_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TIPOSPUESTOSTRABAJO_FK_01", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.TIPOSPUESTOSTRABAJO_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ENUMERACIONES1 in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSPUESTOSTRABAJO_FK_03", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES1() As ENUMERACIONES
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TIPOSPUESTOSTRABAJO_FK_03", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TIPOSPUESTOSTRABAJO_FK_03", "ENUMERACIONES").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ENUMERACIONES1Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.TIPOSPUESTOSTRABAJO_FK_03", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.TIPOSPUESTOSTRABAJO_FK_03", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for PERSONAS in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_15", "PERSONAS")>  _
    Public Property PERSONAS() As EntityCollection(Of PERSONAS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_15", "PERSONAS")
        End Get
        Set (ByVal value As EntityCollection(Of PERSONAS))
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_15", "PERSONAS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for PUESTOSTRABAJO in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PUESTOSTRABAJO_FK_04", "PUESTOSTRABAJO")>  _
    Public Property PUESTOSTRABAJO() As EntityCollection(Of PUESTOSTRABAJO)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PUESTOSTRABAJO)("Model.PUESTOSTRABAJO_FK_04", "PUESTOSTRABAJO")
        End Get
        Set (ByVal value As EntityCollection(Of PUESTOSTRABAJO))
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PUESTOSTRABAJO)("Model.PUESTOSTRABAJO_FK_04", "PUESTOSTRABAJO", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for TIPOSOCUPACIONES in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSPUESTOSTRABAJO_FK_02", "TIPOSOCUPACIONES")>  _
    Public Property TIPOSOCUPACIONES() As TIPOSOCUPACIONES
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSOCUPACIONES)("Model.TIPOSPUESTOSTRABAJO_FK_02", "TIPOSOCUPACIONES").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSOCUPACIONES)("Model.TIPOSPUESTOSTRABAJO_FK_02", "TIPOSOCUPACIONES").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property TIPOSOCUPACIONESReference() As EntityReference(Of TIPOSOCUPACIONES)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSOCUPACIONES)("Model.TIPOSPUESTOSTRABAJO_FK_02", "TIPOSOCUPACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TIPOSOCUPACIONES)("Model.TIPOSPUESTOSTRABAJO_FK_02", "TIPOSOCUPACIONES", value)
            End If
        End Set
    End Property
    
    Public Property TIPOPERSONA() As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES
        End Get
        Set(ByVal value As ENUMERACIONES)
            Me.ENUMERACIONES = value
        End Set
    End Property
End Class
