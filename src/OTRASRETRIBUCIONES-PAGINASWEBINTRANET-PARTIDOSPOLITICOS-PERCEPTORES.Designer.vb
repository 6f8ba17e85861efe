Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

#Region "Entidades"

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="OTRASRETRIBUCIONES"),  _
 DataContract(IsReference:=True)>  _
Public Class OTRASRETRIBUCIONES
    Inherits EntityObject
    Public Shared Function CreateOTRASRETRIBUCIONES(ByVal iDOTRASRETRIBUCIONES As Integer, ByVal sEGURIDADSOCIAL As Boolean, ByVal iRPF As Boolean) As OTRASRETRIBUCIONES
        Dim entidad As New OTRASRETRIBUCIONES

        entidad.IDOTRASRETRIBUCIONES = iDOTRASRETRIBUCIONES
        entidad.SEGURIDADSOCIAL = sEGURIDADSOCIAL
        entidad.IRPF = iRPF

        Return entidad
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),  _
     DataMemberAttribute()>  _
    Public Property IDOTRASRETRIBUCIONES() As Integer
        Get
            Return Me._IDOTRASRETRIBUCIONES
        End Get
        Set(ByVal value As Integer)
            If (Me._IDOTRASRETRIBUCIONES <> value) Then
                Me.ReportPropertyChanging("IDOTRASRETRIBUCIONES")
                Me._IDOTRASRETRIBUCIONES = StructuralObject.SetValidValue(value, "IDOTRASRETRIBUCIONES")
                Me.ReportPropertyChanged("IDOTRASRETRIBUCIONES")
            End If
        End Set
    End Property
    Private _IDOTRASRETRIBUCIONES As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property IDPERSONA() As Nullable(Of Integer)
        Get
            Return Me._IDPERSONA
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property MES() As Nullable(Of Integer)
        Get
            Return Me._MES
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("MES")
            Me._MES = StructuralObject.SetValidValue(value, "MES")
            Me.ReportPropertyChanged("MES")
        End Set
    End Property
    Private _MES As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property AÑO() As Nullable(Of Integer)
        Get
            Return Me._AÑO
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("AÑO")
            Me._AÑO = StructuralObject.SetValidValue(value, "AÑO")
            Me.ReportPropertyChanged("AÑO")
        End Set
    End Property
    Private _AÑO As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property IMPORTE() As Nullable(Of Decimal)
        Get
            Return Me._IMPORTE
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("IMPORTE")
            Me._IMPORTE = StructuralObject.SetValidValue(value, "IMPORTE")
            Me.ReportPropertyChanged("IMPORTE")
        End Set
    End Property
    Private _IMPORTE As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),  _
     DataMemberAttribute()>  _
    Public Property SEGURIDADSOCIAL() As Boolean
        Get
            Return Me._SEGURIDADSOCIAL
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("SEGURIDADSOCIAL")
            Me._SEGURIDADSOCIAL = StructuralObject.SetValidValue(value, "SEGURIDADSOCIAL")
            Me.ReportPropertyChanged("SEGURIDADSOCIAL")
        End Set
    End Property
    Private _SEGURIDADSOCIAL As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),  _
     DataMemberAttribute()>  _
    Public Property IRPF() As Boolean
        Get
            Return Me._IRPF
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("IRPF")
            Me._IRPF = StructuralObject.SetValidValue(value, "IRPF")
            Me.ReportPropertyChanged("IRPF")
        End Set
    End Property
    Private _IRPF As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property CRA() As String
        Get
            Return Me._CRA
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CRA")
            Me._CRA = StructuralObject.SetValidValue(value, True, "CRA")
            Me.ReportPropertyChanged("CRA")
        End Set
    End Property
    Private _CRA As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property DESCRIPCION() As String
        Get
            Return Me._DESCRIPCION
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("DESCRIPCION")
            Me._DESCRIPCION = StructuralObject.SetValidValue(value, True, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "OTRASRETRIBUCIONES_FK_01", "PERSONAS")>  _
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.OTRASRETRIBUCIONES_FK_01", "PERSONAS").Value
        End Get
        Set(ByVal value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.OTRASRETRIBUCIONES_FK_01", "PERSONAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False),  _
     DataMemberAttribute()>  _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.OTRASRETRIBUCIONES_FK_01", "PERSONAS")
        End Get
        Set(ByVal value As EntityReference(Of PERSONAS))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.OTRASRETRIBUCIONES_FK_01", "PERSONAS", value)
            End If
        End Set
    End Property
