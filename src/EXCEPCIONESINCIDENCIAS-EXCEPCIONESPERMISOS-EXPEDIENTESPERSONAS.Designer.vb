Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="EXCEPCIONESINCIDENCIAS")>
<DataContractAttribute(IsReference:=True)>
Public Class EXCEPCIONESINCIDENCIAS
    Inherits EntityObject
    '''<summary>
    '''Crear un nuevo objeto EXCEPCIONESINCIDENCIAS.
    '''</summary>
    '''<param name="valorIDEXCEPCIONINCIDENCIA">Valor inicial de la propiedad IDEXCEPCIONINCIDENCIA.</param>
    Public Shared Function CreateEXCEPCIONESINCIDENCIAS(valorIDEXCEPCIONINCIDENCIA As Global.System.Int32) As EXCEPCIONESINCIDENCIAS
        Dim entidad As New EXCEPCIONESINCIDENCIAS()
        entidad.IDEXCEPCIONINCIDENCIA = valorIDEXCEPCIONINCIDENCIA
        Return entidad
    End Function
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property IDEXCEPCIONINCIDENCIA() As Global.System.Int32
        Get
            Return Me._IDEXCEPCIONINCIDENCIA
        End Get
        Set(value As Global.System.Int32)
            If (Me._IDEXCEPCIONINCIDENCIA <> value) Then
                Me.ReportPropertyChanging("IDEXCEPCIONINCIDENCIA")
                Me._IDEXCEPCIONINCIDENCIA = StructuralObject.SetValidValue(value, "IDEXCEPCIONINCIDENCIA")
                Me.ReportPropertyChanged("IDEXCEPCIONINCIDENCIA")
            End If
        End Set
    End Property
    Private _IDEXCEPCIONINCIDENCIA As Global.System.Int32
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IDPERSONA() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDPERSONA
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Global.System.Nullable(Of Global.System.Int32)
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IDINCIDENCIAHORARIO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDINCIDENCIAHORARIO
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("IDINCIDENCIAHORARIO")
            Me._IDINCIDENCIAHORARIO = StructuralObject.SetValidValue(value, "IDINCIDENCIAHORARIO")
            Me.ReportPropertyChanged("IDINCIDENCIAHORARIO")
        End Set
    End Property
    Private _IDINCIDENCIAHORARIO As Global.System.Nullable(Of Global.System.Int32)
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property NMAXIMODIAS() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._NMAXIMODIAS
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("NMAXIMODIAS")
            Me._NMAXIMODIAS = StructuralObject.SetValidValue(value, "NMAXIMODIAS")
            Me.ReportPropertyChanged("NMAXIMODIAS")
        End Set
    End Property
    Private _NMAXIMODIAS As Global.System.Nullable(Of Global.System.Int32)
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property NMAXIMOHORAS_D() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._NMAXIMOHORAS_D
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Decimal))
            Me.ReportPropertyChanging("NMAXIMOHORAS_D")
            Me._NMAXIMOHORAS_D = StructuralObject.SetValidValue(value, "NMAXIMOHORAS_D")
            Me.ReportPropertyChanged("NMAXIMOHORAS_D")
        End Set
    End Property
    Private _NMAXIMOHORAS_D As Global.System.Nullable(Of Global.System.Decimal)

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "EXCEPCIONESINCIDENCIAS_FK1", "PERSONAS")>
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.EXCEPCIONESINCIDENCIAS_FK1", "PERSONAS").Value
        End Get
        Set(value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.EXCEPCIONESINCIDENCIAS_FK1", "PERSONAS").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.EXCEPCIONESINCIDENCIAS_FK1", "PERSONAS")
        End Get
        Set(value As EntityReference(Of PERSONAS))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.EXCEPCIONESINCIDENCIAS_FK1", "PERSONAS", value)
            End If
        End Set
    End Property


    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "EXCEPCIONESINCIDENCIAS_FK2", "INCIDENCIASCONTROLHORARIO")>
    Public Property INCIDENCIASCONTROLHORARIO() As INCIDENCIASCONTROLHORARIO
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of INCIDENCIASCONTROLHORARIO)("Model.EXCEPCIONESINCIDENCIAS_FK2", "INCIDENCIASCONTROLHORARIO").Value
        End Get
        Set(value As INCIDENCIASCONTROLHORARIO)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of INCIDENCIASCONTROLHORARIO)("Model.EXCEPCIONESINCIDENCIAS_FK2", "INCIDENCIASCONTROLHORARIO").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property INCIDENCIASCONTROLHORARIOReference() As EntityReference(Of INCIDENCIASCONTROLHORARIO)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of INCIDENCIASCONTROLHORARIO)("Model.EXCEPCIONESINCIDENCIAS_FK2", "INCIDENCIASCONTROLHORARIO")
        End Get
        Set(value As EntityReference(Of INCIDENCIASCONTROLHORARIO))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of INCIDENCIASCONTROLHORARIO)("Model.EXCEPCIONESINCIDENCIAS_FK2", "INCIDENCIASCONTROLHORARIO", value)
            End If
        End Set
    End Property


    Public Property NMAXIMOHORAS As Nullable(Of TimeSpan)
        Get
            Return If(NMAXIMOHORAS_D.HasValue, New TimeSpan(Convert.ToInt64(NMAXIMOHORAS_D.Value)), CType(Nothing, TimeSpan?))
        End Get
        Set(value As TimeSpan?)
            NMAXIMOHORAS_D = If(value.HasValue, New Decimal(value.Value.Ticks), CType(Nothing, Decimal?))
        End Set
    End Property

