' Defines the HORARIOSCURSOS entity for the Entity Framework object layer. It is a keyed row with
' an optional date, two optional decimals, an optional IDCURSO and two links to CURSOS through
' different relationships. The scalar setters report each assignment to the inherited change
' tracker before and after storing. The navigation members hold no state and go through the
' relationship manager. CURSOS_FK3 yields a collection of CURSOS, while HORARIOSCURSOS_FK1 yields
' a single CURSOS, reachable as the entity in CURSOS1 or as its EntityReference in
' CURSOS1Reference.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="HORARIOSCURSOS")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class HORARIOSCURSOS
    Inherits EntityObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new HORARIOSCURSOS object.
    ''' </summary>
    ''' <param name="iDHORARIOCURSO">Initial value of the IDHORARIOCURSO property.</param>
    Public Shared Function CreateHORARIOSCURSOS(iDHORARIOCURSO As Int32) As HORARIOSCURSOS
        ' Only the key is set, and every Nullable property stays without a value until it is
        ' assigned.
        Dim nuevoHorarioCurso As HORARIOSCURSOS = New HORARIOSCURSOS()
        nuevoHorarioCurso.IDHORARIOCURSO = iDHORARIOCURSO
        Return nuevoHorarioCurso
    End Function

    #End Region

    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property IDHORARIOCURSO As Int32
        Get
            Return Me._IDHORARIOCURSO
        End Get
        Set(value As Int32)
            ' The key is reported only on a real change. CreateHORARIOSCURSOS(0) assigns 0 against
            ' the default 0, so it produces no notification.
            If (Me._IDHORARIOCURSO <> value) Then
                Me.ReportPropertyChanging("IDHORARIOCURSO")
                Me._IDHORARIOCURSO = StructuralObject.SetValidValue(value, "IDHORARIOCURSO")
                Me.ReportPropertyChanged("IDHORARIOCURSO")
            End If
        End Set
    End Property
    Private _IDHORARIOCURSO As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property FECHA As Nullable(Of Date)
        Get
            Return Me._FECHA
        End Get
        Set(value As Nullable(Of Date))
            ' The change is reported on every assignment, equal or not. SetValidValue passes a
            ' missing date through because the column is nullable.
            Me.ReportPropertyChanging("FECHA")
            Me._FECHA = StructuralObject.SetValidValue(value, "FECHA")
            Me.ReportPropertyChanged("FECHA")
        End Set
    End Property
    Private _FECHA As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property HORAINICIO As Nullable(Of Decimal)
        Get
            Return Me._HORAINICIO
        End Get
        Set(value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("HORAINICIO")
            ' HORAINICIO and HORAFIN are stored independently and no setter compares them, so a
            ' HORAFIN below HORAINICIO is accepted as given.
            Me._HORAINICIO = StructuralObject.SetValidValue(value, "HORAINICIO")
            Me.ReportPropertyChanged("HORAINICIO")
        End Set
    End Property
    Private _HORAINICIO As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property HORAFIN As Nullable(Of Decimal)
        Get
            Return Me._HORAFIN
        End Get
        Set(value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("HORAFIN")
            Me._HORAFIN = StructuralObject.SetValidValue(value, "HORAFIN")
            Me.ReportPropertyChanged("HORAFIN")
        End Set
    End Property
    Private _HORAFIN As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IDCURSO As Nullable(Of Int32)
        Get
            Return Me._IDCURSO
        End Get
        Set(value As Nullable(Of Int32))
            ' This setter touches no navigation property, so changing IDCURSO does not by itself
            ' update CURSOS1 in memory.
            Me.ReportPropertyChanging("IDCURSO")
            Me._IDCURSO = StructuralObject.SetValidValue(value, "IDCURSO")
            Me.ReportPropertyChanged("IDCURSO")
        End Set
    End Property
    Private _IDCURSO As Nullable(Of Int32)

    #End Region

    #Region "Navigation Properties"

    <XmlIgnoreAttribute(),   _
     SoapIgnoreAttribute(),   _
     DataMemberAttribute(),   _
     EdmRelationshipNavigationPropertyAttribute("Model", "CURSOS_FK3", "CURSOS")>  _
    Public Property CURSOS As EntityCollection(Of CURSOS)
        Get
            ' This returns the collection held under role CURSOS of Model.CURSOS_FK3, so this
            ' entity is the single end and CURSOS is the many end of that relationship.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CURSOS)("Model.CURSOS_FK3", "CURSOS")
        End Get
        Set(value As EntityCollection(Of CURSOS))
            ' Assigning Nothing is ignored, and only a real collection is attached.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CURSOS)("Model.CURSOS_FK3", "CURSOS", value)
            End If
        End Set
    End Property

    #End Region

    #Region "Navigation Properties"

    <XmlIgnoreAttribute(),   _
     SoapIgnoreAttribute(),   _
     DataMemberAttribute(),   _
     EdmRelationshipNavigationPropertyAttribute("Model", "HORARIOSCURSOS_FK1", "CURSOS")>  _
    Public Property CURSOS1 As CURSOS
        Get
            ' This reads Value of the FK1 reference, which is Nothing when no CURSOS is attached
            ' to it.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CURSOS)("Model.HORARIOSCURSOS_FK1", "CURSOS").Value
        End Get
        Set(value As CURSOS)
            ' Assigning here replaces any CURSOS already related through FK1, and assigning
            ' Nothing removes the relationship.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CURSOS)("Model.HORARIOSCURSOS_FK1", "CURSOS").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(false) hides the raw EntityReference from designer property grids. Code uses this
    ''' property to reach the reference object itself, for example to load or inspect it, which
    ''' CURSOS1 does not expose.
    ''' </summary>
    <BrowsableAttribute(false),   _
     DataMemberAttribute()>  _
    Public Property CURSOS1Reference As EntityReference(Of CURSOS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CURSOS)("Model.HORARIOSCURSOS_FK1", "CURSOS")
        End Get
        Set(value As EntityReference(Of CURSOS))
            ' As with the collection setters, a Nothing reference is skipped instead of detaching
            ' the relationship.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CURSOS)("Model.HORARIOSCURSOS_FK1", "CURSOS", value)
            End If
        End Set
    End Property

    #End Region

End Class
