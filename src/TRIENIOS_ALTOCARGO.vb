Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' This class has the same columns as TRIENIOS plus SEXENIOS, but no navigation properties.
''' IDALTOCARGO is a plain value, and no related object can be reached or loaded through this class.
''' </summary>
<Serializable()> _
<EdmEntityType(NamespaceName:="Model", Name:="TRIENIOS_ALTOCARGO")> _
<DataContract(IsReference:=True)> _
Public Class TRIENIOS_ALTOCARGO
    Inherits EntityObject

    #Region " Factory Method "
    '''<summary>
    '''Create a new TRIENIOS_ALTOCARGO object.
    '''</summary>
    '''<param name="iDTRIENIO">Initial value of the IDTRIENIO property.</param>
    Public Shared Function CreateTRIENIOS_ALTOCARGO(iDTRIENIO As Integer) As TRIENIOS_ALTOCARGO
        ' Only the key is set; all other columns start as Nothing.
        Dim nuevoTrienio As New TRIENIOS_ALTOCARGO()
        nuevoTrienio.IDTRIENIO = iDTRIENIO
        Return nuevoTrienio
    End Function
    #End Region

    #Region " Primitive Properties "
    '''<summary>
    '''There are no comments for Property IDTRIENIO in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty := True, IsNullable := False)> _
    <DataMember()> _
    Public Property IDTRIENIO() As Integer
        Get
            Return Me._IDTRIENIO
        End Get
        Set(ByVal value As Integer)
            ' Reporting a change to the key of an attached entity throws, so an equal value must
            ' not be reported. A new object starts at 0, so creating it with 0 reports nothing.
            If Me._IDTRIENIO <> value Then
                Me.ReportPropertyChanging("IDTRIENIO")
                Me._IDTRIENIO = StructuralObject.SetValidValue(value, "IDTRIENIO")
                Me.ReportPropertyChanged("IDTRIENIO")
            End If
        End Set
    End Property
    Private _IDTRIENIO As Integer
    '''<summary>
    '''There are no comments for Property IDALTOCARGO in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property IDALTOCARGO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDALTOCARGO
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' Reports on every assignment, even of the same value; only the key setter compares
            ' first.
            Me.ReportPropertyChanging("IDALTOCARGO")
            Me._IDALTOCARGO = StructuralObject.SetValidValue(value, "IDALTOCARGO")
            Me.ReportPropertyChanged("IDALTOCARGO")
        End Set
    End Property
    Private _IDALTOCARGO As Global.System.Nullable(Of Integer)
    '''<summary>
    '''There are no comments for Property GRUPO in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property GRUPO() As String
        Get
            Return Me._GRUPO
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("GRUPO")
            ' True allows Nothing; with False, SetValidValue throws on a Nothing string.
            Me._GRUPO = StructuralObject.SetValidValue(value, True, "GRUPO")
            Me.ReportPropertyChanged("GRUPO")
        End Set
    End Property
    Private _GRUPO As String
    '''<summary>
    '''There are no comments for Property TOA in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property TOA() As Global.System.Nullable(Of Integer)
        Get
            Return Me._TOA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("TOA")
            Me._TOA = StructuralObject.SetValidValue(value, "TOA")
            Me.ReportPropertyChanged("TOA")
        End Set
    End Property
    Private _TOA As Global.System.Nullable(Of Integer)
    '''<summary>
    '''There are no comments for Property TC in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property TC() As Global.System.Nullable(Of Integer)
        Get
            Return Me._TC
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("TC")
            Me._TC = StructuralObject.SetValidValue(value, "TC")
            Me.ReportPropertyChanged("TC")
        End Set
    End Property
    Private _TC As Global.System.Nullable(Of Integer)
    '''<summary>
    '''There are no comments for Property SEXENIOS in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property SEXENIOS() As Global.System.Nullable(Of Integer)
        Get
            Return Me._SEXENIOS
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("SEXENIOS")
            ' Nothing is valid here as in the other Nullable columns, and no range is enforced.
            Me._SEXENIOS = StructuralObject.SetValidValue(value, "SEXENIOS")
            Me.ReportPropertyChanged("SEXENIOS")
        End Set
    End Property
    Private _SEXENIOS As Global.System.Nullable(Of Integer)
    #End Region

End Class