End Class

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="EXCEPCIONESPERMISOS")>
<DataContractAttribute(IsReference:=True)>
Public Class EXCEPCIONESPERMISOS
    Inherits EntityObject
    '''<summary>
    '''Crear un nuevo objeto EXCEPCIONESPERMISOS.
    '''</summary>
    '''<param name="valorIDEXCEPCIONPERMISO">Valor inicial de la propiedad IDEXCEPCIONPERMISO.</param>
    Public Shared Function CreateEXCEPCIONESPERMISOS(valorIDEXCEPCIONPERMISO As Global.System.Int32, valorSUPERVISORDETODO As Global.System.Boolean, valorSUPERVISORDEPARTAMENTO As Global.System.Boolean, valorDELEGADO As Global.System.Boolean, valorADMINISTRADORCONTROLHORARIO As Global.System.Boolean, valorADMINISTRADORTOTAL As Global.System.Boolean, valorADMINISTRARPTYREGISTRO As Global.System.Boolean, valorDELEGADOINFORMES As Global.System.Boolean) As EXCEPCIONESPERMISOS
        Dim entidad As New EXCEPCIONESPERMISOS()
        entidad.IDEXCEPCIONPERMISO = valorIDEXCEPCIONPERMISO
        entidad.SUPERVISORDETODO = valorSUPERVISORDETODO
        entidad.SUPERVISORDEPARTAMENTO = valorSUPERVISORDEPARTAMENTO
        entidad.DELEGADO = valorDELEGADO
        entidad.ADMINISTRADORCONTROLHORARIO = valorADMINISTRADORCONTROLHORARIO
        entidad.ADMINISTRADORTOTAL = valorADMINISTRADORTOTAL
        entidad.ADMINISTRARPTYREGISTRO = valorADMINISTRARPTYREGISTRO
        entidad.DELEGADOINFORMES = valorDELEGADOINFORMES
        Return entidad
    End Function
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property IDEXCEPCIONPERMISO() As Global.System.Int32
        Get
            Return Me._IDEXCEPCIONPERMISO
        End Get
        Set(value As Global.System.Int32)
            If (Me._IDEXCEPCIONPERMISO <> value) Then
                Me.ReportPropertyChanging("IDEXCEPCIONPERMISO")
                Me._IDEXCEPCIONPERMISO = StructuralObject.SetValidValue(value, "IDEXCEPCIONPERMISO")
                Me.ReportPropertyChanged("IDEXCEPCIONPERMISO")
            End If
        End Set
    End Property
    Private _IDEXCEPCIONPERMISO As Global.System.Int32
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IDDEPARTAMENTO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDDEPARTAMENTO
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("IDDEPARTAMENTO")
            Me._IDDEPARTAMENTO = StructuralObject.SetValidValue(value, "IDDEPARTAMENTO")
            Me.ReportPropertyChanged("IDDEPARTAMENTO")
        End Set
    End Property
    Private _IDDEPARTAMENTO As Global.System.Nullable(Of Global.System.Int32)
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IDPERSONA() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDPERSONA
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Global.System.Nullable(Of Global.System.Int32)
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IDPERSONAPERMISO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDPERSONAPERMISO
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("IDPERSONAPERMISO")
            Me._IDPERSONAPERMISO = StructuralObject.SetValidValue(value, "IDPERSONAPERMISO")
            Me.ReportPropertyChanged("IDPERSONAPERMISO")
        End Set
    End Property
    Private _IDPERSONAPERMISO As Global.System.Nullable(Of Global.System.Int32)
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property SUPERVISORDETODO() As Global.System.Boolean
        Get
            Return Me._SUPERVISORDETODO
        End Get
        Set(value As Global.System.Boolean)
            Me.ReportPropertyChanging("SUPERVISORDETODO")
            Me._SUPERVISORDETODO = StructuralObject.SetValidValue(value, "SUPERVISORDETODO")
            Me.ReportPropertyChanged("SUPERVISORDETODO")
        End Set
    End Property
    Private _SUPERVISORDETODO As Global.System.Boolean
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property SUPERVISORDEPARTAMENTO() As Global.System.Boolean
        Get
            Return Me._SUPERVISORDEPARTAMENTO
        End Get
        Set(value As Global.System.Boolean)
            Me.ReportPropertyChanging("SUPERVISORDEPARTAMENTO")
            Me._SUPERVISORDEPARTAMENTO = StructuralObject.SetValidValue(value, "SUPERVISORDEPARTAMENTO")
            Me.ReportPropertyChanged("SUPERVISORDEPARTAMENTO")
        End Set
    End Property
    Private _SUPERVISORDEPARTAMENTO As Global.System.Boolean
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property DELEGADO() As Global.System.Boolean
        Get
            Return Me._DELEGADO
        End Get
        Set(value As Global.System.Boolean)
            Me.ReportPropertyChanging("DELEGADO")
            Me._DELEGADO = StructuralObject.SetValidValue(value, "DELEGADO")
            Me.ReportPropertyChanged("DELEGADO")
        End Set
    End Property
    Private _DELEGADO As Global.System.Boolean
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ADMINISTRADORCONTROLHORARIO() As Global.System.Boolean
        Get
            Return Me._ADMINISTRADORCONTROLHORARIO
        End Get
        Set(value As Global.System.Boolean)
            Me.ReportPropertyChanging("ADMINISTRADORCONTROLHORARIO")
            Me._ADMINISTRADORCONTROLHORARIO = StructuralObject.SetValidValue(value, "ADMINISTRADORCONTROLHORARIO")
            Me.ReportPropertyChanged("ADMINISTRADORCONTROLHORARIO")
        End Set
    End Property
    Private _ADMINISTRADORCONTROLHORARIO As Global.System.Boolean
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ADMINISTRADORTOTAL() As Global.System.Boolean
        Get
            Return Me._ADMINISTRADORTOTAL
        End Get
        Set(value As Global.System.Boolean)
            Me.ReportPropertyChanging("ADMINISTRADORTOTAL")
            Me._ADMINISTRADORTOTAL = StructuralObject.SetValidValue(value, "ADMINISTRADORTOTAL")
            Me.ReportPropertyChanged("ADMINISTRADORTOTAL")
        End Set
    End Property
    Private _ADMINISTRADORTOTAL As Global.System.Boolean
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ADMINISTRARPTYREGISTRO() As Global.System.Boolean
        Get
            Return Me._ADMINISTRARPTYREGISTRO
        End Get
        Set(value As Global.System.Boolean)
            Me.ReportPropertyChanging("ADMINISTRARPTYREGISTRO")
            Me._ADMINISTRARPTYREGISTRO = StructuralObject.SetValidValue(value, "ADMINISTRARPTYREGISTRO")
            Me.ReportPropertyChanged("ADMINISTRARPTYREGISTRO")
        End Set
    End Property
    Private _ADMINISTRARPTYREGISTRO As Global.System.Boolean
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property DELEGADOINFORMES() As Global.System.Boolean
        Get
            Return Me._DELEGADOINFORMES
        End Get
        Set(value As Global.System.Boolean)
            Me.ReportPropertyChanging("DELEGADOINFORMES")
            Me._DELEGADOINFORMES = StructuralObject.SetValidValue(value, "DELEGADOINFORMES")
            Me.ReportPropertyChanged("DELEGADOINFORMES")
        End Set
    End Property
    Private _DELEGADOINFORMES As Global.System.Boolean

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "EXCEPCIONESPERMISOS_FK_02", "ENUMERACIONES")>
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.EXCEPCIONESPERMISOS_FK_02", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.EXCEPCIONESPERMISOS_FK_02", "ENUMERACIONES").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.EXCEPCIONESPERMISOS_FK_02", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.EXCEPCIONESPERMISOS_FK_02", "ENUMERACIONES", value)
            End If
        End Set
    End Property


    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "EXCEPCIONESPERMISOS_FK_01", "PERSONAS")>
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.EXCEPCIONESPERMISOS_FK_01", "PERSONAS").Value
        End Get
        Set(value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.EXCEPCIONESPERMISOS_FK_01", "PERSONAS").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.EXCEPCIONESPERMISOS_FK_01", "PERSONAS")
        End Get
        Set(value As EntityReference(Of PERSONAS))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.EXCEPCIONESPERMISOS_FK_01", "PERSONAS", value)
            End If
        End Set
    End Property


    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "EXCEPCIONESPERMISOS_FK_03", "PERSONAS")>
    Public Property PERSONAS1() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.EXCEPCIONESPERMISOS_FK_03", "PERSONAS").Value
        End Get
        Set(value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.EXCEPCIONESPERMISOS_FK_03", "PERSONAS").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property PERSONAS1Reference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.EXCEPCIONESPERMISOS_FK_03", "PERSONAS")
        End Get
        Set(value As EntityReference(Of PERSONAS))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.EXCEPCIONESPERMISOS_FK_03", "PERSONAS", value)
            End If
        End Set
    End Property

