Option Strict Off
Option Explicit On

<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="ROLESDEPARTAMENTOSCH"),
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True),
 Global.System.Serializable()>
Public Class ROLESDEPARTAMENTOSCH
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
#Region "Método de generador"
    '''<summary>
    ''' Crear un nuevo objeto ROLESDEPARTAMENTOSCH.
    '''</summary>
    '''<param name="iDROL">Valor inicial de la propiedad IDROL.</param>
    Public Shared Function CreateROLESDEPARTAMENTOSCH(ByVal iDROL As Global.System.Int32) As ROLESDEPARTAMENTOSCH
        Dim nuevoRol As New ROLESDEPARTAMENTOSCH()
        nuevoRol.IDROL = iDROL
        Return nuevoRol
    End Function
#End Region
#Region "Propiedades primitivas"
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IDROL() As Global.System.Int32
        Get
            Return Me._IDROL
        End Get
        Set
            If (Me._IDROL <> Value) Then
                Me.ReportPropertyChanging("IDROL")
                Me._IDROL = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDROL")
                Me.ReportPropertyChanged("IDROL")
            End If
        End Set
    End Property
    Private _IDROL As Global.System.Int32
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IDDEPARTAMENTOCH() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDDEPARTAMENTOCH
        End Get
        Set
            Me.ReportPropertyChanging("IDDEPARTAMENTOCH")
            Me._IDDEPARTAMENTOCH = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDDEPARTAMENTOCH")
            Me.ReportPropertyChanged("IDDEPARTAMENTOCH")
        End Set
    End Property
    Private _IDDEPARTAMENTOCH As Global.System.Nullable(Of Global.System.Int32)
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IDTIPOROL() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDTIPOROL
        End Get
        Set
            Me.ReportPropertyChanging("IDTIPOROL")
            Me._IDTIPOROL = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDTIPOROL")
            Me.ReportPropertyChanged("IDTIPOROL")
        End Set
    End Property
    Private _IDTIPOROL As Global.System.Nullable(Of Global.System.Int32)
#End Region
#Region "Propiedades de navegación"
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "ROLESDEPARTAMENTOSCH_FK1", "DEPARTAMENTOSCH"),
     Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),
     Global.System.Xml.Serialization.SoapIgnoreAttribute()>
    Public Property DEPARTAMENTOSCH() As DEPARTAMENTOSCH
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DEPARTAMENTOSCH)("Model.ROLESDEPARTAMENTOSCH_FK1", "DEPARTAMENTOSCH").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DEPARTAMENTOSCH)("Model.ROLESDEPARTAMENTOSCH_FK1", "DEPARTAMENTOSCH").Value = value
        End Set
    End Property
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.ComponentModel.Browsable(False)>
    Public Property DEPARTAMENTOSCHReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of DEPARTAMENTOSCH)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DEPARTAMENTOSCH)("Model.ROLESDEPARTAMENTOSCH_FK1", "DEPARTAMENTOSCH")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DEPARTAMENTOSCH)("Model.ROLESDEPARTAMENTOSCH_FK1", "DEPARTAMENTOSCH", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "ROLESDEPARTAMENTOSCH_FK2", "ENUMERACIONES"),
     Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),
     Global.System.Xml.Serialization.SoapIgnoreAttribute()>
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ROLESDEPARTAMENTOSCH_FK2", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ROLESDEPARTAMENTOSCH_FK2", "ENUMERACIONES").Value = value
        End Set
    End Property
    ''' <summary>
    ''' No hay documentación de propiedad disponible.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.ComponentModel.Browsable(False)>
    Public Property ENUMERACIONESReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.ROLESDEPARTAMENTOSCH_FK2", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.ROLESDEPARTAMENTOSCH_FK2", "ENUMERACIONES", value)
            End If
        End Set
    End Property
#End Region
End Class
