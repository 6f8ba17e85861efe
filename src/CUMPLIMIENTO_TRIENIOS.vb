' Holds one CUMPLIMIENTO_TRIENIOS row for the Entity Framework ObjectContext model. A private
' field backs each scalar property, and each setter wraps the write in ReportPropertyChanging and
' ReportPropertyChanged so the change tracker sees the old and new values. The attributes map the
' class and its members to the conceptual model named Model. DataContract with IsReference:=True
' lets DataContractSerializer keep object identity. New instances come from
' CreateCUMPLIMIENTO_TRIENIOS, which sets only the key, so every other column starts as Nothing.
Imports System
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization


<Serializable()>
<EdmEntityType(NamespaceName:="Model", Name:="CUMPLIMIENTO_TRIENIOS")>
<DataContract(IsReference:=True)>
Public Class CUMPLIMIENTO_TRIENIOS
    Inherits EntityObject

    ''' <summary>
    ''' Backing store for the entity key. It is the only non-nullable column here, which is why the
    ''' factory takes no other argument.
    ''' </summary>
    Private _IDCUMPTRIENIO As Integer
    Private _IDPERSONAL As Nullable(Of Integer)
    Private _GRUPO As String
    Private _TC As Nullable(Of Integer)
    Private _FECHA_PROPUESTA As Nullable(Of Date)
    Private _FECHA_ANEXO As Nullable(Of Date)
    Private _FECHA_COMUNICACION As Nullable(Of Date)

    ''' <summary>
    ''' Builds a detached instance with just the key set, leaving the nullable properties at
    ''' Nothing. Assigning through the property rather than the field raises the same change
    ''' notifications as any later assignment.
    ''' </summary>
    Public Shared Function CreateCUMPLIMIENTO_TRIENIOS(ByVal iDCUMPTRIENIO As Integer) As CUMPLIMIENTO_TRIENIOS
        Dim e As CUMPLIMIENTO_TRIENIOS = New CUMPLIMIENTO_TRIENIOS()
        e.IDCUMPTRIENIO = iDCUMPTRIENIO
        Return e
    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property IDCUMPTRIENIO As Integer
        Get
            Return _IDCUMPTRIENIO
        End Get
        Set(ByVal value As Integer)
            ' The equality check skips notification when the same key is assigned again. The
            ' non-key setters below have no such check, so they report a change on every
            ' assignment, even of an equal value.
            If Not (_IDCUMPTRIENIO = value) Then
                ReportPropertyChanging("IDCUMPTRIENIO")
                _IDCUMPTRIENIO = StructuralObject.SetValidValue(value, "IDCUMPTRIENIO")
                ReportPropertyChanged("IDCUMPTRIENIO")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDPERSONAL As Nullable(Of Integer)
        Get
            Return _IDPERSONAL
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDPERSONAL")
            _IDPERSONAL = StructuralObject.SetValidValue(value, "IDPERSONAL")
            ReportPropertyChanged("IDPERSONAL")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property GRUPO As String
        Get
            Return _GRUPO
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("GRUPO")
            ' The True argument tells SetValidValue that Nothing is an acceptable string, which
            ' matches IsNullable:=True in the attribute above.
            _GRUPO = StructuralObject.SetValidValue(value, True, "GRUPO")
            ReportPropertyChanged("GRUPO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property TC As Nullable(Of Integer)
        Get
            Return _TC
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("TC")
            _TC = StructuralObject.SetValidValue(value, "TC")
            ReportPropertyChanged("TC")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHA_PROPUESTA As Nullable(Of Date)
        Get
            Return _FECHA_PROPUESTA
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHA_PROPUESTA")
            _FECHA_PROPUESTA = StructuralObject.SetValidValue(value, "FECHA_PROPUESTA")
            ReportPropertyChanged("FECHA_PROPUESTA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHA_ANEXO As Nullable(Of Date)
        Get
            Return _FECHA_ANEXO
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHA_ANEXO")
            _FECHA_ANEXO = StructuralObject.SetValidValue(value, "FECHA_ANEXO")
            ReportPropertyChanged("FECHA_ANEXO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHA_COMUNICACION As Nullable(Of Date)
        Get
            Return _FECHA_COMUNICACION
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHA_COMUNICACION")
            _FECHA_COMUNICACION = StructuralObject.SetValidValue(value, "FECHA_COMUNICACION")
            ReportPropertyChanged("FECHA_COMUNICACION")
        End Set
    End Property
End Class