End Class

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="EXPEDIENTESPERSONAS")>
<DataContractAttribute(IsReference:=True)>
Public Class EXPEDIENTESPERSONAS
    Inherits EntityObject
    '''<summary>
    '''Crear un nuevo objeto EXPEDIENTESPERSONAS.
    '''</summary>
    '''<param name="valorIDEXPEDIENTESPERSONAS">Valor inicial de la propiedad IDEXPEDIENTESPERSONAS.</param>
    '''<param name="valorIDPERSONA">Valor inicial de la propiedad IDPERSONA.</param>
    Public Shared Function CreateEXPEDIENTESPERSONAS(valorIDEXPEDIENTESPERSONAS As Global.System.Int32, valorIDPERSONA As Global.System.Int32) As EXPEDIENTESPERSONAS
        Dim entidad As New EXPEDIENTESPERSONAS()
        entidad.IDEXPEDIENTESPERSONAS = valorIDEXPEDIENTESPERSONAS
        entidad.IDPERSONA = valorIDPERSONA
        Return entidad
    End Function
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property IDEXPEDIENTESPERSONAS() As Global.System.Int32
        Get
            Return Me._IDEXPEDIENTESPERSONAS
        End Get
        Set(value As Global.System.Int32)
            If (Me._IDEXPEDIENTESPERSONAS <> value) Then
                Me.ReportPropertyChanging("IDEXPEDIENTESPERSONAS")
                Me._IDEXPEDIENTESPERSONAS = StructuralObject.SetValidValue(value, "IDEXPEDIENTESPERSONAS")
                Me.ReportPropertyChanged("IDEXPEDIENTESPERSONAS")
            End If
        End Set
    End Property
    Private _IDEXPEDIENTESPERSONAS As Global.System.Int32
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property TIPO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._TIPO
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("TIPO")
            Me._TIPO = StructuralObject.SetValidValue(value, "TIPO")
            Me.ReportPropertyChanged("TIPO")
        End Set
    End Property
    Private _TIPO As Global.System.Nullable(Of Global.System.Int32)
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FECHA() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHA
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("FECHA")
            Me._FECHA = StructuralObject.SetValidValue(value, "FECHA")
            Me.ReportPropertyChanged("FECHA")
        End Set
    End Property
    Private _FECHA As Global.System.Nullable(Of Global.System.DateTime)
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property DESCRIPCION() As Global.System.String
        Get
            Return Me._DESCRIPCION
        End Get
        Set(value As Global.System.String)
            Me.ReportPropertyChanging("DESCRIPCION")
            Me._DESCRIPCION = StructuralObject.SetValidValue(value, True, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As Global.System.String
    '''<summary>
    '''No se ha documentado ningún mensaje de resumen en el esquema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property IDPERSONA() As Global.System.Int32
        Get
            Return Me._IDPERSONA
        End Get
        Set(value As Global.System.Int32)
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Global.System.Int32

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "EXPEDIENTESPERSONAS_FK_01", "ENUMERACIONES")>
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.EXPEDIENTESPERSONAS_FK_01", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.EXPEDIENTESPERSONAS_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.EXPEDIENTESPERSONAS_FK_01", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.EXPEDIENTESPERSONAS_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property


    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "EXPEDIENTESPERSONAS_FK_02", "PERSONAS")>
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.EXPEDIENTESPERSONAS_FK_02", "PERSONAS").Value
        End Get
        Set(value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.EXPEDIENTESPERSONAS_FK_02", "PERSONAS").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.EXPEDIENTESPERSONAS_FK_02", "PERSONAS")
        End Get
        Set(value As EntityReference(Of PERSONAS))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.EXPEDIENTESPERSONAS_FK_02", "PERSONAS", value)
            End If
        End Set
    End Property


    Public Property TIPOEXPEDIENTE As ENUMERACIONES
        Get
            Return ENUMERACIONES
        End Get
        Set(value As ENUMERACIONES)
            ENUMERACIONES = value
        End Set
    End Property
End Class
