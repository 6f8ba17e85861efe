Imports System.ComponentModel.DataAnnotations

Partial Public Class NOMINATRABAJADORCABECERA
	Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject

#Region "Enumeraciones"
	
#End Region

#Region "Propiedades"
	
	''' <summary>
	''' Browsable(False) keeps this raw EntityReference out of property grids and designers, while
	''' DataMember lets DataContract serialization carry the FK_08 link with the entity.
	''' </summary>
	<Global.System.ComponentModel.Browsable(False)>
	<Global.System.Runtime.Serialization.DataMemberAttribute()>
	Public Property ENUMERACIONES4Reference As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
		Get
			' Both this reference and ENUMERACIONES5 point to ENUMERACIONES, so only the
			' association name (FK_08 here, FK_09 there) tells them apart. Each association and
			' role string must match the model exactly, or Entity Framework fails at run time.
			Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_08", "ENUMERACIONES")
		End Get
		Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES))
			' A Nothing value is skipped, so assigning Nothing to a Reference property leaves the
			' current link in place. Clear a link through its navigation property instead.
			If value IsNot Nothing Then
				' The setter serves code that rebuilds the object, as a deserializer does. It
				' hands the given EntityReference to the relationship manager under the same FK_08
				' association and role that the getter reads.
				CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_08", "ENUMERACIONES", value)
			End If
		End Set
	End Property
	
	''' <summary>
	''' Excluded from XML and SOAP serialization, while DataMember keeps the navigation in
	''' DataContract serialization.
	''' </summary>
	<Global.System.Xml.Serialization.XmlIgnore()>
	<Global.System.Xml.Serialization.SoapIgnore()>
	<Global.System.Runtime.Serialization.DataMemberAttribute()>
	<Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationProperty("Model", "NOMINATRABAJADORCABECERA_FK_09", "ENUMERACIONES")>
	Public Property ENUMERACIONES5 As ENUMERACIONES
		Get
			' Value is Nothing when no related row is linked or the reference has not been loaded,
			' so callers must check before dereferencing.
			Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_09", "ENUMERACIONES").Value
		End Get
		Set(value As ENUMERACIONES)
			' Assigning Nothing removes the FK_09 relationship. Assigning an entity makes the
			' context track the new link.
			CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_09", "ENUMERACIONES").Value = value
		End Set
	End Property
	
	''' <summary>
	''' Returns the same EntityReference whose Value ENUMERACIONES5 reads and writes, so calling
	''' Load on it fills ENUMERACIONES5 when the related row has not been brought in.
	''' </summary>
	<Global.System.ComponentModel.Browsable(False)>
	<Global.System.Runtime.Serialization.DataMemberAttribute()>
	Public Property ENUMERACIONES5Reference As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
		Get
			Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_09", "ENUMERACIONES")
		End Get
		Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES))
			If value IsNot Nothing Then
				' Uses FK_09, the same association as ENUMERACIONES5, so the two properties always
				' describe one link.
				CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.NOMINATRABAJADORCABECERA_FK_09", "ENUMERACIONES", value)
			End If
		End Set
	End Property
	
	''' <summary>
	''' FICHEROS is reached through association FK1 with role FICHEROS. The getter, the setter and
	''' FICHEROSReference must name the same pair, or they would address different links.
	''' </summary>
	<Global.System.Xml.Serialization.XmlIgnore()>
	<Global.System.Xml.Serialization.SoapIgnore()>
	<Global.System.Runtime.Serialization.DataMemberAttribute()>
	<Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationProperty("Model", "NOMINATRABAJADORCABECERA_FK1", "FICHEROS")>
	Public Property FICHEROS As FICHEROS
		Get
			Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.NOMINATRABAJADORCABECERA_FK1", "FICHEROS").Value
		End Get
		Set(value As FICHEROS)
			CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.NOMINATRABAJADORCABECERA_FK1", "FICHEROS").Value = value
		End Set
	End Property
	
	<Global.System.ComponentModel.Browsable(False)>
	<Global.System.Runtime.Serialization.DataMemberAttribute()>
	Public Property FICHEROSReference As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FICHEROS)
		Get
			' Exposes the EntityReference behind FICHEROS, for calls such as Load or for checking
			' IsLoaded before the navigation is read.
			Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.NOMINATRABAJADORCABECERA_FK1", "FICHEROS")
		End Get
		Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FICHEROS))
			If value IsNot Nothing Then
				CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FICHEROS)("Model.NOMINATRABAJADORCABECERA_FK1", "FICHEROS", value)
			End If
		End Set
	End Property
	
	''' <summary>
	''' One header relates to many INCIDENCIAS rows through INCIDENCIAS_FK_02, so this is a
	''' collection rather than a single reference.
	''' </summary>
	<Global.System.Xml.Serialization.XmlIgnore()>
	<Global.System.Xml.Serialization.SoapIgnore()>
	<Global.System.Runtime.Serialization.DataMemberAttribute()>
	<Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationProperty("Model", "INCIDENCIAS_FK_02", "INCIDENCIAS")>
	Public Property INCIDENCIAS As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of INCIDENCIAS)
		Get
			' Returns the live EntityCollection, not a copy. Adding or removing items changes the
			' relationships the context tracks.
			Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of INCIDENCIAS)("Model.INCIDENCIAS_FK_02", "INCIDENCIAS")
		End Get
		Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of INCIDENCIAS))
			' Nothing is ignored, so this setter cannot replace the incident list with an empty
			' one. The existing collection keeps its items.
			If value IsNot Nothing Then
				' InitializeRelatedCollection attaches a ready collection, such as one produced by
				' deserialization, under the same association and role as the getter.
				CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of INCIDENCIAS)("Model.INCIDENCIAS_FK_02", "INCIDENCIAS", value)
			End If
		End Set
	End Property
	
	''' <summary>
	''' Links this header to one NOMINAS row through association FK_06.
	''' </summary>
	<Global.System.Xml.Serialization.XmlIgnore()>
	<Global.System.Xml.Serialization.SoapIgnore()>
	<Global.System.Runtime.Serialization.DataMemberAttribute()>
	<Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationProperty("Model", "NOMINATRABAJADORCABECERA_FK_06", "NOMINAS")>
	Public Property NOMINAS As NOMINAS
		Get
			Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.NOMINATRABAJADORCABECERA_FK_06", "NOMINAS").Value
		End Get
		Set(value As NOMINAS)
			CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.NOMINATRABAJADORCABECERA_FK_06", "NOMINAS").Value = value
		End Set
	End Property
	
	''' <summary>
	''' NOMINASReference and NOMINAS share the FK_06 reference, so a Load on this one makes NOMINAS
	''' return the loaded row.
	''' </summary>
	<Global.System.ComponentModel.Browsable(False)>
	<Global.System.Runtime.Serialization.DataMemberAttribute()>
	Public Property NOMINASReference As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of NOMINAS)
		Get
			Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.NOMINATRABAJADORCABECERA_FK_06", "NOMINAS")
		End Get
		Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of NOMINAS))
			' Nothing is skipped, so this setter never detaches the header from its NOMINAS row.
			If value IsNot Nothing Then
				CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINAS)("Model.NOMINATRABAJADORCABECERA_FK_06", "NOMINAS", value)
			End If
		End Set
	End Property
	
	''' <summary>
	''' IMPORTESEGURO reads SEGUROACCIDENTE through this FK_07 link, so it depends on PERSONAS being
	''' set and loaded.
	''' </summary>
	<Global.System.Xml.Serialization.XmlIgnore()>
	<Global.System.Xml.Serialization.SoapIgnore()>
	<Global.System.Runtime.Serialization.DataMemberAttribute()>
	<Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationProperty("Model", "NOMINATRABAJADORCABECERA_FK_07", "PERSONAS")>
	Public Property PERSONAS As PERSONAS
		Get
			Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.NOMINATRABAJADORCABECERA_FK_07", "PERSONAS").Value
		End Get
		Set(value As PERSONAS)
			' Assigning a different PERSONAS changes the record that IMPORTESEGURO reads from on
			' its next call, because that property does not store its result.
			CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.NOMINATRABAJADORCABECERA_FK_07", "PERSONAS").Value = value
		End Set
	End Property
	
	''' <summary>
	''' Gives access to the FK_07 EntityReference, for example to call Load before IMPORTESEGURO is
	''' read.
	''' </summary>
	<Global.System.ComponentModel.Browsable(False)>
	<Global.System.Runtime.Serialization.DataMemberAttribute()>
	Public Property PERSONASReference As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of PERSONAS)
		Get
			Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.NOMINATRABAJADORCABECERA_FK_07", "PERSONAS")
		End Get
		Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of PERSONAS))
			If value IsNot Nothing Then
				CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.NOMINATRABAJADORCABECERA_FK_07", "PERSONAS", value)
			End If
		End Set
	End Property
	
	''' <summary>
	''' IMPORTEDERECHOSPASIVOS and IMPORTEMUFACEMUGEJU filter and sum this collection, so lines not
	''' loaded into it are missing from those totals.
	''' </summary>
	<Global.System.Xml.Serialization.XmlIgnore()>
	<Global.System.Xml.Serialization.SoapIgnore()>
	<Global.System.Runtime.Serialization.DataMemberAttribute()>
	<Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationProperty("Model", "NOMINATRABAJADORLINEA_FK_02", "NOMINATRABAJADORLINEA")>
	Public Property NOMINATRABAJADORLINEA As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of NOMINATRABAJADORLINEA)
		Get
			Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of NOMINATRABAJADORLINEA)("Model.NOMINATRABAJADORLINEA_FK_02", "NOMINATRABAJADORLINEA")
		End Get
		Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of NOMINATRABAJADORLINEA))
			If value IsNot Nothing Then
				' A Nothing collection is skipped, which leaves the lines already held for this
				' header in place.
				CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of NOMINATRABAJADORLINEA)("Model.NOMINATRABAJADORLINEA_FK_02", "NOMINATRABAJADORLINEA", value)
			End If
		End Set
	End Property
	
	''' <summary>
	''' The association string NOMINATRABAJADORPAGOESPE_FK_01 and the role
	''' NOMINATRABAJADORPAGOESPECIE are spelled differently, and each must match the model text
	''' exactly as written. The same pair appears in the getter and the setter.
	''' </summary>
	<Global.System.Xml.Serialization.XmlIgnore()>
	<Global.System.Xml.Serialization.SoapIgnore()>
	<Global.System.Runtime.Serialization.DataMemberAttribute()>
	<Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationProperty("Model", "NOMINATRABAJADORPAGOESPE_FK_01", "NOMINATRABAJADORPAGOESPECIE")>
	Public Property NOMINATRABAJADORPAGOESPECIE As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of NOMINATRABAJADORPAGOESPECIE)
		Get
			Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of NOMINATRABAJADORPAGOESPECIE)("Model.NOMINATRABAJADORPAGOESPE_FK_01", "NOMINATRABAJADORPAGOESPECIE")
		End Get
		Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of NOMINATRABAJADORPAGOESPECIE))
			If value IsNot Nothing Then
				' A non-Nothing collection is registered under the same association and role
				' strings as the getter.
				CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of NOMINATRABAJADORPAGOESPECIE)("Model.NOMINATRABAJADORPAGOESPE_FK_01", "NOMINATRABAJADORPAGOESPECIE", value)
			End If
		End Set
	End Property
	
	''' <summary>
	''' The 497 and 498 rate properties also walk this collection and take the first matching
	''' segment in enumeration order. The order in which periods and segments are loaded can
	''' therefore change which rate they return.
	''' </summary>
	<Global.System.Xml.Serialization.XmlIgnore()>
	<Global.System.Xml.Serialization.SoapIgnore()>
	<Global.System.Runtime.Serialization.DataMemberAttribute()>
	<Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationProperty("Model", "PERIODOSSILTRA_FK_05", "PERIODOSSILTRA")>
	Public Property PERIODOSSILTRA As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of PERIODOSSILTRA)
		Get
			' Every SUMACONCEPTO total below reads this collection. If the periods or their
			' segments are not loaded, the totals see fewer items and may come out as 0.
			Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERIODOSSILTRA)("Model.PERIODOSSILTRA_FK_05", "PERIODOSSILTRA")
		End Get
		Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of PERIODOSSILTRA))
			' As with the other collection setters, Nothing leaves the current periods and their
			' segments in place, so the totals below keep reading them.
			If value IsNot Nothing Then
				CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERIODOSSILTRA)("Model.PERIODOSSILTRA_FK_05", "PERIODOSSILTRA", value)
			End If
		End Set
	End Property
	
	''' <summary>
	''' This property has no EdmScalarProperty attribute and does not report changes to the context.
	''' A hand-set value is therefore not mapped to a column and stays only on this instance.
	''' </summary>
	Public Property SUMACONCEPTO200IMPORTE As Double
		Get
			' HasValue becomes True once the setter runs. The setter takes only a Double, so
			' nothing here returns the field to an empty state, and from then on the computed sum
			' is no longer read on this instance.
			If _SUMACONCEPTO200IMPORTE.HasValue Then
				Return _SUMACONCEPTO200IMPORTE.Value
			Else
				' Recomputed on every read. Codes are compared as exact strings, so "0705" or "
				' 705" would not match. A segment whose TIPOSTRAMOS is Nothing makes the getter
				' throw. Example: segments 705 = 100 and 713 = 50 give 150. A 500 segment is not
				' counted here. With no matching segments, Sum returns 0.
				Return PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "705" Or x.TIPOSTRAMOS.CODIGO = "706" Or x.TIPOSTRAMOS.CODIGO = "707" Or x.TIPOSTRAMOS.CODIGO = "708" Or x.TIPOSTRAMOS.CODIGO = "709" Or x.TIPOSTRAMOS.CODIGO = "710" Or x.TIPOSTRAMOS.CODIGO = "711" Or x.TIPOSTRAMOS.CODIGO = "712" Or x.TIPOSTRAMOS.CODIGO = "713").Sum(Function(x) x.IMPORTE)
			End If
		End Get
		Set(value As Double)
			' Setting 0 pins the total at 0 and does not restore the computed value.
			_SUMACONCEPTO200IMPORTE = value
		End Set
	End Property
	
	''' <summary>
	''' Same override-or-sum pattern as SUMACONCEPTO200IMPORTE, backed by its own field, so
	''' overriding one of the four totals leaves the other three computed.
	''' </summary>
	Public Property SUMACONCEPTO200IMPORTEGLOBAL As Double
		Get
			If _SUMACONCEPTO200IMPORTEGLOBAL.HasValue Then
				Return _SUMACONCEPTO200IMPORTEGLOBAL.Value
			Else
				' Same codes 705 to 713 as SUMACONCEPTO200IMPORTE, summing IMPORTEGLOBAL instead
				' of IMPORTE. Any change to the code list must be made in all four SUMACONCEPTO200
				' getters.
				Return PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "705" Or x.TIPOSTRAMOS.CODIGO = "706" Or x.TIPOSTRAMOS.CODIGO = "707" Or x.TIPOSTRAMOS.CODIGO = "708" Or x.TIPOSTRAMOS.CODIGO = "709" Or x.TIPOSTRAMOS.CODIGO = "710" Or x.TIPOSTRAMOS.CODIGO = "711" Or x.TIPOSTRAMOS.CODIGO = "712" Or x.TIPOSTRAMOS.CODIGO = "713").Sum(Function(x) x.IMPORTEGLOBAL)
			End If
		End Get
		Set(value As Double)
			' Stores an override for the global total only. The IMPORTE, IMPORTEEMPRESA and
			' IMPORTETRABAJADOR totals are not touched.
			_SUMACONCEPTO200IMPORTEGLOBAL = value
		End Set
	End Property
	
	''' <summary>
	''' Example: a 706 segment with IMPORTEEMPRESA 12 and a 712 segment with 8 give 20, and a 497
	''' segment is left out.
	''' </summary>
	Public Property SUMACONCEPTO200IMPORTEEMPRESA As Double
		Get
			If _SUMACONCEPTO200IMPORTEEMPRESA.HasValue Then
				Return _SUMACONCEPTO200IMPORTEEMPRESA.Value
			Else
				' Same filter as SUMACONCEPTO200IMPORTE, summing IMPORTEEMPRESA.
				Return PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "705" Or x.TIPOSTRAMOS.CODIGO = "706" Or x.TIPOSTRAMOS.CODIGO = "707" Or x.TIPOSTRAMOS.CODIGO = "708" Or x.TIPOSTRAMOS.CODIGO = "709" Or x.TIPOSTRAMOS.CODIGO = "710" Or x.TIPOSTRAMOS.CODIGO = "711" Or x.TIPOSTRAMOS.CODIGO = "712" Or x.TIPOSTRAMOS.CODIGO = "713").Sum(Function(x) x.IMPORTEEMPRESA)
			End If
		End Get
		Set(value As Double)
			' Pins only the employer total. While this value is set, a later change to any
			' segment's IMPORTEEMPRESA is not seen.
			_SUMACONCEPTO200IMPORTEEMPRESA = value
		End Set
	End Property
	
	''' <summary>
	''' Example: 705 with IMPORTETRABAJADOR 3 and 713 with 2 give 5. After the setter is called with
	''' 4, reads return 4 whatever the segments hold.
	''' </summary>
	Public Property SUMACONCEPTO200IMPORTETRABAJADOR As Double
		Get
			If _SUMACONCEPTO200IMPORTETRABAJADOR.HasValue Then
				Return _SUMACONCEPTO200IMPORTETRABAJADOR.Value
			Else
				' Same filter as SUMACONCEPTO200IMPORTE, summing IMPORTETRABAJADOR.
				Return PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "705" Or x.TIPOSTRAMOS.CODIGO = "706" Or x.TIPOSTRAMOS.CODIGO = "707" Or x.TIPOSTRAMOS.CODIGO = "708" Or x.TIPOSTRAMOS.CODIGO = "709" Or x.TIPOSTRAMOS.CODIGO = "710" Or x.TIPOSTRAMOS.CODIGO = "711" Or x.TIPOSTRAMOS.CODIGO = "712" Or x.TIPOSTRAMOS.CODIGO = "713").Sum(Function(x) x.IMPORTETRABAJADOR)
			End If
		End Get
		Set(value As Double)
			_SUMACONCEPTO200IMPORTETRABAJADOR = value
		End Set
	End Property
	
	''' <summary>
	''' Unlike the SUMACONCEPTO200 group, this family has only IMPORTE and the worker base, each
	''' with its own override field.
	''' </summary>
	Public Property SUMACONCEPTO500IMPORTE As Double
		Get
			If _SUMACONCEPTO500IMPORTE.HasValue Then
				Return _SUMACONCEPTO500IMPORTE.Value
			Else
				' Only codes 500 and 509 count. Example: segments 500 = 30, 509 = 20 and 705 = 100
				' give 50.
				Return PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) x.TIPOSTRAMOS.CODIGO = "500" Or x.TIPOSTRAMOS.CODIGO = "509").Sum(Function(x) x.IMPORTE)
			End If
		End Get
		Set(value As Double)
			' An override here does not change SUMACONCEPTO500BASETRABAJADOR, which keeps its own
			' field and computed sum.
			_SUMACONCEPTO500IMPORTE = value
		End Set
	End Property
	
	''' <summary>
	''' Sums IMPORTE, not IMPORTETRABAJADOR, over the 500 and 509 segments that carry a worker rate
	''' above zero.
	''' </summary>
	Public Property SUMACONCEPTO500BASETRABAJADOR As Double
		Get
			If _SUMACONCEPTO500BASETRABAJADOR.HasValue Then
				Return _SUMACONCEPTO500BASETRABAJADOR.Value
			Else
				' The parentheses group the two code tests before And adds the rate test. Without
				' them, And would bind to the 509 test only. VB Or and And do not short-circuit,
				' so every comparison runs for each segment. Example: 500 = 30 with worker rate
				' 4.7, 509 = 20 with rate 0 and 705 = 100 give 30.
				Return PERIODOSSILTRA.SelectMany(Function(x) x.TRAMOSSILTRA).Where(Function(x) (x.TIPOSTRAMOS.CODIGO = "500" Or x.TIPOSTRAMOS.CODIGO = "509") And x.PORCENTAJETRABAJADOR > 0).Sum(Function(x) x.IMPORTE)
			End If
		End Get
		Set(value As Double)
			' Setting the base pins it, whatever later changes are made to segment rates or
			' amounts.
			_SUMACONCEPTO500BASETRABAJADOR = value
		End Set
	End Property
	
#End Region

#Region "Validaciones automáticas"
	
#End Region

#Region "Metodos"
	
#End Region

End Class