End Class

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="PAGINASWEBINTRANET"),  _
 DataContract(IsReference:=True)>  _
Public Class PAGINASWEBINTRANET
    Inherits EntityObject
    Public Shared Function CreatePAGINASWEBINTRANET(ByVal iDPAGINAWEBINTRANET As Decimal) As PAGINASWEBINTRANET
        Dim entidad As New PAGINASWEBINTRANET

        entidad.IDPAGINAWEBINTRANET = iDPAGINAWEBINTRANET

        Return entidad
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),  _
     DataMemberAttribute()>  _
    Public Property IDPAGINAWEBINTRANET() As Decimal
        Get
            Return Me._IDPAGINAWEBINTRANET
        End Get
        Set(ByVal value As Decimal)
            If (Me._IDPAGINAWEBINTRANET <> value) Then
                Me.ReportPropertyChanging("IDPAGINAWEBINTRANET")
                Me._IDPAGINAWEBINTRANET = StructuralObject.SetValidValue(value, "IDPAGINAWEBINTRANET")
                Me.ReportPropertyChanged("IDPAGINAWEBINTRANET")
            End If
        End Set
    End Property
    Private _IDPAGINAWEBINTRANET As Decimal

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property NOMBRE() As String
        Get
            Return Me._NOMBRE
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("NOMBRE")
            Me._NOMBRE = StructuralObject.SetValidValue(value, True, "NOMBRE")
            Me.ReportPropertyChanged("NOMBRE")
        End Set
    End Property
    Private _NOMBRE As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property NIVEL() As Nullable(Of Integer)
        Get
            Return Me._NIVEL
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("NIVEL")
            Me._NIVEL = StructuralObject.SetValidValue(value, "NIVEL")
            Me.ReportPropertyChanged("NIVEL")
        End Set
    End Property
    Private _NIVEL As Nullable(Of Integer)

End Class

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="PARTIDOSPOLITICOS"),  _
 DataContract(IsReference:=True)>  _
