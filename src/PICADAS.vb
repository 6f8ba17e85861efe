' Maps one row of the PICADAS entity set onto an Entity Framework ObjectContext entity. Scalar
' columns live in private backing fields, and each mapped setter wraps its write in
' ReportPropertyChanging and ReportPropertyChanged so the context's change tracker sees the edit.
' The links to INCIDENCIASCONTROLHORARIO, PERSONAS, RELOJES and TARJETAS are not stored in this
' class; each access fetches them from the RelationshipManager by relationship name and role name.
' AÑO, NOMBREMES, MES and DIA are worked out from HORA on every read and are not part of the
' entity model. CreatePICADAS builds an instance with the non-nullable columns filled in.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Serializable allows binary serialization. DataContract with IsReference:=True makes the
''' data-contract serializer write each object once and refer back to it after that, so a graph in
''' which related entities reach this one again serializes without repeating it. The EdmEntityType
''' namespace and name must match the conceptual model, or the context cannot map rows to this
''' class.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="PICADAS")>
<DataContractAttribute(IsReference:=True)>
Public Class PICADAS
    Inherits EntityObject
    ''' <summary>
    ''' Sets exactly the three members marked IsNullable:=False, so those columns are never null on
    ''' save. Every nullable column stays Nothing and every navigation stays unset. The new instance
    ''' is detached until it is added to a context.
    ''' </summary>
    Public Shared Function CreatePICADAS(iDPICADA As Integer, pICADACONERROR As Boolean, pICADASINEFECTO As Boolean) As PICADAS
        Dim picada As New PICADAS()
        picada.IDPICADA = iDPICADA
        picada.PICADACONERROR = pICADACONERROR
        picada.PICADASINEFECTO = pICADASINEFECTO
        Return picada
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDPICADA() As Integer
        Get
            Return Me._IDPICADA
        End Get
        Set(value As Integer)
            ' Only the key setter compares before writing. Assigning the value it already holds
            ' raises no notifications, so re-assigning the same key never reaches the change
            ' tracker, which rejects changes to the key of an attached entity.
            If (Me._IDPICADA <> value) Then
                Me.ReportPropertyChanging("IDPICADA")
                Me._IDPICADA = StructuralObject.SetValidValue(value, "IDPICADA")
                Me.ReportPropertyChanged("IDPICADA")
            End If
        End Set
    End Property
    Private _IDPICADA As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORA() As Global.System.Nullable(Of Date)
        Get
            Return Me._HORA
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ' Unlike the key setter, this setter and every other non-key setter raise both
            ' notifications on each assignment, even when the new value equals the old one.
            Me.ReportPropertyChanging("HORA")
            Me._HORA = StructuralObject.SetValidValue(value, "HORA")
            Me.ReportPropertyChanged("HORA")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for HORA. AÑO, NOMBREMES, MES and DIA all read it through the HORA property,
    ''' so all four follow whatever is stored here.
    ''' </summary>
    Private _HORA As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDTARJETA() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDTARJETA
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("IDTARJETA")
            ' Nothing in this class keeps IDTARJETA in step with the TARJETAS navigation below;
            ' each is read and written on its own.
            Me._IDTARJETA = StructuralObject.SetValidValue(value, "IDTARJETA")
            Me.ReportPropertyChanged("IDTARJETA")
        End Set
    End Property
    Private _IDTARJETA As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDINCIDENCIA() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDINCIDENCIA
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("IDINCIDENCIA")
            Me._IDINCIDENCIA = StructuralObject.SetValidValue(value, "IDINCIDENCIA")
            Me.ReportPropertyChanged("IDINCIDENCIA")
        End Set
    End Property
    Private _IDINCIDENCIA As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HORALECTURA() As Global.System.Nullable(Of Date)
        Get
            Return Me._HORALECTURA
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("HORALECTURA")
            Me._HORALECTURA = StructuralObject.SetValidValue(value, "HORALECTURA")
            Me.ReportPropertyChanged("HORALECTURA")
        End Set
    End Property
    Private _HORALECTURA As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDPERSONA() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDPERSONA
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDRELOJ() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDRELOJ
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("IDRELOJ")
            Me._IDRELOJ = StructuralObject.SetValidValue(value, "IDRELOJ")
            Me.ReportPropertyChanged("IDRELOJ")
        End Set
    End Property
    Private _IDRELOJ As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDPICADAENRELOJ() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDPICADAENRELOJ
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("IDPICADAENRELOJ")
            Me._IDPICADAENRELOJ = StructuralObject.SetValidValue(value, "IDPICADAENRELOJ")
            Me.ReportPropertyChanged("IDPICADAENRELOJ")
        End Set
    End Property
    Private _IDPICADAENRELOJ As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PICADACONERROR() As Boolean
        Get
            Return Me._PICADACONERROR
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("PICADACONERROR")
            ' For a non-nullable Boolean, SetValidValue passes the value through, so any True or
            ' False is accepted.
            Me._PICADACONERROR = StructuralObject.SetValidValue(value, "PICADACONERROR")
            Me.ReportPropertyChanged("PICADACONERROR")
        End Set
    End Property
    Private _PICADACONERROR As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MENSAJEERROR() As String
        Get
            Return Me._MENSAJEERROR
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("MENSAJEERROR")
            ' The True argument tells SetValidValue that null is allowed, matching
            ' IsNullable:=True. Nothing is therefore stored as is, while a False there would make
            ' a Nothing assignment throw.
            Me._MENSAJEERROR = StructuralObject.SetValidValue(value, True, "MENSAJEERROR")
            Me.ReportPropertyChanged("MENSAJEERROR")
        End Set
    End Property
    Private _MENSAJEERROR As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PICADASINEFECTO() As Boolean
        Get
            Return Me._PICADASINEFECTO
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("PICADASINEFECTO")
            Me._PICADASINEFECTO = StructuralObject.SetValidValue(value, "PICADASINEFECTO")
            Me.ReportPropertyChanged("PICADASINEFECTO")
        End Set
    End Property
    Private _PICADASINEFECTO As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EXPEDIENTEECO() As String
        Get
            Return Me._EXPEDIENTEECO
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("EXPEDIENTEECO")
            ' Same nullable-string validation as MENSAJEERROR, so an empty string and Nothing stay
            ' distinct values.
            Me._EXPEDIENTEECO = StructuralObject.SetValidValue(value, True, "EXPEDIENTEECO")
            Me.ReportPropertyChanged("EXPEDIENTEECO")
        End Set
    End Property
    Private _EXPEDIENTEECO As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DESTELETRABAJO() As String
        Get
            Return Me._DESTELETRABAJO
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("DESTELETRABAJO")
            ' Nullable string as well, so Nothing passes validation here too.
            Me._DESTELETRABAJO = StructuralObject.SetValidValue(value, True, "DESTELETRABAJO")
            Me.ReportPropertyChanged("DESTELETRABAJO")
        End Set
    End Property
    Private _DESTELETRABAJO As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PICADAS_FK_01", "INCIDENCIASCONTROLHORARIO")>
    Public Property INCIDENCIASCONTROLHORARIO() As INCIDENCIASCONTROLHORARIO
        Get
            ' Each read asks the RelationshipManager for the reference of relationship
            ' Model.PICADAS_FK_01, target role INCIDENCIASCONTROLHORARIO, and returns its Value.
            ' That is Nothing when no related entity is attached or loaded. The two strings must
            ' match the EdmRelationshipNavigationProperty attribute and the model. XmlIgnore and
            ' SoapIgnore keep the property out of XML and SOAP serialization, while DataMember
            ' keeps it in data-contract serialization.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of INCIDENCIASCONTROLHORARIO)("Model.PICADAS_FK_01", "INCIDENCIASCONTROLHORARIO").Value
        End Get
        Set(value As INCIDENCIASCONTROLHORARIO)
            ' Assigning an entity sets the link and assigning Nothing removes it. The relationship
            ' manager records this change itself; no ReportPropertyChanged is raised for it.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of INCIDENCIASCONTROLHORARIO)("Model.PICADAS_FK_01", "INCIDENCIASCONTROLHORARIO").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property INCIDENCIASCONTROLHORARIOReference() As EntityReference(Of INCIDENCIASCONTROLHORARIO)
        Get
            ' Exposes the EntityReference itself, so callers can call Load, check IsLoaded or read
            ' the EntityKey without touching the related entity. Browsable(False) hides it from
            ' designer property grids.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of INCIDENCIASCONTROLHORARIO)("Model.PICADAS_FK_01", "INCIDENCIASCONTROLHORARIO")
        End Get
        Set(value As EntityReference(Of INCIDENCIASCONTROLHORARIO))
            ' A Nothing value is ignored, so the current reference stays in place. A non-null one
            ' goes to InitializeRelatedReference; the data-contract serializer calls this setter
            ' when it reads this DataMember back.
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of INCIDENCIASCONTROLHORARIO)("Model.PICADAS_FK_01", "INCIDENCIASCONTROLHORARIO", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PICADAS_FK_02", "PERSONAS")>
    Public Property PERSONAS() As PERSONAS
        Get
            ' Same pattern as INCIDENCIASCONTROLHORARIO, over relationship Model.PICADAS_FK_02.
            ' Nothing in this class ties it to the scalar IDPERSONA.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PICADAS_FK_02", "PERSONAS").Value
        End Get
        Set(value As PERSONAS)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PICADAS_FK_02", "PERSONAS").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            ' EntityReference for Model.PICADAS_FK_02, for loading or key inspection without
            ' fetching the PERSONAS entity.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PICADAS_FK_02", "PERSONAS")
        End Get
        Set(value As EntityReference(Of PERSONAS))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.PICADAS_FK_02", "PERSONAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PICADAS_FK_03", "RELOJES")>
    Public Property RELOJES() As RELOJES
        Get
            ' Same pattern over relationship Model.PICADAS_FK_03 and role RELOJES. It is
            ' independent of the scalar IDRELOJ in this class.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RELOJES)("Model.PICADAS_FK_03", "RELOJES").Value
        End Get
        Set(value As RELOJES)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RELOJES)("Model.PICADAS_FK_03", "RELOJES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property RELOJESReference() As EntityReference(Of RELOJES)
        Get
            ' EntityReference behind RELOJES; its setter below ignores Nothing in the same way as
            ' the others.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RELOJES)("Model.PICADAS_FK_03", "RELOJES")
        End Get
        Set(value As EntityReference(Of RELOJES))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RELOJES)("Model.PICADAS_FK_03", "RELOJES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PICADAS_FK_04", "TARJETAS")>
    Public Property TARJETAS() As TARJETAS
        Get
            ' Same pattern over relationship Model.PICADAS_FK_04 and role RELOJES's sibling
            ' TARJETAS; the relationship and role strings must match the attribute above.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TARJETAS)("Model.PICADAS_FK_04", "TARJETAS").Value
        End Get
        Set(value As TARJETAS)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TARJETAS)("Model.PICADAS_FK_04", "TARJETAS").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property TARJETASReference() As EntityReference(Of TARJETAS)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TARJETAS)("Model.PICADAS_FK_04", "TARJETAS")
        End Get
        Set(value As EntityReference(Of TARJETAS))
            ' A non-null reference is installed and Nothing leaves the existing one untouched.
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TARJETAS)("Model.PICADAS_FK_04", "TARJETAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Returns the calendar year of HORA, or 0 when HORA is Nothing. DateTime years run from 1 to
    ''' 9999, so 0 cannot be mistaken for a real year. This property and the three after it have no
    ''' Edm or DataMember attribute, so they are not mapped or data-contract serialized. They raise
    ''' no change notification of their own when HORA changes.
    ''' </summary>
    Public ReadOnly Property AÑO() As Integer
        Get
            ' Is Nothing on a Nullable(Of Date) tests HasValue, so .Value below is read only when
            ' a date is present.
            If HORA Is Nothing Then
                Return 0
            Else
                Return HORA.Value.Year
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns a two-digit month, a dash and the Spanish month name, or Nothing when HORA is
    ''' Nothing. The zero-padded prefix makes plain string sorting follow calendar order:
    ''' "09-Septiembre" &lt; "10-Octubre" &lt; "11-Noviembre". Without the zero, "9-Septiembre"
    ''' would sort after "12-Diciembre".
    ''' </summary>
    Public ReadOnly Property NOMBREMES() As String
        Get
            If HORA Is Nothing Then
                Return Nothing
            Else
                Select Case HORA.Value.Month
                    Case 1
                        Return "01-Enero"
                    Case 2
                        Return "02-Febrero"
                    Case 3
                        Return "03-Marzo"
                    Case 4
                        Return "04-Abril"
                    Case 5
                        Return "05-Mayo"
                    Case 6
                        Return "06-Junio"
                    Case 7
                        Return "07-Julio"
                    Case 8
                        Return "08-Agosto"
                    Case 9
                        Return "09-Septiembre"
                    Case 10
                        Return "10-Octubre"
                    Case 11
                        Return "11-Noviembre"
                    Case 12
                        Return "12-Diciembre"
                    Case Else
                        Return ""
                End Select
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns the month 1 to 12 of HORA, or 0 when HORA is Nothing, so 0 marks a missing date and
    ''' never collides with a real month.
    ''' </summary>
    Public ReadOnly Property MES() As Integer
        Get
            If HORA Is Nothing Then
                Return 0
            Else
                Return HORA.Value.Month
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns HORA with the time of day set to midnight, keeping its DateTime Kind. For example,
    ''' HORA values of 08:15 and 17:40 on the same day give equal DIA values, which suits grouping
    ''' by day. When HORA is Nothing it returns Nothing, unlike AÑO and MES, which fall back to 0.
    ''' </summary>
    Public ReadOnly Property DIA() As Nullable(Of DateTime)
        Get
            If HORA Is Nothing Then
                Return Nothing
            Else
                Return HORA.Value.Date
            End If
        End Get
    End Property
End Class
