' Extends the Entity Framework entity PERSONAS with navigation properties for its model
' relationships, plus a set of convenience properties. Every navigation property resolves through
' the same RelationshipManager, using the model-qualified relationship name and the target role.
' One-to-many links come back as EntityCollection instances. Single links are exposed twice: once
' as the related object and once as the EntityReference behind it, and both views share one
' reference object. The last region exposes some stored columns under longer names, converting
' Decimal storage to Double or TimeSpan, and builds town and province display strings for the main
' and notification addresses, with two methods that raise change notifications for those strings.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Partial Public Class PERSONAS
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Collection side of OTRASRETRIBUCIONES_FK_01. XmlIgnore and SoapIgnore keep it out of XML and
    ''' SOAP serialization, DataMember includes it in data-contract serialization, and the EDM
    ''' attribute binds the property to the model relationship.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "OTRASRETRIBUCIONES_FK_01", "OTRASRETRIBUCIONES")>
    Public Overloads Property OTRASRETRIBUCIONES() As EntityCollection(Of OTRASRETRIBUCIONES)
        Get
            ' The relationship manager returns the collection already registered for this name and
            ' role, or creates it, so reading never yields Nothing. The setter must use the
            ' identical string pair or it would address a different end.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OTRASRETRIBUCIONES)("Model.OTRASRETRIBUCIONES_FK_01", "OTRASRETRIBUCIONES")
        End Get
        Set(value As EntityCollection(Of OTRASRETRIBUCIONES))
            ' Assigning Nothing is ignored and the current collection stays in place. Only a
            ' non-null collection is passed on.
            If value IsNot Nothing Then
                ' InitializeRelatedCollection binds the supplied collection instance to this
                ' relationship end instead of the one the manager would create.
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OTRASRETRIBUCIONES)("Model.OTRASRETRIBUCIONES_FK_01", "OTRASRETRIBUCIONES", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' PERMISOSSINRETRIBUCION follows the same collection pattern through
    ''' PERMISOSSINRETRIBUCION_FK_03. The relationship string must match the attribute's name
    ''' exactly, including the FK suffix.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PERMISOSSINRETRIBUCION_FK_03", "PERMISOSSINRETRIBUCION")>
    Public Overloads Property PERMISOSSINRETRIBUCION() As EntityCollection(Of PERMISOSSINRETRIBUCION)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERMISOSSINRETRIBUCION)("Model.PERMISOSSINRETRIBUCION_FK_03", "PERMISOSSINRETRIBUCION")
        End Get
        Set(value As EntityCollection(Of PERMISOSSINRETRIBUCION))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERMISOSSINRETRIBUCION)("Model.PERMISOSSINRETRIBUCION_FK_03", "PERMISOSSINRETRIBUCION", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Single-valued side of PERSONAS_FK_01. Unlike the collections, this returns the related
    ''' object through the EntityReference's Value, so it is Nothing when no related row is set or
    ''' none has been loaded.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_01", "SITUACIONACTUALIRPF")>
    Public Property SITUACIONACTUALIRPF() As SITUACIONACTUALIRPF
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SITUACIONACTUALIRPF)("Model.PERSONAS_FK_01", "SITUACIONACTUALIRPF").Value
        End Get
        Set(value As SITUACIONACTUALIRPF)
            ' Assigning replaces the related object on the shared EntityReference, and assigning
            ' Nothing clears the link for this person.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SITUACIONACTUALIRPF)("Model.PERSONAS_FK_01", "SITUACIONACTUALIRPF").Value = value
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Exposes the EntityReference behind SITUACIONACTUALIRPF itself, for example to load it or
    ''' read its key. Browsable(False) hides it from designers and property grids, while DataMember
    ''' still lets data-contract serialization carry it.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property SITUACIONACTUALIRPFReference() As EntityReference(Of SITUACIONACTUALIRPF)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SITUACIONACTUALIRPF)("Model.PERSONAS_FK_01", "SITUACIONACTUALIRPF")
        End Get
        Set(value As EntityReference(Of SITUACIONACTUALIRPF))
            ' As with the collections, a Nothing reference is ignored; a supplied one is bound to
            ' PERSONAS_FK_01 through InitializeRelatedReference.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SITUACIONACTUALIRPF)("Model.PERSONAS_FK_01", "SITUACIONACTUALIRPF", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Reference pair for PERSONAS_FK_15. This property and TIPOSPUESTOSTRABAJOReference read the
    ''' same EntityReference, so a change made through one is visible through the other.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_15", "TIPOSPUESTOSTRABAJO")>
    Public Property TIPOSPUESTOSTRABAJO() As TIPOSPUESTOSTRABAJO
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSPUESTOSTRABAJO)("Model.PERSONAS_FK_15", "TIPOSPUESTOSTRABAJO").Value
        End Get
        Set(value As TIPOSPUESTOSTRABAJO)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSPUESTOSTRABAJO)("Model.PERSONAS_FK_15", "TIPOSPUESTOSTRABAJO").Value = value
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' The Value of the reference returned here is exactly what TIPOSPUESTOSTRABAJO returns and
    ''' sets.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property TIPOSPUESTOSTRABAJOReference() As EntityReference(Of TIPOSPUESTOSTRABAJO)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSPUESTOSTRABAJO)("Model.PERSONAS_FK_15", "TIPOSPUESTOSTRABAJO")
        End Get
        Set(value As EntityReference(Of TIPOSPUESTOSTRABAJO))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TIPOSPUESTOSTRABAJO)("Model.PERSONAS_FK_15", "TIPOSPUESTOSTRABAJO", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Single link through PERSONAS_FK_26, built the same way as the other reference properties:
    ''' the getter reads the reference's Value and the setter writes it.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_26", "TIPOS_PERSONAL")>
    Public Property TIPOS_PERSONAL() As TIPOS_PERSONAL
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOS_PERSONAL)("Model.PERSONAS_FK_26", "TIPOS_PERSONAL").Value
        End Get
        Set(value As TIPOS_PERSONAL)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOS_PERSONAL)("Model.PERSONAS_FK_26", "TIPOS_PERSONAL").Value = value
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' EntityReference accessor for PERSONAS_FK_26, hidden from designers like the other Reference
    ''' properties.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property TIPOS_PERSONALReference() As EntityReference(Of TIPOS_PERSONAL)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOS_PERSONAL)("Model.PERSONAS_FK_26", "TIPOS_PERSONAL")
        End Get
        Set(value As EntityReference(Of TIPOS_PERSONAL))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TIPOS_PERSONAL)("Model.PERSONAS_FK_26", "TIPOS_PERSONAL", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' SITUACION uses the relationship PERSONAS_FK2, whose name has no underscore before the
    ''' number; the strings below must keep that exact spelling.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK2", "SITUACION")>
    Public Property SITUACION() As SITUACION
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SITUACION)("Model.PERSONAS_FK2", "SITUACION").Value
        End Get
        Set(value As SITUACION)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SITUACION)("Model.PERSONAS_FK2", "SITUACION").Value = value
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Raw EntityReference for PERSONAS_FK2; ignores Nothing on assignment.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property SITUACIONReference() As EntityReference(Of SITUACION)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SITUACION)("Model.PERSONAS_FK2", "SITUACION")
        End Get
        Set(value As EntityReference(Of SITUACION))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SITUACION)("Model.PERSONAS_FK2", "SITUACION", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Many-side collection for PERSONASLEGISLATURAS_FK_03.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PERSONASLEGISLATURAS_FK_03", "PERSONASLEGISLATURAS")>
    Public Overloads Property PERSONASLEGISLATURAS() As EntityCollection(Of PERSONASLEGISLATURAS)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONASLEGISLATURAS)("Model.PERSONASLEGISLATURAS_FK_03", "PERSONASLEGISLATURAS")
        End Get
        Set(value As EntityCollection(Of PERSONASLEGISLATURAS))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONASLEGISLATURAS)("Model.PERSONASLEGISLATURAS_FK_03", "PERSONASLEGISLATURAS", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Collection for PICADAS_FK_02, reached by the same name and role pair in both getter and
    ''' setter.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PICADAS_FK_02", "PICADAS")>
    Public Overloads Property PICADAS() As EntityCollection(Of PICADAS)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PICADAS)("Model.PICADAS_FK_02", "PICADAS")
        End Get
        Set(value As EntityCollection(Of PICADAS))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PICADAS)("Model.PICADAS_FK_02", "PICADAS", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Collection for PRESTAMOS_FK_02.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PRESTAMOS_FK_02", "PRESTAMOS")>
    Public Overloads Property PRESTAMOS() As EntityCollection(Of PRESTAMOS)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PRESTAMOS)("Model.PRESTAMOS_FK_02", "PRESTAMOS")
        End Get
        Set(value As EntityCollection(Of PRESTAMOS))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PRESTAMOS)("Model.PRESTAMOS_FK_02", "PRESTAMOS", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Collection for PRODUCTIVIDAD_FK_01.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PRODUCTIVIDAD_FK_01", "PRODUCTIVIDAD")>
    Public Overloads Property PRODUCTIVIDAD() As EntityCollection(Of PRODUCTIVIDAD)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PRODUCTIVIDAD)("Model.PRODUCTIVIDAD_FK_01", "PRODUCTIVIDAD")
        End Get
        Set(value As EntityCollection(Of PRODUCTIVIDAD))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PRODUCTIVIDAD)("Model.PRODUCTIVIDAD_FK_01", "PRODUCTIVIDAD", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' PUESTOS is reached through two distinct relationships. This property uses PUESTOS_FK4 and
    ''' PUESTOS1 uses PUESTOS_FK5, so the two collections hold different sets even though both have
    ''' the role PUESTOS and the element type PUESTOS.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PUESTOS_FK4", "PUESTOS")>
    Public Overloads Property PUESTOS() As EntityCollection(Of PUESTOS)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK4", "PUESTOS")
        End Get
        Set(value As EntityCollection(Of PUESTOS))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK4", "PUESTOS", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Second PUESTOS collection, bound to PUESTOS_FK5. The trailing 1 only separates the property
    ''' names; the relationship string is what selects the rows.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PUESTOS_FK5", "PUESTOS")>
    Public Overloads Property PUESTOS1() As EntityCollection(Of PUESTOS)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK5", "PUESTOS")
        End Get
        Set(value As EntityCollection(Of PUESTOS))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK5", "PUESTOS", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Collection for PUESTOSTRABAJO_FK_02.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "PUESTOSTRABAJO_FK_02", "PUESTOSTRABAJO")>
    Public Overloads Property PUESTOSTRABAJO() As EntityCollection(Of PUESTOSTRABAJO)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PUESTOSTRABAJO)("Model.PUESTOSTRABAJO_FK_02", "PUESTOSTRABAJO")
        End Get
        Set(value As EntityCollection(Of PUESTOSTRABAJO))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PUESTOSTRABAJO)("Model.PUESTOSTRABAJO_FK_02", "PUESTOSTRABAJO", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Collection for REDUCCIONDEJORNADA_FK_01.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "REDUCCIONDEJORNADA_FK_01", "REDUCCIONDEJORNADA")>
    Public Overloads Property REDUCCIONDEJORNADA() As EntityCollection(Of REDUCCIONDEJORNADA)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of REDUCCIONDEJORNADA)("Model.REDUCCIONDEJORNADA_FK_01", "REDUCCIONDEJORNADA")
        End Get
        Set(value As EntityCollection(Of REDUCCIONDEJORNADA))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of REDUCCIONDEJORNADA)("Model.REDUCCIONDEJORNADA_FK_01", "REDUCCIONDEJORNADA", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Collection for RETENCIONJUDICIAL_FK_01.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "RETENCIONJUDICIAL_FK_01", "RETENCIONJUDICIAL")>
    Public Overloads Property RETENCIONJUDICIAL() As EntityCollection(Of RETENCIONJUDICIAL)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RETENCIONJUDICIAL)("Model.RETENCIONJUDICIAL_FK_01", "RETENCIONJUDICIAL")
        End Get
        Set(value As EntityCollection(Of RETENCIONJUDICIAL))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RETENCIONJUDICIAL)("Model.RETENCIONJUDICIAL_FK_01", "RETENCIONJUDICIAL", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Collection for TARJETAS_FK_01.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "TARJETAS_FK_01", "TARJETAS")>
    Public Overloads Property TARJETAS() As EntityCollection(Of TARJETAS)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TARJETAS)("Model.TARJETAS_FK_01", "TARJETAS")
        End Get
        Set(value As EntityCollection(Of TARJETAS))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TARJETAS)("Model.TARJETAS_FK_01", "TARJETAS", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Collection for TELETRABAJO_FK1, again a relationship name without an underscore before the
    ''' number.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "TELETRABAJO_FK1", "TELETRABAJO")>
    Public Overloads Property TELETRABAJO() As EntityCollection(Of TELETRABAJO)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TELETRABAJO)("Model.TELETRABAJO_FK1", "TELETRABAJO")
        End Get
        Set(value As EntityCollection(Of TELETRABAJO))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TELETRABAJO)("Model.TELETRABAJO_FK1", "TELETRABAJO", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Collection for TIPOSDOCACTOSADMINPREP_FK2, whose role name equals the element type name.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSDOCACTOSADMINPREP_FK2", "TIPOSDOCACTOSADMINPREP")>
    Public Overloads Property TIPOSDOCACTOSADMINPREP() As EntityCollection(Of TIPOSDOCACTOSADMINPREP)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TIPOSDOCACTOSADMINPREP)("Model.TIPOSDOCACTOSADMINPREP_FK2", "TIPOSDOCACTOSADMINPREP")
        End Get
        Set(value As EntityCollection(Of TIPOSDOCACTOSADMINPREP))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TIPOSDOCACTOSADMINPREP)("Model.TIPOSDOCACTOSADMINPREP_FK2", "TIPOSDOCACTOSADMINPREP", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Collection for TIPOSSESIONES_FK_02.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSSESIONES_FK_02", "TIPOSSESIONES")>
    Public Overloads Property TIPOSSESIONES() As EntityCollection(Of TIPOSSESIONES)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TIPOSSESIONES)("Model.TIPOSSESIONES_FK_02", "TIPOSSESIONES")
        End Get
        Set(value As EntityCollection(Of TIPOSSESIONES))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TIPOSSESIONES)("Model.TIPOSSESIONES_FK_02", "TIPOSSESIONES", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Collection for TITULACIONES_FK1.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "TITULACIONES_FK1", "TITULACIONES")>
    Public Overloads Property TITULACIONES() As EntityCollection(Of TITULACIONES)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TITULACIONES)("Model.TITULACIONES_FK1", "TITULACIONES")
        End Get
        Set(value As EntityCollection(Of TITULACIONES))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TITULACIONES)("Model.TITULACIONES_FK1", "TITULACIONES", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Collection for TRABAJADORTIEMPOPARCIAL_FK_01.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "TRABAJADORTIEMPOPARCIAL_FK_01", "TRABAJADORTIEMPOPARCIAL")>
    Public Overloads Property TRABAJADORTIEMPOPARCIAL() As EntityCollection(Of TRABAJADORTIEMPOPARCIAL)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TRABAJADORTIEMPOPARCIAL)("Model.TRABAJADORTIEMPOPARCIAL_FK_01", "TRABAJADORTIEMPOPARCIAL")
        End Get
        Set(value As EntityCollection(Of TRABAJADORTIEMPOPARCIAL))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TRABAJADORTIEMPOPARCIAL)("Model.TRABAJADORTIEMPOPARCIAL_FK_01", "TRABAJADORTIEMPOPARCIAL", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Collection for TRIENIOS_FK_1, which uses a single-digit suffix.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "TRIENIOS_FK_1", "TRIENIOS")>
    Public Overloads Property TRIENIOS() As EntityCollection(Of TRIENIOS)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TRIENIOS)("Model.TRIENIOS_FK_1", "TRIENIOS")
        End Get
        Set(value As EntityCollection(Of TRIENIOS))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TRIENIOS)("Model.TRIENIOS_FK_1", "TRIENIOS", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Collection for VEHICULOS_FK_01.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "VEHICULOS_FK_01", "VEHICULOS")>
    Public Overloads Property VEHICULOS() As EntityCollection(Of VEHICULOS)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of VEHICULOS)("Model.VEHICULOS_FK_01", "VEHICULOS")
        End Get
        Set(value As EntityCollection(Of VEHICULOS))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of VEHICULOS)("Model.VEHICULOS_FK_01", "VEHICULOS", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS
    ''' <summary>
    ''' Collection for VIDA_ADMINISTRATIVA_FK1, the last navigation property; the region after it
    ''' holds only computed or wrapping members.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK1", "VIDA_ADMINISTRATIVA")>
    Public Overloads Property VIDA_ADMINISTRATIVA() As EntityCollection(Of VIDA_ADMINISTRATIVA)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK1", "VIDA_ADMINISTRATIVA")
        End Get
        Set(value As EntityCollection(Of VIDA_ADMINISTRATIVA))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK1", "VIDA_ADMINISTRATIVA", value)
            End If
        End Set
    End Property
End Class

Partial Public Class PERSONAS

#Region "Propiedades renombradas para el desarrollo PersonasFC"
    ''' <summary>
    ''' Alias over INGRADMNAUTO with no conversion: reads and writes pass the nullable date straight
    ''' through, so Nothing stays Nothing.
    ''' </summary>
    Public Property INGRESOADMINISTRACIONAUTONIMICA As System.Nullable(Of Date)
        Get
            Return INGRADMNAUTO
        End Get
        Set(value As System.Nullable(Of Date))
            INGRADMNAUTO = value
        End Set
    End Property

    Public Property IMPORTETRIENIOADMINISTRACIONPAGAEXTRA As System.Nullable(Of Double)
        Get
            Return Convert.ToDouble(IMPTRIADMPAGAEXTRA)
        End Get
        Set(value As System.Nullable(Of Double))
            ' The setter reads value.Value, so a value must be present; Nothing makes Nullable
            ' throw InvalidOperationException. New Decimal(Double) keeps about 15 significant
            ' digits, so 12.5 is stored as 12.5D, and it throws OverflowException for NaN,
            ' infinity or out-of-range values.
            IMPTRIADMPAGAEXTRA = New Decimal(value.Value)
        End Set
    End Property

    ''' <summary>
    ''' Same Double-over-Decimal mapping for PLURIEMPLEO. For example, assigning 0.25 stores 0.25D
    ''' and reading gives 0.25 back.
    ''' </summary>
    Public Property PORCENTAJEPLURIEMPLEO As System.Nullable(Of Double)
        Get
            Return Convert.ToDouble(PLURIEMPLEO)
        End Get
        Set(value As System.Nullable(Of Double))
            PLURIEMPLEO = New Decimal(value.Value)
        End Set
    End Property
    ''' <summary>
    ''' Stores a TimeSpan as its tick count in the Decimal MAXHENEGATIVASPERMITIDAS_D, keeping
    ''' Nothing in both directions. Example: one hour is 36,000,000,000 ticks, stored as
    ''' 36000000000D and read back as a one-hour TimeSpan.
    ''' </summary>
    Public Property MAXHENEGATIVASPERMITIDAS As System.Nullable(Of TimeSpan)
        Get
            If MAXHENEGATIVASPERMITIDAS_D.HasValue Then
                ' Convert.ToInt64 rounds a fractional stored count to the nearest whole tick, with
                ' ties going to the even value. It throws OverflowException if the stored number
                ' is outside the Int64 range.
                Return New TimeSpan(Convert.ToInt64(MAXHENEGATIVASPERMITIDAS_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                ' Ticks is a Long, so New Decimal holds it exactly; a negative span is stored as a
                ' negative tick count.
                MAXHENEGATIVASPERMITIDAS_D = New Decimal(value.Value.Ticks)
            Else
                MAXHENEGATIVASPERMITIDAS_D = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' Display name of the person's town. It is an empty string when no municipality is related.
    ''' Otherwise it is the municipality name, with the matching postal code's additional
    ''' description in parentheses when one exists, e.g. NOMBRE "Villa" with description "Centro"
    ''' gives "Villa (Centro)".
    ''' </summary>
    Public ReadOnly Property NombrePoblacion As String
        Get
            If MUNICIPIOS Is Nothing Then Return ""

            ' Any and then First scan the municipality's postal codes twice. If several entries
            ' match CODIGOPOSTAL, the first one found supplies the description.
            If MUNICIPIOS.CODIGOSPOSTALES.Any(Function(x) x.CODIGOPOSTAL = CODIGOPOSTAL) Then
                Dim Cp As CODIGOSPOSTALES = MUNICIPIOS.CODIGOSPOSTALES.First(Function(x) x.CODIGOPOSTAL = CODIGOPOSTAL)
                ' A matching code whose description is Nothing falls through to the bare
                ' municipality name below.
                If Not Cp.DESCRIPCIONADICIONAL Is Nothing Then
                    Return MUNICIPIOS.NOMBRE & " (" & Cp.DESCRIPCIONADICIONAL & ")"
                End If
            End If

            Return MUNICIPIOS.NOMBRE

        End Get
    End Property

    ''' <summary>
    ''' Same composition for the notification address, using MUNICIPIOS1 and
    ''' CODIGOPOSTALNOTIFICACIONES in place of MUNICIPIOS and CODIGOPOSTAL.
    ''' </summary>
    Public ReadOnly Property NombrePoblacionNotificaciones As String
        Get
            If MUNICIPIOS1 Is Nothing Then Return ""

            ' When CODIGOPOSTALNOTIFICACIONES is Nothing the postal-code lookup is skipped
            ' entirely, and only the municipality name is returned.
            If CODIGOPOSTALNOTIFICACIONES IsNot Nothing AndAlso MUNICIPIOS1.CODIGOSPOSTALES.Any(Function(x) x.CODIGOPOSTAL = CODIGOPOSTALNOTIFICACIONES) Then
                Dim Cp As CODIGOSPOSTALES = MUNICIPIOS1.CODIGOSPOSTALES.First(Function(x) x.CODIGOPOSTAL = CODIGOPOSTALNOTIFICACIONES)
                If Not Cp.DESCRIPCIONADICIONAL Is Nothing Then
                    Return MUNICIPIOS1.NOMBRE & " (" & Cp.DESCRIPCIONADICIONAL & ")"
                End If
            End If

            Return MUNICIPIOS1.NOMBRE

        End Get
    End Property


    ''' <summary>
    ''' Province name of the main address, read through the related municipality; an empty string
    ''' when no municipality is related.
    ''' </summary>
    Public ReadOnly Property NombreProvincia As String
        Get
            If MUNICIPIOS Is Nothing Then Return ""
            Return MUNICIPIOS.PROVINCIAS.NOMBRE
        End Get
    End Property
    ''' <summary>
    ''' Province of the notification address, reached through MUNICIPIOS1 instead of MUNICIPIOS.
    ''' </summary>
    Public ReadOnly Property NombreProvinciaNotificaciones As String
        Get
            If MUNICIPIOS1 Is Nothing Then Return ""
            Return MUNICIPIOS1.PROVINCIAS.NOMBRE
        End Get
    End Property

    ''' <summary>
    ''' The name properties above are computed on each read and have no setter, so this class raises
    ''' no change notification for them on its own. Calling this after the notification municipality
    ''' or postal code changes raises PropertyChanged for both notification names, so bound views
    ''' read them again.
    ''' </summary>
    Public Sub ActualizaPoblacionProvinciaNotificaciones()
        OnPropertyChanged("NombrePoblacionNotificaciones") : OnPropertyChanged("NombreProvinciaNotificaciones")
    End Sub

    ''' <summary>
    ''' Counterpart for the main address: raises PropertyChanged for NombrePoblacion and
    ''' NombreProvincia, and is meant to be called after the main municipality or postal code
    ''' changes.
    ''' </summary>
    Public Sub ActualizaPoblacionProvincia()
        OnPropertyChanged("NombrePoblacion") : OnPropertyChanged("NombreProvincia")
    End Sub


#End Region

End Class