Public Class PARTIDOSPOLITICOS
    Inherits EntityObject
    Public Shared Function CreatePARTIDOSPOLITICOS(ByVal iDPARTIDOPOLITICO As Integer) As PARTIDOSPOLITICOS
        Dim entidad As New PARTIDOSPOLITICOS

        entidad.IDPARTIDOPOLITICO = iDPARTIDOPOLITICO

        Return entidad
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),  _
     DataMemberAttribute()>  _
    Public Property IDPARTIDOPOLITICO() As Integer
        Get
            Return Me._IDPARTIDOPOLITICO
        End Get
        Set(ByVal value As Integer)
            If (Me._IDPARTIDOPOLITICO <> value) Then
                Me.ReportPropertyChanging("IDPARTIDOPOLITICO")
                Me._IDPARTIDOPOLITICO = StructuralObject.SetValidValue(value, "IDPARTIDOPOLITICO")
                Me.ReportPropertyChanged("IDPARTIDOPOLITICO")
            End If
        End Set
    End Property
    Private _IDPARTIDOPOLITICO As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property NOMBRE() As String
        Get
            Return Me._NOMBRE
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("NOMBRE")
            Me._NOMBRE = StructuralObject.SetValidValue(value, True, "NOMBRE")
            Me.ReportPropertyChanged("NOMBRE")
        End Set
    End Property
    Private _NOMBRE As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property FECHABAJA() As Nullable(Of Date)
        Get
            Return Me._FECHABAJA
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("FECHABAJA")
            Me._FECHABAJA = StructuralObject.SetValidValue(value, "FECHABAJA")
            Me.ReportPropertyChanged("FECHABAJA")
        End Set
    End Property
    Private _FECHABAJA As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property PORCENTAJEAPARTIDO() As Nullable(Of Decimal)
        Get
            Return Me._PORCENTAJEAPARTIDO
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("PORCENTAJEAPARTIDO")
            Me._PORCENTAJEAPARTIDO = StructuralObject.SetValidValue(value, "PORCENTAJEAPARTIDO")
            Me.ReportPropertyChanged("PORCENTAJEAPARTIDO")
        End Set
    End Property
    Private _PORCENTAJEAPARTIDO As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property PORCENTAJEAPERSONA() As Nullable(Of Decimal)
        Get
            Return Me._PORCENTAJEAPERSONA
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("PORCENTAJEAPERSONA")
            Me._PORCENTAJEAPERSONA = StructuralObject.SetValidValue(value, "PORCENTAJEAPERSONA")
            Me.ReportPropertyChanged("PORCENTAJEAPERSONA")
        End Set
    End Property
    Private _PORCENTAJEAPERSONA As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property CANTIDADAPARTIDO() As Nullable(Of Decimal)
        Get
            Return Me._CANTIDADAPARTIDO
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("CANTIDADAPARTIDO")
            Me._CANTIDADAPARTIDO = StructuralObject.SetValidValue(value, "CANTIDADAPARTIDO")
            Me.ReportPropertyChanged("CANTIDADAPARTIDO")
        End Set
    End Property
    Private _CANTIDADAPARTIDO As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property CANTIDADAPERSONA() As Nullable(Of Decimal)
        Get
            Return Me._CANTIDADAPERSONA
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("CANTIDADAPERSONA")
            Me._CANTIDADAPERSONA = StructuralObject.SetValidValue(value, "CANTIDADAPERSONA")
            Me.ReportPropertyChanged("CANTIDADAPERSONA")
        End Set
    End Property
    Private _CANTIDADAPERSONA As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property NUMERODIPUTADOS() As Nullable(Of Integer)
        Get
            Return Me._NUMERODIPUTADOS
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("NUMERODIPUTADOS")
            Me._NUMERODIPUTADOS = StructuralObject.SetValidValue(value, "NUMERODIPUTADOS")
            Me.ReportPropertyChanged("NUMERODIPUTADOS")
        End Set
    End Property
    Private _NUMERODIPUTADOS As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property [ALIAS]() As String
        Get
            Return Me._ALIAS
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ALIAS")
            Me._ALIAS = StructuralObject.SetValidValue(value, True, "ALIAS")
            Me.ReportPropertyChanged("ALIAS")
        End Set
    End Property
    Private _ALIAS As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property IBAN() As String
        Get
            Return Me._IBAN
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("IBAN")
            Me._IBAN = StructuralObject.SetValidValue(value, True, "IBAN")
            Me.ReportPropertyChanged("IBAN")
        End Set
    End Property
    Private _IBAN As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property DIRECCION() As String
        Get
            Return Me._DIRECCION
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("DIRECCION")
            Me._DIRECCION = StructuralObject.SetValidValue(value, True, "DIRECCION")
            Me.ReportPropertyChanged("DIRECCION")
        End Set
    End Property
    Private _DIRECCION As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property POBLACION() As String
        Get
            Return Me._POBLACION
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("POBLACION")
            Me._POBLACION = StructuralObject.SetValidValue(value, True, "POBLACION")
            Me.ReportPropertyChanged("POBLACION")
        End Set
    End Property
    Private _POBLACION As String

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERSONASLEGISLATURAS_FK_02", "PERSONASLEGISLATURAS")>  _
    Public Property PERSONASLEGISLATURAS() As EntityCollection(Of PERSONASLEGISLATURAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONASLEGISLATURAS)("Model.PERSONASLEGISLATURAS_FK_02", "PERSONASLEGISLATURAS")
        End Get
        Set(ByVal value As EntityCollection(Of PERSONASLEGISLATURAS))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONASLEGISLATURAS)("Model.PERSONASLEGISLATURAS_FK_02", "PERSONASLEGISLATURAS", value)
            End If
        End Set
    End Property
End Class

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="PERCEPTORES"),  _
 DataContract(IsReference:=True)>  _
