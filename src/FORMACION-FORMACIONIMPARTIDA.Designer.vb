Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="FORMACION")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Partial Public Class FORMACION
    Inherits EntityObject

    Public Shared Function CreateFORMACION(iDFORMACION As Integer, aPROVECHAMIENTO As Boolean, aPTOCPH As Boolean, oFICIAL As Boolean) As FORMACION
        Dim e As FORMACION = New FORMACION
        e.IDFORMACION = iDFORMACION
        e.APROVECHAMIENTO = aPROVECHAMIENTO
        e.APTOCPH = aPTOCPH
        e.OFICIAL = oFICIAL
        Return e
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDFORMACION() As Integer
        Get
            Return _IDFORMACION
        End Get
        Set(value As Integer)
            If (_IDFORMACION <> value) Then
                ReportPropertyChanging("IDFORMACION")
                _IDFORMACION = StructuralObject.SetValidValue(value, "IDFORMACION")
                ReportPropertyChanged("IDFORMACION")
            End If
        End Set
    End Property
    Private _IDFORMACION As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NUM_REGISTRO() As String
        Get
            Return _NUM_REGISTRO
        End Get
        Set(value As String)
            ReportPropertyChanging("NUM_REGISTRO")
            _NUM_REGISTRO = StructuralObject.SetValidValue(value, True, "NUM_REGISTRO")
            ReportPropertyChanged("NUM_REGISTRO")
        End Set
    End Property
    Private _NUM_REGISTRO As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NOMBRE_CURSO() As String
        Get
            Return _NOMBRE_CURSO
        End Get
        Set(value As String)
            ReportPropertyChanging("NOMBRE_CURSO")
            _NOMBRE_CURSO = StructuralObject.SetValidValue(value, True, "NOMBRE_CURSO")
            ReportPropertyChanged("NOMBRE_CURSO")
        End Set
    End Property
    Private _NOMBRE_CURSO As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CENTRO() As String
        Get
            Return _CENTRO
        End Get
        Set(value As String)
            ReportPropertyChanging("CENTRO")
            _CENTRO = StructuralObject.SetValidValue(value, True, "CENTRO")
            ReportPropertyChanged("CENTRO")
        End Set
    End Property
    Private _CENTRO As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHA_EXPEDICION() As Nullable(Of DateTime)
        Get
            Return _FECHA_EXPEDICION
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("FECHA_EXPEDICION")
            _FECHA_EXPEDICION = StructuralObject.SetValidValue(value, "FECHA_EXPEDICION")
            ReportPropertyChanged("FECHA_EXPEDICION")
        End Set
    End Property
    Private _FECHA_EXPEDICION As Nullable(Of DateTime)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DURACION() As Nullable(Of Integer)
        Get
            Return _DURACION
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("DURACION")
            _DURACION = StructuralObject.SetValidValue(value, "DURACION")
            ReportPropertyChanged("DURACION")
        End Set
    End Property
    Private _DURACION As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDPERSONA() As Nullable(Of Integer)
        Get
            Return _IDPERSONA
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDPERSONA")
            _IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHA_INSCRIPCION_PROVISIONAL() As Nullable(Of DateTime)
        Get
            Return _FECHA_INSCRIPCION_PROVISIONAL
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("FECHA_INSCRIPCION_PROVISIONAL")
            _FECHA_INSCRIPCION_PROVISIONAL = StructuralObject.SetValidValue(value, "FECHA_INSCRIPCION_PROVISIONAL")
            ReportPropertyChanged("FECHA_INSCRIPCION_PROVISIONAL")
        End Set
    End Property
    Private _FECHA_INSCRIPCION_PROVISIONAL As Nullable(Of DateTime)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHA_INSCRIPCION_DEFINITIVA() As Nullable(Of DateTime)
        Get
            Return _FECHA_INSCRIPCION_DEFINITIVA
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("FECHA_INSCRIPCION_DEFINITIVA")
            _FECHA_INSCRIPCION_DEFINITIVA = StructuralObject.SetValidValue(value, "FECHA_INSCRIPCION_DEFINITIVA")
            ReportPropertyChanged("FECHA_INSCRIPCION_DEFINITIVA")
        End Set
    End Property
    Private _FECHA_INSCRIPCION_DEFINITIVA As Nullable(Of DateTime)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property APROVECHAMIENTO() As Boolean
        Get
            Return _APROVECHAMIENTO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("APROVECHAMIENTO")
            _APROVECHAMIENTO = StructuralObject.SetValidValue(value, "APROVECHAMIENTO")
            ReportPropertyChanged("APROVECHAMIENTO")
        End Set
    End Property
    Private _APROVECHAMIENTO As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property APTOCPH() As Boolean
        Get
            Return _APTOCPH
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("APTOCPH")
            _APTOCPH = StructuralObject.SetValidValue(value, "APTOCPH")
            ReportPropertyChanged("APTOCPH")
        End Set
    End Property
    Private _APTOCPH As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property OFICIAL() As Boolean
        Get
            Return _OFICIAL
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("OFICIAL")
            _OFICIAL = StructuralObject.SetValidValue(value, "OFICIAL")
            ReportPropertyChanged("OFICIAL")
        End Set
    End Property
    Private _OFICIAL As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RUTA() As String
        Get
            Return _RUTA
        End Get
        Set(value As String)
            ReportPropertyChanging("RUTA")
            _RUTA = StructuralObject.SetValidValue(value, True, "RUTA")
            ReportPropertyChanged("RUTA")
        End Set
    End Property
    Private _RUTA As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NIF() As String
        Get
            Return _NIF
        End Get
        Set(value As String)
            ReportPropertyChanging("NIF")
            _NIF = StructuralObject.SetValidValue(value, True, "NIF")
            ReportPropertyChanged("NIF")
        End Set
    End Property
    Private _NIF As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDCURSO() As Nullable(Of Integer)
        Get
            Return _IDCURSO
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDCURSO")
            _IDCURSO = StructuralObject.SetValidValue(value, "IDCURSO")
            ReportPropertyChanged("IDCURSO")
        End Set
    End Property
    Private _IDCURSO As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NOTA() As Nullable(Of Decimal)
        Get
            Return _NOTA
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("NOTA")
            _NOTA = StructuralObject.SetValidValue(value, "NOTA")
            ReportPropertyChanged("NOTA")
        End Set
    End Property
    Private _NOTA As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property OBSERVACIONES() As String
        Get
            Return _OBSERVACIONES
        End Get
        Set(value As String)
            ReportPropertyChanging("OBSERVACIONES")
            _OBSERVACIONES = StructuralObject.SetValidValue(value, True, "OBSERVACIONES")
            ReportPropertyChanged("OBSERVACIONES")
        End Set
    End Property
    Private _OBSERVACIONES As String

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "FORMACION_FK1", "CURSOS")>
    Public Property CURSOS() As CURSOS
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CURSOS)("Model.FORMACION_FK1", "CURSOS").Value
        End Get
        Set(value As CURSOS)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CURSOS)("Model.FORMACION_FK1", "CURSOS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property CURSOSReference() As EntityReference(Of CURSOS)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CURSOS)("Model.FORMACION_FK1", "CURSOS")
        End Get
        Set(value As EntityReference(Of CURSOS))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CURSOS)("Model.FORMACION_FK1", "CURSOS", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "FORMACION_FK_1", "PERSONAS")>
    Public Property PERSONAS() As PERSONAS
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.FORMACION_FK_1", "PERSONAS").Value
        End Get
        Set(value As PERSONAS)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.FORMACION_FK_1", "PERSONAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.FORMACION_FK_1", "PERSONAS")
        End Get
        Set(value As EntityReference(Of PERSONAS))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.FORMACION_FK_1", "PERSONAS", value)
            End If
        End Set
    End Property

