Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TRABAJADORTIEMPOPARCIAL"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class TRABAJADORTIEMPOPARCIAL
    Inherits EntityObject
    
	''' <summary>
	''' Método para crear un objeto <see cref="TRABAJADORTIEMPOPARCIAL"/> 
	''' </summary>
	''' <param name="iDTRABAJADORTIEMPOPARCIAL">Valor inicial de la propiedad <see cref="TRABAJADORTIEMPOPARCIAL.IDTRABAJADORTIEMPOPARCIAL"/></param>
	''' <param name="pORCENTAJEPARCIALIDAD">Valor inicial de la propiedad <see cref="TRABAJADORTIEMPOPARCIAL.PORCENTAJEPARCIALIDAD"/></param>
    Public Shared Function CreateTRABAJADORTIEMPOPARCIAL(ByVal iDTRABAJADORTIEMPOPARCIAL As Int32, ByVal pORCENTAJEPARCIALIDAD As Decimal) As TRABAJADORTIEMPOPARCIAL
        Dim entidad As New TRABAJADORTIEMPOPARCIAL()
        entidad.IDTRABAJADORTIEMPOPARCIAL = iDTRABAJADORTIEMPOPARCIAL
        entidad.PORCENTAJEPARCIALIDAD = pORCENTAJEPARCIALIDAD
        Return entidad
    End Function

    '''<summary>
    ''' Obtiene o establece la propiedad IDTRABAJADORTIEMPOPARCIAL
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDTRABAJADORTIEMPOPARCIAL() As Int32
        Get
            Return Me._IDTRABAJADORTIEMPOPARCIAL
        End Get
        Set
            If (Me._IDTRABAJADORTIEMPOPARCIAL <> value) Then
                Me.ReportPropertyChanging("IDTRABAJADORTIEMPOPARCIAL")
                Me._IDTRABAJADORTIEMPOPARCIAL = StructuralObject.SetValidValue(value, "IDTRABAJADORTIEMPOPARCIAL")
                Me.ReportPropertyChanged("IDTRABAJADORTIEMPOPARCIAL")
            End If
        End Set
    End Property
    Private _IDTRABAJADORTIEMPOPARCIAL As Int32

    '''<summary>
    ''' Obtiene o establece la propiedad IDPERSONA
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDPERSONA() As System.Nullable(Of Int32)
        Get
            Return Me._IDPERSONA
        End Get
        Set
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As System.Nullable(Of Int32)

    '''<summary>
    ''' Obtiene o establece la propiedad FECHAINICIO
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAINICIO() As System.Nullable(Of Date)
        Get
            Return Me._FECHAINICIO
        End Get
        Set
            Me.ReportPropertyChanging("FECHAINICIO")
            Me._FECHAINICIO = StructuralObject.SetValidValue(value, "FECHAINICIO")
            Me.ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property
    Private _FECHAINICIO As System.Nullable(Of Date)

    '''<summary>
    ''' Obtiene o establece la propiedad FECHAFIN
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAFIN() As System.Nullable(Of Date)
        Get
            Return Me._FECHAFIN
        End Get
        Set
            Me.ReportPropertyChanging("FECHAFIN")
            Me._FECHAFIN = StructuralObject.SetValidValue(value, "FECHAFIN")
            Me.ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
    Private _FECHAFIN As System.Nullable(Of Date)

    '''<summary>
    ''' Obtiene o establece la propiedad PORCENTAJEPARCIALIDAD
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PORCENTAJEPARCIALIDAD() As Decimal
        Get
            Return Me._PORCENTAJEPARCIALIDAD
        End Get
        Set
            Me.ReportPropertyChanging("PORCENTAJEPARCIALIDAD")
            Me._PORCENTAJEPARCIALIDAD = StructuralObject.SetValidValue(value, "PORCENTAJEPARCIALIDAD")
            Me.ReportPropertyChanged("PORCENTAJEPARCIALIDAD")
        End Set
    End Property
    Private _PORCENTAJEPARCIALIDAD As Decimal

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "TRABAJADORTIEMPOPARCIAL_FK_01", "PERSONAS")>  _
    Public Property PERSONAS As PERSONAS
        Get
            Return Me.PERSONASReference.Value
        End Get
        Set
            Me.PERSONASReference.Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TRABAJADORTIEMPOPARCIAL_FK_01", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.TRABAJADORTIEMPOPARCIAL_FK_01", "PERSONAS", value)
            End If
        End Set
    End Property

End Class
