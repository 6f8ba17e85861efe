Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="COMPLEMENTONIVEL"),
 Serializable(),
 DataContractAttribute(IsReference:=True)>
Public Class COMPLEMENTONIVEL
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    ''' Create a new COMPLEMENTONIVEL object.
    '''</summary>
    '''<param name="iDCOMPLEMENTONIVEL">Initial value of the IDCOMPLEMENTONIVEL property.</param>
    Public Shared Function CreateCOMPLEMENTONIVEL(iDCOMPLEMENTONIVEL As Integer) As COMPLEMENTONIVEL
        Dim entity As New COMPLEMENTONIVEL()
        entity.IDCOMPLEMENTONIVEL = iDCOMPLEMENTONIVEL
        Return entity
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
     DataMemberAttribute()>
    Public Property IDCOMPLEMENTONIVEL As Integer
        Get
            Return Me._IDCOMPLEMENTONIVEL
        End Get
        Set(value As Integer)
            If Me._IDCOMPLEMENTONIVEL <> value Then
                Me.ReportPropertyChanging("IDCOMPLEMENTONIVEL")
                Me._IDCOMPLEMENTONIVEL = StructuralObject.SetValidValue(value, "IDCOMPLEMENTONIVEL")
                Me.ReportPropertyChanged("IDCOMPLEMENTONIVEL")
            End If
        End Set
    End Property
    Private _IDCOMPLEMENTONIVEL As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property IMPORTEANUAL As Nullable(Of Decimal)
        Get
            Return Me._IMPORTEANUAL
        End Get
        Set(value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("IMPORTEANUAL")
            Me._IMPORTEANUAL = StructuralObject.SetValidValue(value, "IMPORTEANUAL")
            Me.ReportPropertyChanged("IMPORTEANUAL")
        End Set
    End Property
    Private _IMPORTEANUAL As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property IMPORTEMENSUAL As Nullable(Of Decimal)
        Get
            Return Me._IMPORTEMENSUAL
        End Get
        Set(value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("IMPORTEMENSUAL")
            Me._IMPORTEMENSUAL = StructuralObject.SetValidValue(value, "IMPORTEMENSUAL")
            Me.ReportPropertyChanged("IMPORTEMENSUAL")
        End Set
    End Property
    Private _IMPORTEMENSUAL As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property IDNIVEL As Nullable(Of Integer)
        Get
            Return Me._IDNIVEL
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("IDNIVEL")
            Me._IDNIVEL = StructuralObject.SetValidValue(value, "IDNIVEL")
            Me.ReportPropertyChanged("IDNIVEL")
        End Set
    End Property
    Private _IDNIVEL As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property IDRPT As Nullable(Of Integer)
        Get
            Return Me._IDRPT
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("IDRPT")
            Me._IDRPT = StructuralObject.SetValidValue(value, "IDRPT")
            Me.ReportPropertyChanged("IDRPT")
        End Set
    End Property
    Private _IDRPT As Nullable(Of Integer)

#End Region

#Region "Navigation Properties"

    <XmlIgnoreAttribute(),
     SoapIgnoreAttribute(),
     DataMemberAttribute(),
     EdmRelationshipNavigationPropertyAttribute("Model", "COMPLEMENTONIVEL_FK1", "NIVEL")>
    Public Property NIVEL As NIVEL
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.COMPLEMENTONIVEL_FK1", "NIVEL").Value
        End Get
        Set(value As NIVEL)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.COMPLEMENTONIVEL_FK1", "NIVEL").Value = value
        End Set
    End Property

    <BrowsableAttribute(False),
     DataMemberAttribute()>
    Public Property NIVELReference As EntityReference(Of NIVEL)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.COMPLEMENTONIVEL_FK1", "NIVEL")
        End Get
        Set(value As EntityReference(Of NIVEL))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NIVEL)("Model.COMPLEMENTONIVEL_FK1", "NIVEL", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),
     SoapIgnoreAttribute(),
     DataMemberAttribute(),
     EdmRelationshipNavigationPropertyAttribute("Model", "COMPLEMENTONIVEL_FK2", "RPT")>
    Public Property RPT As RPT
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RPT)("Model.COMPLEMENTONIVEL_FK2", "RPT").Value
        End Get
        Set(value As RPT)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RPT)("Model.COMPLEMENTONIVEL_FK2", "RPT").Value = value
        End Set
    End Property

    <BrowsableAttribute(False),
     DataMemberAttribute()>
    Public Property RPTReference As EntityReference(Of RPT)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RPT)("Model.COMPLEMENTONIVEL_FK2", "RPT")
        End Get
        Set(value As EntityReference(Of RPT))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RPT)("Model.COMPLEMENTONIVEL_FK2", "RPT", value)
            End If
        End Set
    End Property

#End Region

End Class

<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="COMPLEMENTOSCARRERA"),
 Serializable(),
 DataContractAttribute(IsReference:=True)>
Public Class COMPLEMENTOSCARRERA
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    ''' Create a new COMPLEMENTOSCARRERA object.
    '''</summary>
    '''<param name="iDCOMCARR">Initial value of the IDCOMCARR property.</param>
    Public Shared Function CreateCOMPLEMENTOSCARRERA(iDCOMCARR As Integer) As COMPLEMENTOSCARRERA
        Dim entity As New COMPLEMENTOSCARRERA()
        entity.IDCOMCARR = iDCOMCARR
        Return entity
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
     DataMemberAttribute()>
    Public Property IDCOMCARR As Integer
        Get
            Return Me._IDCOMCARR
        End Get
        Set(value As Integer)
            If Me._IDCOMCARR <> value Then
                Me.ReportPropertyChanging("IDCOMCARR")
                Me._IDCOMCARR = StructuralObject.SetValidValue(value, "IDCOMCARR")
                Me.ReportPropertyChanged("IDCOMCARR")
            End If
        End Set
    End Property
    Private _IDCOMCARR As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property IDPERSONA As Nullable(Of Integer)
        Get
            Return Me._IDPERSONA
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property FECHAINICIO As Nullable(Of Date)
        Get
            Return Me._FECHAINICIO
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("FECHAINICIO")
            Me._FECHAINICIO = StructuralObject.SetValidValue(value, "FECHAINICIO")
            Me.ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property
    Private _FECHAINICIO As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property IDGRUPO As Nullable(Of Integer)
        Get
            Return Me._IDGRUPO
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("IDGRUPO")
            Me._IDGRUPO = StructuralObject.SetValidValue(value, "IDGRUPO")
            Me.ReportPropertyChanged("IDGRUPO")
        End Set
    End Property
    Private _IDGRUPO As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property CANTIDAD As Nullable(Of Decimal)
        Get
            Return Me._CANTIDAD
        End Get
        Set(value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("CANTIDAD")
            Me._CANTIDAD = StructuralObject.SetValidValue(value, "CANTIDAD")
            Me.ReportPropertyChanged("CANTIDAD")
        End Set
    End Property
    Private _CANTIDAD As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property IDTRAMO As Nullable(Of Integer)
        Get
            Return Me._IDTRAMO
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("IDTRAMO")
            Me._IDTRAMO = StructuralObject.SetValidValue(value, "IDTRAMO")
            Me.ReportPropertyChanged("IDTRAMO")
        End Set
    End Property
    Private _IDTRAMO As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property FECHAFIN As Nullable(Of Date)
        Get
            Return Me._FECHAFIN
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("FECHAFIN")
            Me._FECHAFIN = StructuralObject.SetValidValue(value, "FECHAFIN")
            Me.ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
    Private _FECHAFIN As Nullable(Of Date)

#End Region

#Region "Navigation Properties"

    <XmlIgnoreAttribute(),
     SoapIgnoreAttribute(),
     DataMemberAttribute(),
     EdmRelationshipNavigationPropertyAttribute("Model", "COMPLEMENTOSCARRERA_FK1", "PERSONAS")>
    Public Property PERSONAS As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.COMPLEMENTOSCARRERA_FK1", "PERSONAS").Value
        End Get
        Set(value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.COMPLEMENTOSCARRERA_FK1", "PERSONAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False),
     DataMemberAttribute()>
    Public Property PERSONASReference As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.COMPLEMENTOSCARRERA_FK1", "PERSONAS")
        End Get
        Set(value As EntityReference(Of PERSONAS))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.COMPLEMENTOSCARRERA_FK1", "PERSONAS", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),
     SoapIgnoreAttribute(),
     DataMemberAttribute(),
     EdmRelationshipNavigationPropertyAttribute("Model", "COMPLEMENTOSCARRERA_FK2", "GRUPO")>
    Public Property GRUPO As GRUPO
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.COMPLEMENTOSCARRERA_FK2", "GRUPO").Value
        End Get
        Set(value As GRUPO)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.COMPLEMENTOSCARRERA_FK2", "GRUPO").Value = value
        End Set
    End Property

    <BrowsableAttribute(False),
     DataMemberAttribute()>
    Public Property GRUPOReference As EntityReference(Of GRUPO)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.COMPLEMENTOSCARRERA_FK2", "GRUPO")
        End Get
        Set(value As EntityReference(Of GRUPO))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of GRUPO)("Model.COMPLEMENTOSCARRERA_FK2", "GRUPO", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),
     SoapIgnoreAttribute(),
     DataMemberAttribute(),
     EdmRelationshipNavigationPropertyAttribute("Model", "COMPLEMENTOSCARRERA_FK3", "ENUMERACIONES")>
    Public Property ENUMERACIONES As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.COMPLEMENTOSCARRERA_FK3", "ENUMERACIONES").Value
        End Get
        Set(value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.COMPLEMENTOSCARRERA_FK3", "ENUMERACIONES").Value = value
        End Set
    End Property

    <BrowsableAttribute(False),
     DataMemberAttribute()>
    Public Property ENUMERACIONESReference As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.COMPLEMENTOSCARRERA_FK3", "ENUMERACIONES")
        End Get
        Set(value As EntityReference(Of ENUMERACIONES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.COMPLEMENTOSCARRERA_FK3", "ENUMERACIONES", value)
            End If
        End Set
    End Property

#End Region

End Class
