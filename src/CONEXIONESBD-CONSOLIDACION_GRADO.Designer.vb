Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="CONEXIONESBD")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class CONEXIONESBD
    Inherits EntityObject

    ''' <summary>
    ''' Create a new CONEXIONESBD object.
    ''' </summary>
    ''' <param name="idConexion">Initial value of the IDCONEXIONESBD property.</param>
    ''' <param name="idGrupo">Initial value of the IDGRUPOBD property.</param>
    Public Shared Function CreateCONEXIONESBD(ByVal idConexion As Global.System.Int32, ByVal idGrupo As Global.System.Int32) As CONEXIONESBD
        Dim entidad As New CONEXIONESBD()
        entidad.IDCONEXIONESBD = idConexion
        entidad.IDGRUPOBD = idGrupo
        Return entidad
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
     DataMemberAttribute()>
    Public Property IDCONEXIONESBD() As Integer
        Get
            Return Me._IDCONEXIONESBD
        End Get
        Set(value As Integer)
            If (Me._IDCONEXIONESBD <> value) Then
                Me.ReportPropertyChanging("IDCONEXIONESBD")
                Me._IDCONEXIONESBD = StructuralObject.SetValidValue(value, "IDCONEXIONESBD")
                Me.ReportPropertyChanged("IDCONEXIONESBD")
            End If
        End Set
    End Property
    Private _IDCONEXIONESBD As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property IDGRUPOBD() As Integer
        Get
            Return Me._IDGRUPOBD
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("IDGRUPOBD")
            Me._IDGRUPOBD = StructuralObject.SetValidValue(value, "IDGRUPOBD")
            Me.ReportPropertyChanged("IDGRUPOBD")
        End Set
    End Property
    Private _IDGRUPOBD As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property SERVIDORLOCAL() As String
        Get
            Return Me._SERVIDORLOCAL
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("SERVIDORLOCAL")
            Me._SERVIDORLOCAL = StructuralObject.SetValidValue(value, True, "SERVIDORLOCAL")
            Me.ReportPropertyChanged("SERVIDORLOCAL")
        End Set
    End Property
    Private _SERVIDORLOCAL As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property SERVIDORREMOTO() As String
        Get
            Return Me._SERVIDORREMOTO
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("SERVIDORREMOTO")
            Me._SERVIDORREMOTO = StructuralObject.SetValidValue(value, True, "SERVIDORREMOTO")
            Me.ReportPropertyChanged("SERVIDORREMOTO")
        End Set
    End Property
    Private _SERVIDORREMOTO As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property PUERTOLOCAL() As Global.System.Nullable(Of Integer)
        Get
            Return Me._PUERTOLOCAL
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("PUERTOLOCAL")
            Me._PUERTOLOCAL = StructuralObject.SetValidValue(value, "PUERTOLOCAL")
            Me.ReportPropertyChanged("PUERTOLOCAL")
        End Set
    End Property
    Private _PUERTOLOCAL As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property PUERTOREMOTO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._PUERTOREMOTO
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("PUERTOREMOTO")
            Me._PUERTOREMOTO = StructuralObject.SetValidValue(value, "PUERTOREMOTO")
            Me.ReportPropertyChanged("PUERTOREMOTO")
        End Set
    End Property
    Private _PUERTOREMOTO As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property USUARIO() As String
        Get
            Return Me._USUARIO
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("USUARIO")
            Me._USUARIO = StructuralObject.SetValidValue(value, True, "USUARIO")
            Me.ReportPropertyChanged("USUARIO")
        End Set
    End Property
    Private _USUARIO As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property PASSWORD() As String
        Get
            Return Me._PASSWORD
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("PASSWORD")
            Me._PASSWORD = StructuralObject.SetValidValue(value, True, "PASSWORD")
            Me.ReportPropertyChanged("PASSWORD")
        End Set
    End Property
    Private _PASSWORD As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property ESQUEMA() As String
        Get
            Return Me._ESQUEMA
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ESQUEMA")
            Me._ESQUEMA = StructuralObject.SetValidValue(value, True, "ESQUEMA")
            Me.ReportPropertyChanged("ESQUEMA")
        End Set
    End Property
    Private _ESQUEMA As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),
     SoapIgnoreAttribute(),
     DataMemberAttribute(),
     EdmRelationshipNavigationPropertyAttribute("Model", "CONEXIONESBD_FK_01", "GRUPOBD")>
    Public Property GRUPOBD() As GRUPOBD
        Get
            Return Me.GRUPOBDReference.Value
        End Get
        Set(value As GRUPOBD)
            Me.GRUPOBDReference.Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False),
     DataMemberAttribute()>
    Public Property GRUPOBDReference() As EntityReference(Of GRUPOBD)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOBD)("Model.CONEXIONESBD_FK_01", "GRUPOBD")
        End Get
        Set(value As EntityReference(Of GRUPOBD))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of GRUPOBD)("Model.CONEXIONESBD_FK_01", "GRUPOBD", value)
            End If
        End Set
    End Property

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="CONSOLIDACION_GRADO")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class CONSOLIDACION_GRADO
    Inherits EntityObject

    ''' <summary>
    ''' Create a new CONSOLIDACION_GRADO object.
    ''' </summary>
    ''' <param name="idCumpGrado">Initial value of the IDCUMPGRADO property.</param>
    Public Shared Function CreateCONSOLIDACION_GRADO(ByVal idCumpGrado As Global.System.Int32) As CONSOLIDACION_GRADO
        Dim entidad As New CONSOLIDACION_GRADO()
        entidad.IDCUMPGRADO = idCumpGrado
        Return entidad
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
     DataMemberAttribute()>
    Public Property IDCUMPGRADO() As Integer
        Get
            Return Me._IDCUMPGRADO
        End Get
        Set(value As Integer)
            If (Me._IDCUMPGRADO <> value) Then
                Me.ReportPropertyChanging("IDCUMPGRADO")
                Me._IDCUMPGRADO = StructuralObject.SetValidValue(value, "IDCUMPGRADO")
                Me.ReportPropertyChanged("IDCUMPGRADO")
            End If
        End Set
    End Property
    Private _IDCUMPGRADO As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property IDPERSONAL() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDPERSONAL
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("IDPERSONAL")
            Me._IDPERSONAL = StructuralObject.SetValidValue(value, "IDPERSONAL")
            Me.ReportPropertyChanged("IDPERSONAL")
        End Set
    End Property
    Private _IDPERSONAL As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property NIVEL() As Global.System.Nullable(Of Integer)
        Get
            Return Me._NIVEL
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("NIVEL")
            Me._NIVEL = StructuralObject.SetValidValue(value, "NIVEL")
            Me.ReportPropertyChanged("NIVEL")
        End Set
    End Property
    Private _NIVEL As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property FECHA_EFECTO() As Global.System.Nullable(Of Date)
        Get
            Return Me._FECHA_EFECTO
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("FECHA_EFECTO")
            Me._FECHA_EFECTO = StructuralObject.SetValidValue(value, "FECHA_EFECTO")
            Me.ReportPropertyChanged("FECHA_EFECTO")
        End Set
    End Property
    Private _FECHA_EFECTO As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property FECHA_RESOLUCION() As Global.System.Nullable(Of Date)
        Get
            Return Me._FECHA_RESOLUCION
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("FECHA_RESOLUCION")
            Me._FECHA_RESOLUCION = StructuralObject.SetValidValue(value, "FECHA_RESOLUCION")
            Me.ReportPropertyChanged("FECHA_RESOLUCION")
        End Set
    End Property
    Private _FECHA_RESOLUCION As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property FECHA_COMUNICACION() As Global.System.Nullable(Of Date)
        Get
            Return Me._FECHA_COMUNICACION
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("FECHA_COMUNICACION")
            Me._FECHA_COMUNICACION = StructuralObject.SetValidValue(value, "FECHA_COMUNICACION")
            Me.ReportPropertyChanged("FECHA_COMUNICACION")
        End Set
    End Property
    Private _FECHA_COMUNICACION As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property IDNIVEL() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDNIVEL
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("IDNIVEL")
            Me._IDNIVEL = StructuralObject.SetValidValue(value, "IDNIVEL")
            Me.ReportPropertyChanged("IDNIVEL")
        End Set
    End Property
    Private _IDNIVEL As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),
     SoapIgnoreAttribute(),
     DataMemberAttribute(),
     EdmRelationshipNavigationPropertyAttribute("Model", "CONSOLIDACION_GRADO_FK1", "NIVEL")>
    Public Property NIVEL1() As NIVEL
        Get
            Return Me.NIVEL1Reference.Value
        End Get
        Set(value As NIVEL)
            Me.NIVEL1Reference.Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False),
     DataMemberAttribute()>
    Public Property NIVEL1Reference() As EntityReference(Of NIVEL)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.CONSOLIDACION_GRADO_FK1", "NIVEL")
        End Get
        Set(value As EntityReference(Of NIVEL))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NIVEL)("Model.CONSOLIDACION_GRADO_FK1", "NIVEL", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),
     SoapIgnoreAttribute(),
     DataMemberAttribute(),
     EdmRelationshipNavigationPropertyAttribute("Model", "CONSOLIDACION_GRADO_FK2", "PERSONAS")>
    Public Property PERSONAS() As PERSONAS
        Get
            Return Me.PERSONASReference.Value
        End Get
        Set(value As PERSONAS)
            Me.PERSONASReference.Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False),
     DataMemberAttribute()>
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.CONSOLIDACION_GRADO_FK2", "PERSONAS")
        End Get
        Set(value As EntityReference(Of PERSONAS))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.CONSOLIDACION_GRADO_FK2", "PERSONAS", value)
            End If
        End Set
    End Property

End Class