End Class

<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="FORMACIONIMPARTIDA")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Partial Public Class FORMACIONIMPARTIDA
    Inherits EntityObject

    Public Shared Function CreateFORMACIONIMPARTIDA(iDFORMACIONIMPARTIDA As Integer, hOMOLOGACIONIAPP As Boolean) As FORMACIONIMPARTIDA
        Dim e As FORMACIONIMPARTIDA = New FORMACIONIMPARTIDA
        e.IDFORMACIONIMPARTIDA = iDFORMACIONIMPARTIDA
        e.HOMOLOGACIONIAPP = hOMOLOGACIONIAPP
        Return e
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDFORMACIONIMPARTIDA() As Integer
        Get
            Return _IDFORMACIONIMPARTIDA
        End Get
        Set(value As Integer)
            If (_IDFORMACIONIMPARTIDA <> value) Then
                ReportPropertyChanging("IDFORMACIONIMPARTIDA")
                _IDFORMACIONIMPARTIDA = StructuralObject.SetValidValue(value, "IDFORMACIONIMPARTIDA")
                ReportPropertyChanged("IDFORMACIONIMPARTIDA")
            End If
        End Set
    End Property
    Private _IDFORMACIONIMPARTIDA As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DENOMINACION() As String
        Get
            Return _DENOMINACION
        End Get
        Set(value As String)
            ReportPropertyChanging("DENOMINACION")
            _DENOMINACION = StructuralObject.SetValidValue(value, True, "DENOMINACION")
            ReportPropertyChanged("DENOMINACION")
        End Set
    End Property
    Private _DENOMINACION As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CENTROENTIDAD() As String
        Get
            Return _CENTROENTIDAD
        End Get
        Set(value As String)
            ReportPropertyChanging("CENTROENTIDAD")
            _CENTROENTIDAD = StructuralObject.SetValidValue(value, True, "CENTROENTIDAD")
            ReportPropertyChanged("CENTROENTIDAD")
        End Set
    End Property
    Private _CENTROENTIDAD As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property HOMOLOGACIONIAPP() As Boolean
        Get
            Return _HOMOLOGACIONIAPP
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("HOMOLOGACIONIAPP")
            _HOMOLOGACIONIAPP = StructuralObject.SetValidValue(value, "HOMOLOGACIONIAPP")
            ReportPropertyChanged("HOMOLOGACIONIAPP")
        End Set
    End Property
    Private _HOMOLOGACIONIAPP As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAEXPEDICION() As Nullable(Of DateTime)
        Get
            Return _FECHAEXPEDICION
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("FECHAEXPEDICION")
            _FECHAEXPEDICION = StructuralObject.SetValidValue(value, "FECHAEXPEDICION")
            ReportPropertyChanged("FECHAEXPEDICION")
        End Set
    End Property
    Private _FECHAEXPEDICION As Nullable(Of DateTime)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORAS() As Nullable(Of Decimal)
        Get
            Return _HORAS
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("HORAS")
            _HORAS = StructuralObject.SetValidValue(value, "HORAS")
            ReportPropertyChanged("HORAS")
        End Set
    End Property
    Private _HORAS As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MINUTOS() As Nullable(Of Decimal)
        Get
            Return _MINUTOS
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("MINUTOS")
            _MINUTOS = StructuralObject.SetValidValue(value, "MINUTOS")
            ReportPropertyChanged("MINUTOS")
        End Set
    End Property
    Private _MINUTOS As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDTIPODOCENCIA() As Nullable(Of Integer)
        Get
            Return _IDTIPODOCENCIA
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDTIPODOCENCIA")
            _IDTIPODOCENCIA = StructuralObject.SetValidValue(value, "IDTIPODOCENCIA")
            ReportPropertyChanged("IDTIPODOCENCIA")
        End Set
    End Property
    Private _IDTIPODOCENCIA As Nullable(Of Integer)

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "FORMACIONIMPARTIDA_FK1", "ENUMERACIONES")>
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.FORMACIONIMPARTIDA_FK1", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.FORMACIONIMPARTIDA_FK1", "ENUMERACIONES").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.FORMACIONIMPARTIDA_FK1", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.FORMACIONIMPARTIDA_FK1", "ENUMERACIONES", value)
            End If
        End Set
    End Property

End Class
