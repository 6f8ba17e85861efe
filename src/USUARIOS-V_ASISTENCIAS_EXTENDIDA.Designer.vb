Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="USUARIOS"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class USUARIOS
    Inherits EntityObject
    
    '''<summary>
    '''Create a new USUARIOS object.
    '''</summary>
    '''<param name="iDUSUARIO">Initial value of the IDUSUARIO property.</param>
    '''<param name="uSUARIO">Initial value of the USUARIO property.</param>
    '''<param name="iDGRUPOBD">Initial value of the IDGRUPOBD property.</param>
    Public Shared Function CreateUSUARIOS(ByVal iDUSUARIO As Integer, ByVal uSUARIO As String, ByVal iDGRUPOBD As Integer) As USUARIOS
        Dim entidad As USUARIOS = New USUARIOS()
        entidad.IDUSUARIO = iDUSUARIO
        entidad.USUARIO = uSUARIO
        entidad.IDGRUPOBD = iDGRUPOBD
        Return entidad
    End Function
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDUSUARIO() As Integer
        Get
            Return Me._IDUSUARIO
        End Get
        Set
            If (Me._IDUSUARIO <> value) Then
                Me.ReportPropertyChanging("IDUSUARIO")
                Me._IDUSUARIO = StructuralObject.SetValidValue(value, "IDUSUARIO")
                Me.ReportPropertyChanged("IDUSUARIO")
            End If
        End Set
    End Property
    Private _IDUSUARIO As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property USUARIO() As String
        Get
            Return Me._USUARIO
        End Get
        Set
            Me.ReportPropertyChanging("USUARIO")
            Me._USUARIO = StructuralObject.SetValidValue(value, false, "USUARIO")
            Me.ReportPropertyChanged("USUARIO")
        End Set
    End Property
    Private _USUARIO As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NOMBRE() As String
        Get
            Return Me._NOMBRE
        End Get
        Set
            Me.ReportPropertyChanging("NOMBRE")
            Me._NOMBRE = StructuralObject.SetValidValue(value, true, "NOMBRE")
            Me.ReportPropertyChanged("NOMBRE")
        End Set
    End Property
    Private _NOMBRE As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SHA1PASSWD() As String
        Get
            Return Me._SHA1PASSWD
        End Get
        Set
            Me.ReportPropertyChanging("SHA1PASSWD")
            Me._SHA1PASSWD = StructuralObject.SetValidValue(value, true, "SHA1PASSWD")
            Me.ReportPropertyChanged("SHA1PASSWD")
        End Set
    End Property
    Private _SHA1PASSWD As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDGRUPOBD() As Integer
        Get
            Return Me._IDGRUPOBD
        End Get
        Set
            Me.ReportPropertyChanging("IDGRUPOBD")
            Me._IDGRUPOBD = StructuralObject.SetValidValue(value, "IDGRUPOBD")
            Me.ReportPropertyChanged("IDGRUPOBD")
        End Set
    End Property
    Private _IDGRUPOBD As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDGRUPO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDGRUPO
        End Get
        Set
            Me.ReportPropertyChanging("IDGRUPO")
            Me._IDGRUPO = StructuralObject.SetValidValue(value, "IDGRUPO")
            Me.ReportPropertyChanged("IDGRUPO")
        End Set
    End Property
    Private _IDGRUPO As Global.System.Nullable(Of Integer)
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "AUTORIZACIONESUSUARIOS_FK_02", "AUTORIZACIONESUSUARIOS")>  _
    Public Property AUTORIZACIONESUSUARIOS() As EntityCollection(Of AUTORIZACIONESUSUARIOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AUTORIZACIONESUSUARIOS)("Model.AUTORIZACIONESUSUARIOS_FK_02", "AUTORIZACIONESUSUARIOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AUTORIZACIONESUSUARIOS)("Model.AUTORIZACIONESUSUARIOS_FK_02", "AUTORIZACIONESUSUARIOS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "USUARIOS_FK_01", "GRUPOBD")>  _
    Public Property GRUPOBD() As GRUPOBD
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOBD)("Model.USUARIOS_FK_01", "GRUPOBD").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOBD)("Model.USUARIOS_FK_01", "GRUPOBD").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property GRUPOBDReference() As EntityReference(Of GRUPOBD)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOBD)("Model.USUARIOS_FK_01", "GRUPOBD")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of GRUPOBD)("Model.USUARIOS_FK_01", "GRUPOBD", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "USUARIOS_FK_02", "GRUPOSUSUARIOS")>  _
    Public Property GRUPOSUSUARIOS() As GRUPOSUSUARIOS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSUSUARIOS)("Model.USUARIOS_FK_02", "GRUPOSUSUARIOS").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSUSUARIOS)("Model.USUARIOS_FK_02", "GRUPOSUSUARIOS").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property GRUPOSUSUARIOSReference() As EntityReference(Of GRUPOSUSUARIOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSUSUARIOS)("Model.USUARIOS_FK_02", "GRUPOSUSUARIOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of GRUPOSUSUARIOS)("Model.USUARIOS_FK_02", "GRUPOSUSUARIOS", value)
            End If
        End Set
    End Property
    
End Class

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="V_ASISTENCIAS_EXTENDIDA"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class V_ASISTENCIAS_EXTENDIDA
    Inherits EntityObject
    
    '''<summary>
    '''Create a new V_ASISTENCIAS_EXTENDIDA object.
    '''</summary>
    '''<param name="iDASISTENCIA">Initial value of the IDASISTENCIA property.</param>
    Public Shared Function CreateV_ASISTENCIAS_EXTENDIDA(ByVal iDASISTENCIA As Integer) As V_ASISTENCIAS_EXTENDIDA
        Dim entidad As V_ASISTENCIAS_EXTENDIDA = New V_ASISTENCIAS_EXTENDIDA()
        entidad.IDASISTENCIA = iDASISTENCIA
        Return entidad
    End Function
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDASISTENCIA() As Integer
        Get
            Return Me._IDASISTENCIA
        End Get
        Set
            If (Me._IDASISTENCIA <> value) Then
                Me.ReportPropertyChanging("IDASISTENCIA")
                Me._IDASISTENCIA = StructuralObject.SetValidValue(value, "IDASISTENCIA")
                Me.ReportPropertyChanged("IDASISTENCIA")
            End If
        End Set
    End Property
    Private _IDASISTENCIA As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDPERSONA() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDPERSONA
        End Get
        Set
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Global.System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDDEPARTAMENTO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDDEPARTAMENTO
        End Get
        Set
            Me.ReportPropertyChanging("IDDEPARTAMENTO")
            Me._IDDEPARTAMENTO = StructuralObject.SetValidValue(value, "IDDEPARTAMENTO")
            Me.ReportPropertyChanged("IDDEPARTAMENTO")
        End Set
    End Property
    Private _IDDEPARTAMENTO As Global.System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHA() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHA
        End Get
        Set
            Me.ReportPropertyChanging("FECHA")
            Me._FECHA = StructuralObject.SetValidValue(value, "FECHA")
            Me.ReportPropertyChanged("FECHA")
        End Set
    End Property
    Private _FECHA As Global.System.Nullable(Of Global.System.DateTime)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDINCIDENCIACONTROLHORARIO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDINCIDENCIACONTROLHORARIO
        End Get
        Set
            Me.ReportPropertyChanging("IDINCIDENCIACONTROLHORARIO")
            Me._IDINCIDENCIACONTROLHORARIO = StructuralObject.SetValidValue(value, "IDINCIDENCIACONTROLHORARIO")
            Me.ReportPropertyChanged("IDINCIDENCIACONTROLHORARIO")
        End Set
    End Property
    Private _IDINCIDENCIACONTROLHORARIO As Global.System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAOCURRENCIA() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHAOCURRENCIA
        End Get
        Set
            Me.ReportPropertyChanging("FECHAOCURRENCIA")
            Me._FECHAOCURRENCIA = StructuralObject.SetValidValue(value, "FECHAOCURRENCIA")
            Me.ReportPropertyChanged("FECHAOCURRENCIA")
        End Set
    End Property
    Private _FECHAOCURRENCIA As Global.System.Nullable(Of Global.System.DateTime)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHACOMPENSACION() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHACOMPENSACION
        End Get
        Set
            Me.ReportPropertyChanging("FECHACOMPENSACION")
            Me._FECHACOMPENSACION = StructuralObject.SetValidValue(value, "FECHACOMPENSACION")
            Me.ReportPropertyChanged("FECHACOMPENSACION")
        End Set
    End Property
    Private _FECHACOMPENSACION As Global.System.Nullable(Of Global.System.DateTime)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAFINTARDE() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHAFINTARDE
        End Get
        Set
            Me.ReportPropertyChanging("FECHAFINTARDE")
            Me._FECHAFINTARDE = StructuralObject.SetValidValue(value, "FECHAFINTARDE")
            Me.ReportPropertyChanged("FECHAFINTARDE")
        End Set
    End Property
    Private _FECHAFINTARDE As Global.System.Nullable(Of Global.System.DateTime)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HORASCOMPENSACION_D() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HORASCOMPENSACION_D
        End Get
        Set
            Me.ReportPropertyChanging("HORASCOMPENSACION_D")
            Me._HORASCOMPENSACION_D = StructuralObject.SetValidValue(value, "HORASCOMPENSACION_D")
            Me.ReportPropertyChanged("HORASCOMPENSACION_D")
        End Set
    End Property
    Private _HORASCOMPENSACION_D As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HORAINCIDENCIA_D() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HORAINCIDENCIA_D
        End Get
        Set
            Me.ReportPropertyChanging("HORAINCIDENCIA_D")
            Me._HORAINCIDENCIA_D = StructuralObject.SetValidValue(value, "HORAINCIDENCIA_D")
            Me.ReportPropertyChanged("HORAINCIDENCIA_D")
        End Set
    End Property
    Private _HORAINCIDENCIA_D As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HORAINICIOMAÑANA_D() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HORAINICIOMAÑANA_D
        End Get
        Set
            Me.ReportPropertyChanging("HORAINICIOMAÑANA_D")
            Me._HORAINICIOMAÑANA_D = StructuralObject.SetValidValue(value, "HORAINICIOMAÑANA_D")
            Me.ReportPropertyChanged("HORAINICIOMAÑANA_D")
        End Set
    End Property
    Private _HORAINICIOMAÑANA_D As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HORAFINMAÑANA_D() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HORAFINMAÑANA_D
        End Get
        Set
            Me.ReportPropertyChanging("HORAFINMAÑANA_D")
            Me._HORAFINMAÑANA_D = StructuralObject.SetValidValue(value, "HORAFINMAÑANA_D")
            Me.ReportPropertyChanged("HORAFINMAÑANA_D")
        End Set
    End Property
    Private _HORAFINMAÑANA_D As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HORAINICIOMAÑANAEXTRA_D() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HORAINICIOMAÑANAEXTRA_D
        End Get
        Set
            Me.ReportPropertyChanging("HORAINICIOMAÑANAEXTRA_D")
            Me._HORAINICIOMAÑANAEXTRA_D = StructuralObject.SetValidValue(value, "HORAINICIOMAÑANAEXTRA_D")
            Me.ReportPropertyChanged("HORAINICIOMAÑANAEXTRA_D")
        End Set
    End Property
    Private _HORAINICIOMAÑANAEXTRA_D As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HORAFINMAÑANAEXTRA_D() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HORAFINMAÑANAEXTRA_D
        End Get
        Set
            Me.ReportPropertyChanging("HORAFINMAÑANAEXTRA_D")
            Me._HORAFINMAÑANAEXTRA_D = StructuralObject.SetValidValue(value, "HORAFINMAÑANAEXTRA_D")
            Me.ReportPropertyChanged("HORAFINMAÑANAEXTRA_D")
        End Set
    End Property
    Private _HORAFINMAÑANAEXTRA_D As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HORASTRABAJADASMAÑANA_D() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HORASTRABAJADASMAÑANA_D
        End Get
        Set
            Me.ReportPropertyChanging("HORASTRABAJADASMAÑANA_D")
            Me._HORASTRABAJADASMAÑANA_D = StructuralObject.SetValidValue(value, "HORASTRABAJADASMAÑANA_D")
            Me.ReportPropertyChanged("HORASTRABAJADASMAÑANA_D")
        End Set
    End Property
    Private _HORASTRABAJADASMAÑANA_D As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HORASTRABAJADASMAÑANAEXTRA_D() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HORASTRABAJADASMAÑANAEXTRA_D
        End Get
        Set
            Me.ReportPropertyChanging("HORASTRABAJADASMAÑANAEXTRA_D")
            Me._HORASTRABAJADASMAÑANAEXTRA_D = StructuralObject.SetValidValue(value, "HORASTRABAJADASMAÑANAEXTRA_D")
            Me.ReportPropertyChanged("HORASTRABAJADASMAÑANAEXTRA_D")
        End Set
    End Property
    Private _HORASTRABAJADASMAÑANAEXTRA_D As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HORAINICIOTARDE_D() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HORAINICIOTARDE_D
        End Get
        Set
            Me.ReportPropertyChanging("HORAINICIOTARDE_D")
            Me._HORAINICIOTARDE_D = StructuralObject.SetValidValue(value, "HORAINICIOTARDE_D")
            Me.ReportPropertyChanged("HORAINICIOTARDE_D")
        End Set
    End Property
    Private _HORAINICIOTARDE_D As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HORAFINTARDE_D() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HORAFINTARDE_D
        End Get
        Set
            Me.ReportPropertyChanging("HORAFINTARDE_D")
            Me._HORAFINTARDE_D = StructuralObject.SetValidValue(value, "HORAFINTARDE_D")
            Me.ReportPropertyChanged("HORAFINTARDE_D")
        End Set
    End Property
    Private _HORAFINTARDE_D As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HORAINICIOTARDEEXTRA_D() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HORAINICIOTARDEEXTRA_D
        End Get
        Set
            Me.ReportPropertyChanging("HORAINICIOTARDEEXTRA_D")
            Me._HORAINICIOTARDEEXTRA_D = StructuralObject.SetValidValue(value, "HORAINICIOTARDEEXTRA_D")
            Me.ReportPropertyChanged("HORAINICIOTARDEEXTRA_D")
        End Set
    End Property
    Private _HORAINICIOTARDEEXTRA_D As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HORAFINTARDEEXTRA_D() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HORAFINTARDEEXTRA_D
        End Get
        Set
            Me.ReportPropertyChanging("HORAFINTARDEEXTRA_D")
            Me._HORAFINTARDEEXTRA_D = StructuralObject.SetValidValue(value, "HORAFINTARDEEXTRA_D")
            Me.ReportPropertyChanged("HORAFINTARDEEXTRA_D")
        End Set
    End Property
    Private _HORAFINTARDEEXTRA_D As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HORASTRABAJADASTARDE_D() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HORASTRABAJADASTARDE_D
        End Get
        Set
            Me.ReportPropertyChanging("HORASTRABAJADASTARDE_D")
            Me._HORASTRABAJADASTARDE_D = StructuralObject.SetValidValue(value, "HORASTRABAJADASTARDE_D")
            Me.ReportPropertyChanged("HORASTRABAJADASTARDE_D")
        End Set
    End Property
    Private _HORASTRABAJADASTARDE_D As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HORASTRABAJADASTARDEEXTRAS_D() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HORASTRABAJADASTARDEEXTRAS_D
        End Get
        Set
            Me.ReportPropertyChanging("HORASTRABAJADASTARDEEXTRAS_D")
            Me._HORASTRABAJADASTARDEEXTRAS_D = StructuralObject.SetValidValue(value, "HORASTRABAJADASTARDEEXTRAS_D")
            Me.ReportPropertyChanged("HORASTRABAJADASTARDEEXTRAS_D")
        End Set
    End Property
    Private _HORASTRABAJADASTARDEEXTRAS_D As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OBSERVACIONES() As String
        Get
            Return Me._OBSERVACIONES
        End Get
        Set
            Me.ReportPropertyChanging("OBSERVACIONES")
            Me._OBSERVACIONES = StructuralObject.SetValidValue(value, true, "OBSERVACIONES")
            Me.ReportPropertyChanged("OBSERVACIONES")
        End Set
    End Property
    Private _OBSERVACIONES As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EXPEDIENTEECO() As String
        Get
            Return Me._EXPEDIENTEECO
        End Get
        Set
            Me.ReportPropertyChanging("EXPEDIENTEECO")
            Me._EXPEDIENTEECO = StructuralObject.SetValidValue(value, true, "EXPEDIENTEECO")
            Me.ReportPropertyChanged("EXPEDIENTEECO")
        End Set
    End Property
    Private _EXPEDIENTEECO As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HORASRECUPERABLES() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HORASRECUPERABLES
        End Get
        Set
            Me.ReportPropertyChanging("HORASRECUPERABLES")
            Me._HORASRECUPERABLES = StructuralObject.SetValidValue(value, "HORASRECUPERABLES")
            Me.ReportPropertyChanged("HORASRECUPERABLES")
        End Set
    End Property
    Private _HORASRECUPERABLES As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAOCURRENCIAFIN() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHAOCURRENCIAFIN
        End Get
        Set
            Me.ReportPropertyChanging("FECHAOCURRENCIAFIN")
            Me._FECHAOCURRENCIAFIN = StructuralObject.SetValidValue(value, "FECHAOCURRENCIAFIN")
            Me.ReportPropertyChanged("FECHAOCURRENCIAFIN")
        End Set
    End Property
    Private _FECHAOCURRENCIAFIN As Global.System.Nullable(Of Global.System.DateTime)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NUMERODEDIAS() As Global.System.Nullable(Of Integer)
        Get
            Return Me._NUMERODEDIAS
        End Get
        Set
            Me.ReportPropertyChanging("NUMERODEDIAS")
            Me._NUMERODEDIAS = StructuralObject.SetValidValue(value, "NUMERODEDIAS")
            Me.ReportPropertyChanged("NUMERODEDIAS")
        End Set
    End Property
    Private _NUMERODEDIAS As Global.System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ULTIMOESTADO() As String
        Get
            Return Me._ULTIMOESTADO
        End Get
        Set
            Me.ReportPropertyChanging("ULTIMOESTADO")
            Me._ULTIMOESTADO = StructuralObject.SetValidValue(value, true, "ULTIMOESTADO")
            Me.ReportPropertyChanged("ULTIMOESTADO")
        End Set
    End Property
    Private _ULTIMOESTADO As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDESTADO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDESTADO
        End Get
        Set
            Me.ReportPropertyChanging("IDESTADO")
            Me._IDESTADO = StructuralObject.SetValidValue(value, "IDESTADO")
            Me.ReportPropertyChanged("IDESTADO")
        End Set
    End Property
    Private _IDESTADO As Global.System.Nullable(Of Integer)
    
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
    Public Property DESCRIPCIONWEB() As String
        Get
            Return Me._DESCRIPCIONWEB
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCIONWEB")
            Me._DESCRIPCIONWEB = StructuralObject.SetValidValue(value, true, "DESCRIPCIONWEB")
            Me.ReportPropertyChanged("DESCRIPCIONWEB")
        End Set
    End Property
    Private _DESCRIPCIONWEB As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDTIPO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDTIPO
        End Get
        Set
            Me.ReportPropertyChanging("IDTIPO")
            Me._IDTIPO = StructuralObject.SetValidValue(value, "IDTIPO")
            Me.ReportPropertyChanged("IDTIPO")
        End Set
    End Property
    Private _IDTIPO As Global.System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PUEDECOINCIDIRCONOTRA() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._PUEDECOINCIDIRCONOTRA
        End Get
        Set
            Me.ReportPropertyChanging("PUEDECOINCIDIRCONOTRA")
            Me._PUEDECOINCIDIRCONOTRA = StructuralObject.SetValidValue(value, "PUEDECOINCIDIRCONOTRA")
            Me.ReportPropertyChanged("PUEDECOINCIDIRCONOTRA")
        End Set
    End Property
    Private _PUEDECOINCIDIRCONOTRA As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TIPOINCIDENCIA() As String
        Get
            Return Me._TIPOINCIDENCIA
        End Get
        Set
            Me.ReportPropertyChanging("TIPOINCIDENCIA")
            Me._TIPOINCIDENCIA = StructuralObject.SetValidValue(value, true, "TIPOINCIDENCIA")
            Me.ReportPropertyChanged("TIPOINCIDENCIA")
        End Set
    End Property
    Private _TIPOINCIDENCIA As String
    
End Class