Public Class PERCEPTORES
    Inherits EntityObject
    Public Shared Function CreatePERCEPTORES(ByVal iDPERCEPTOR As Integer, ByVal rENTASOBTENIDASENCEUTAOMELILLA As Boolean) As PERCEPTORES
        Dim percetores As New PERCEPTORES

        percetores.IDPERCEPTOR = iDPERCEPTOR
        percetores.RENTASOBTENIDASENCEUTAOMELILLA = rENTASOBTENIDASENCEUTAOMELILLA

        Return percetores
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),  _
     DataMemberAttribute()>  _
    Public Property IDPERCEPTOR() As Integer
        Get
            Return Me._IDPERCEPTOR
        End Get
        Set(ByVal value As Integer)
            If (Me._IDPERCEPTOR <> value) Then
                Me.ReportPropertyChanging("IDPERCEPTOR")
                Me._IDPERCEPTOR = StructuralObject.SetValidValue(value, "IDPERCEPTOR")
                Me.ReportPropertyChanged("IDPERCEPTOR")
            End If
        End Set
    End Property
    Private _IDPERCEPTOR As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property NIFPERCEPTOR() As String
        Get
            Return Me._NIFPERCEPTOR
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("NIFPERCEPTOR")
            Me._NIFPERCEPTOR = StructuralObject.SetValidValue(value, True, "NIFPERCEPTOR")
            Me.ReportPropertyChanged("NIFPERCEPTOR")
        End Set
    End Property
    Private _NIFPERCEPTOR As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property NIFREPRESENTANTE() As String
        Get
            Return Me._NIFREPRESENTANTE
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("NIFREPRESENTANTE")
            Me._NIFREPRESENTANTE = StructuralObject.SetValidValue(value, True, "NIFREPRESENTANTE")
            Me.ReportPropertyChanged("NIFREPRESENTANTE")
        End Set
    End Property
    Private _NIFREPRESENTANTE As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property APELLIDOSNOMBREDENOMINACION() As String
        Get
            Return Me._APELLIDOSNOMBREDENOMINACION
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("APELLIDOSNOMBREDENOMINACION")
            Me._APELLIDOSNOMBREDENOMINACION = StructuralObject.SetValidValue(value, True, "APELLIDOSNOMBREDENOMINACION")
            Me.ReportPropertyChanged("APELLIDOSNOMBREDENOMINACION")
        End Set
    End Property
    Private _APELLIDOSNOMBREDENOMINACION As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property CODIGOPROVINCIA() As String
        Get
            Return Me._CODIGOPROVINCIA
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CODIGOPROVINCIA")
            Me._CODIGOPROVINCIA = StructuralObject.SetValidValue(value, True, "CODIGOPROVINCIA")
            Me.ReportPropertyChanged("CODIGOPROVINCIA")
        End Set
    End Property
    Private _CODIGOPROVINCIA As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),  _
     DataMemberAttribute()>  _
    Public Property RENTASOBTENIDASENCEUTAOMELILLA() As Boolean
        Get
            Return Me._RENTASOBTENIDASENCEUTAOMELILLA
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("RENTASOBTENIDASENCEUTAOMELILLA")
            Me._RENTASOBTENIDASENCEUTAOMELILLA = StructuralObject.SetValidValue(value, "RENTASOBTENIDASENCEUTAOMELILLA")
            Me.ReportPropertyChanged("RENTASOBTENIDASENCEUTAOMELILLA")
        End Set
    End Property
    Private _RENTASOBTENIDASENCEUTAOMELILLA As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property IDPERSONA() As Nullable(Of Integer)
        Get
            Return Me._IDPERSONA
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Nullable(Of Integer)

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "DEVENGOS_FK_06", "DEVENGOS")>  _
    Public Property DEVENGOS() As EntityCollection(Of DEVENGOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DEVENGOS)("Model.DEVENGOS_FK_06", "DEVENGOS")
        End Get
        Set(ByVal value As EntityCollection(Of DEVENGOS))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DEVENGOS)("Model.DEVENGOS_FK_06", "DEVENGOS", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PERCEPTORES_FK_01", "PROVINCIAS")>  _
    Public Property PROVINCIAS() As PROVINCIAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PROVINCIAS)("Model.PERCEPTORES_FK_01", "PROVINCIAS").Value
        End Get
        Set(ByVal value As PROVINCIAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PROVINCIAS)("Model.PERCEPTORES_FK_01", "PROVINCIAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False),  _
     DataMemberAttribute()>  _
    Public Property PROVINCIASReference() As EntityReference(Of PROVINCIAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PROVINCIAS)("Model.PERCEPTORES_FK_01", "PROVINCIAS")
        End Get
        Set(ByVal value As EntityReference(Of PROVINCIAS))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PROVINCIAS)("Model.PERCEPTORES_FK_01", "PROVINCIAS", value)
            End If
        End Set
    End Property
End Class

#End Region
