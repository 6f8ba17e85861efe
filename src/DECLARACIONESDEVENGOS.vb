' Models a DECLARACIONESDEVENGOS row in the Entity Framework ObjectContext model, keyed by
' IDDECLARACION, with a required year and month and an optional declaration date. Setters notify
' the change tracker around each write. The DEVENGOS collection lists the rows linked to this
' declaration through Model.DEVENGOS_FK_08. Two read-only properties are computed from the stored
' values, so they are not mapped columns and raise no change notifications.
Imports System
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<Serializable()>
<EdmEntityType(NamespaceName:="Model", Name:="DECLARACIONESDEVENGOS")>
<DataContract(IsReference:=True)>
Public Class DECLARACIONESDEVENGOS
    Inherits EntityObject

    Private _IDDECLARACION As Integer
    Private _AÑO As Integer
    Private _MES As Integer
    Private _FECHADECLARACION As Nullable(Of Date)

    ''' <summary>
    ''' Takes all three non-nullable columns, so an instance made here already has every required
    ''' field. FECHADECLARACION stays Nothing, which makes Finalizada False.
    ''' </summary>
    Public Shared Function CreateDECLARACIONESDEVENGOS(ByVal iDDECLARACION As Integer, ByVal aÑO As Integer, ByVal mES As Integer) As DECLARACIONESDEVENGOS
        Dim e As DECLARACIONESDEVENGOS = New DECLARACIONESDEVENGOS()
        e.IDDECLARACION = iDDECLARACION
        e.AÑO = aÑO
        e.MES = mES
        Return e
    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property IDDECLARACION As Integer
        Get
            Return _IDDECLARACION
        End Get
        Set(ByVal value As Integer)
            If Not (_IDDECLARACION = value) Then
                ReportPropertyChanging("IDDECLARACION")
                _IDDECLARACION = StructuralObject.SetValidValue(value, "IDDECLARACION")
                ReportPropertyChanged("IDDECLARACION")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property AÑO As Integer
        Get
            Return _AÑO
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("AÑO")
            _AÑO = StructuralObject.SetValidValue(value, "AÑO")
            ReportPropertyChanged("AÑO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property MES As Integer
        Get
            Return _MES
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("MES")
            _MES = StructuralObject.SetValidValue(value, "MES")
            ReportPropertyChanged("MES")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHADECLARACION As Nullable(Of Date)
        Get
            Return _FECHADECLARACION
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHADECLARACION")
            _FECHADECLARACION = StructuralObject.SetValidValue(value, "FECHADECLARACION")
            ReportPropertyChanged("FECHADECLARACION")
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "DEVENGOS_FK_08", "DEVENGOS")>
    Public Property DEVENGOS() As EntityCollection(Of DEVENGOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DEVENGOS)("Model.DEVENGOS_FK_08", "DEVENGOS")
        End Get
        Set(ByVal value As EntityCollection(Of DEVENGOS))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DEVENGOS)("Model.DEVENGOS_FK_08", "DEVENGOS", value)
            End If
        End Set
    End Property

    Public ReadOnly Property AÑOMES
        Get
            ' Builds a display label from the year, the month padded to two digits and the text
            ' returned by tsl5.Utilidades.MesCastellano for that month. For example, MES = 3 gives
            ' "03" and MES = 11 stays "11". PadLeft never truncates, so a longer number keeps all
            ' its digits.
            Return AÑO.ToString & " " & MES.ToString.PadLeft(2, "0") & " - " & tsl5.Utilidades.MesCastellano(MES)
        End Get
    End Property

    Public ReadOnly Property Finalizada As Boolean
        Get
            ' A declaration counts as finished exactly when FECHADECLARACION holds a value.
            ' Setting the date back to Nothing makes it unfinished again.
            Return FECHADECLARACION.HasValue
        End Get
    End Property

End Class
