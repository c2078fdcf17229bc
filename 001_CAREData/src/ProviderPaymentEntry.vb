' Defines an Entity Framework entity for one payment entry in the CAREData model. The entry holds
' start and stop dates, a rate, optional units, a total, time-of-day, meal and cap flags, and two
' note fields, and it links to ten related entities. Scalar values sit in private fields that
' change only through property setters. Each setter brackets its assignment with
' ReportPropertyChanging and ReportPropertyChanged so the context's state manager sees the edit.
' Every navigation property and its companion Reference property resolve through the
' RelationshipManager using the same association and role strings. The ID and Name properties at
' the end read the key stored on those references, so a foreign key can be read or set without
' loading the related entity, while the names need that entity present.
Imports System.ComponentModel
Imports System.Data.Entity.Core
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Serializable plus DataContract with IsReference True lets the entity go through binary and
''' data-contract serialization. IsReference makes the data-contract serializer write a shared or
''' cyclic object once and refer back to it afterwards, which matters because the navigation
''' properties below reach related entities. EdmEntityTypeAttribute binds the class to the
''' ProviderPaymentEntry type in the CAREData model, so the Name must match that model.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderPaymentEntry")>
<DataContractAttribute(IsReference:=True)>
Public Class ProviderPaymentEntry
    Inherits EntityObject

    ''' <summary>
    ''' Backing stores for the scalar properties. Write them only through the properties: assigning
    ''' a field directly skips the change reports, so a tracking context would not mark the property
    ''' modified and SaveChanges would not send the new value.
    ''' </summary>
    Private _ID As Integer
    Private _StartDate As DateTime
    Private _StopDate As DateTime
    Private _Evening As Boolean
    Private _Weekend As Boolean
    Private _Rate As Decimal
    ''' <summary>
    ''' Units is the only nullable numeric value; Nothing means no units were recorded, which is
    ''' stored as NULL and differs from zero.
    ''' </summary>
    Private _Units As Nullable(Of Decimal)
    Private _Total As Decimal
    Private _InExcessOfMonthlyRMR As Boolean
    Private _Breakfast As Boolean
    Private _Lunch As Boolean
    Private _Snack As Boolean
    Private _Dinner As Boolean
    Private _RMRCapped As Boolean
    Private _Notes As String
    Private _FamilySpecialistNotes As String

    ''' <summary>
    ''' Builds an entry from every non-nullable scalar, leaving Units, both note fields and all ten
    ''' relationships at Nothing. The object initializer assigns through the property setters in the
    ''' listed order, so change reports fire even though the new object is not yet attached to a
    ''' context. Total is stored as passed and is not computed from rate here.
    ''' </summary>
    Public Shared Function CreateProviderPaymentEntry(id As Integer, startDate As DateTime, stopDate As DateTime, evening As Boolean, weekend As Boolean, rate As Decimal, total As Decimal, inExcessOfMonthlyRMR As Boolean, breakfast As Boolean, lunch As Boolean, snack As Boolean, dinner As Boolean, rMRCapped As Boolean) As ProviderPaymentEntry
        Return New ProviderPaymentEntry With {.ID = id, .StartDate = startDate, .StopDate = stopDate, .Evening = evening, .Weekend = weekend, .Rate = rate, .Total = total, .InExcessOfMonthlyRMR = inExcessOfMonthlyRMR, .Breakfast = breakfast, .Lunch = lunch, .Snack = snack, .Dinner = dinner, .RMRCapped = rMRCapped}
    End Function

    ''' <summary>
    ''' EntityKeyProperty True marks ID as the entity key, the value the context uses to identify
    ''' this row.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Unlike the other setters, this one skips both reports when the value is unchanged,
            ' so reassigning the same key does nothing. A different key on an entity already
            ' tracked by a context is refused by Entity Framework during the change report, so
            ' assign ID before the entity is attached or added.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                ' For an Integer, SetValidValue returns the value unchanged; the string setters
                ' below are where the same call checks for Nothing.
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property StartDate As DateTime
        Get
            Return _StartDate
        End Get
        Set(value As DateTime)
            ' Unlike the ID setter, this setter reports even when the new date equals the old one,
            ' so the property is marked modified anyway. Changing must precede the assignment and
            ' Changed must follow it: the first call lets the state manager capture the original
            ' value, the second marks the property modified.
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property StopDate As DateTime
        Get
            Return _StopDate
        End Get
        Set(value As DateTime)
            ' Nothing in this class compares StopDate with StartDate; any required ordering
            ' between them is left to callers.
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Evening As Boolean
        Get
            Return _Evening
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Evening")
            _Evening = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Evening")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Weekend As Boolean
        Get
            Return _Weekend
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Weekend")
            _Weekend = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Weekend")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Rate As Decimal
        Get
            Return _Rate
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Rate")
            _Rate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Rate")
        End Set
    End Property

    ''' <summary>
    ''' IsNullable True matches the Nullable(Of Decimal) type, so the column may hold NULL.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Units As Nullable(Of Decimal)
        Get
            Return _Units
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("Units")
            ' SetValidValue passes a Nullable through as given, including Nothing.
            _Units = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Units")
        End Set
    End Property

    ''' <summary>
    ''' Total is stored independently; changing Rate or Units does not recompute it, so callers that
    ''' edit those must update Total themselves if it should follow.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Total As Decimal
        Get
            Return _Total
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Total")
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Total")
        End Set
    End Property

    ''' <summary>
    ''' These flags are stored exactly as assigned; the class does not derive InExcessOfMonthlyRMR
    ''' or RMRCapped from Total or from each other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property InExcessOfMonthlyRMR As Boolean
        Get
            Return _InExcessOfMonthlyRMR
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("InExcessOfMonthlyRMR")
            _InExcessOfMonthlyRMR = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InExcessOfMonthlyRMR")
        End Set
    End Property

    ''' <summary>
    ''' The four meal flags are independent Booleans, so any combination, including none, can be
    ''' stored.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Breakfast As Boolean
        Get
            Return _Breakfast
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Breakfast")
            _Breakfast = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Breakfast")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Lunch As Boolean
        Get
            Return _Lunch
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Lunch")
            _Lunch = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Lunch")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Snack As Boolean
        Get
            Return _Snack
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Snack")
            _Snack = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Snack")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Dinner As Boolean
        Get
            Return _Dinner
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Dinner")
            _Dinner = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Dinner")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property RMRCapped As Boolean
        Get
            Return _RMRCapped
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("RMRCapped")
            _RMRCapped = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RMRCapped")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Notes As String
        Get
            Return _Notes
        End Get
        Set(value As String)
            ReportPropertyChanging("Notes")
            ' The second argument True declares the property nullable, so Nothing is stored as
            ' NULL; with False, SetValidValue would throw a ConstraintException on Nothing. No
            ' trimming or length check happens here.
            _Notes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Notes")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilySpecialistNotes As String
        Get
            Return _FamilySpecialistNotes
        End Get
        Set(value As String)
            ReportPropertyChanging("FamilySpecialistNotes")
            ' Same nullable handling as Notes; the two note properties are separate columns and
            ' neither feeds the other.
            _FamilySpecialistNotes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FamilySpecialistNotes")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the XML and SOAP serializers from walking into related
    ''' entities, which could recurse through back-references. DataMember still includes the
    ''' navigation in data-contract serialization, where IsReference on the class resolves cycles.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tblChild", "Child")>
    Public Property Child As Child
        Get
            ' Asks the relationship manager for this entity's end of the association named by the
            ' relationship and role strings, and returns its Value. Value is Nothing when no Child
            ' is attached or loaded. The strings must match the attribute above and the model
            ' exactly, or the lookup fails at runtime.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblTimeSheetResult_tblChild", "Child").Value
        End Get
        Set(value As Child)
            ' Assigning Nothing removes the relationship on this side; assigning an entity links
            ' it. ChildID below reads its key from this same reference.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblTimeSheetResult_tblChild", "Child").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable False keeps this plumbing out of designers and property grids. The EntityReference
    ''' itself carries the EntityKey and the Load and IsLoaded members, so code can link or load the
    ''' Child without going through the Child property.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ChildReference As EntityReference(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblTimeSheetResult_tblChild", "Child")
        End Get
        Set(value As EntityReference(Of Child))
            ' A Nothing value is ignored rather than clearing anything. Otherwise the given
            ' reference, such as one produced when the entity is deserialized, is installed as
            ' this entity's end of the association through InitializeRelatedReference, so the
            ' serialized key or entity is restored.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblTimeSheetResult_tblChild", "Child", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tblFamily", "Family")>
    Public Property Family As Family
        Get
            ' Family follows the same pattern as Child but has no ID or Name helper below, so its
            ' key is reached only through FamilyReference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblTimeSheetResult_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblTimeSheetResult_tblFamily", "Family").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyReference As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblTimeSheetResult_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblTimeSheetResult_tblFamily", "Family", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tblProvider", "Provider")>
    Public Property Provider As Provider
        Get
            ' Same lookup as Child against the Provider association; ProviderID and ProviderName
            ' below depend on these strings.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblTimeSheetResult_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblTimeSheetResult_tblProvider", "Provider").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ProviderReference As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblTimeSheetResult_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblTimeSheetResult_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tblSchedule", "Schedule")>
    Public Property Schedule As Schedule
        Get
            ' Schedule is linked by key through ScheduleID below; no name helper exists for it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblTimeSheetResult_tblSchedule", "Schedule").Value
        End Get
        Set(value As Schedule)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblTimeSheetResult_tblSchedule", "Schedule").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ScheduleReference As EntityReference(Of Schedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblTimeSheetResult_tblSchedule", "Schedule")
        End Get
        Set(value As EntityReference(Of Schedule))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tblTimeSheetResult_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tlkpUser", "User")>
    Public Property User As User
        Get
            ' Like Family, User has no ID or Name helper, so its key is read or set only through
            ' UserReference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblTimeSheetResult_tlkpUser", "User").Value
        End Get
        Set(value As User)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblTimeSheetResult_tlkpUser", "User").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property UserReference As EntityReference(Of User)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblTimeSheetResult_tlkpUser", "User")
        End Get
        Set(value As EntityReference(Of User))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tblTimeSheetResult_tlkpUser", "User", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tlkpCareTime", "tlkpCareTime")>
    Public Property CareTime As CareTime
        Get
            ' The role name here is tlkpCareTime, not the class name. The getter, the setter and
            ' CareTimeReference must all pass this same role string to the relationship manager.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblTimeSheetResult_tlkpCareTime", "tlkpCareTime").Value
        End Get
        Set(value As CareTime)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblTimeSheetResult_tlkpCareTime", "tlkpCareTime").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property CareTimeReference As EntityReference(Of CareTime)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblTimeSheetResult_tlkpCareTime", "tlkpCareTime")
        End Get
        Set(value As EntityReference(Of CareTime))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CareTime)("CAREData.FK_tblTimeSheetResult_tlkpCareTime", "tlkpCareTime", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tlkpPaymentType", "tlkpPaymentType")>
    Public Property PaymentType As PaymentType
        Get
            ' The role string is tlkpPaymentType; PaymentTypeID and PaymentTypeName below reach
            ' the related entity through PaymentTypeReference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblTimeSheetResult_tlkpPaymentType", "tlkpPaymentType").Value
        End Get
        Set(value As PaymentType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblTimeSheetResult_tlkpPaymentType", "tlkpPaymentType").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property PaymentTypeReference As EntityReference(Of PaymentType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblTimeSheetResult_tlkpPaymentType", "tlkpPaymentType")
        End Get
        Set(value As EntityReference(Of PaymentType))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentType)("CAREData.FK_tblTimeSheetResult_tlkpPaymentType", "tlkpPaymentType", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tlkpRateType", "tlkpRateType")>
    Public Property RateType As RateType
        Get
            ' The role string is tlkpRateType and must match its attribute.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblTimeSheetResult_tlkpRateType", "tlkpRateType").Value
        End Get
        Set(value As RateType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblTimeSheetResult_tlkpRateType", "tlkpRateType").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property RateTypeReference As EntityReference(Of RateType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblTimeSheetResult_tlkpRateType", "tlkpRateType")
        End Get
        Set(value As EntityReference(Of RateType))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tblTimeSheetResult_tlkpRateType", "tlkpRateType", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tblProgram", "tblProgram")>
    Public Property Program As Program
        Get
            ' The role string is tblProgram; ProgramID and ProgramName below read through
            ' ProgramReference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblTimeSheetResult_tblProgram", "tblProgram").Value
        End Get
        Set(value As Program)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblTimeSheetResult_tblProgram", "tblProgram").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ProgramReference As EntityReference(Of Program)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblTimeSheetResult_tblProgram", "tblProgram")
        End Get
        Set(value As EntityReference(Of Program))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tblTimeSheetResult_tblProgram", "tblProgram", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tblScheduleDetail", "tblScheduleDetail")>
    Public Property ScheduleDetail As ScheduleDetail
        Get
            ' The role string is tblScheduleDetail. ScheduleDetailID below is the only helper for
            ' this link.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblTimeSheetResult_tblScheduleDetail", "tblScheduleDetail").Value
        End Get
        Set(value As ScheduleDetail)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblTimeSheetResult_tblScheduleDetail", "tblScheduleDetail").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ScheduleDetailReference As EntityReference(Of ScheduleDetail)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblTimeSheetResult_tblScheduleDetail", "tblScheduleDetail")
        End Get
        Set(value As EntityReference(Of ScheduleDetail))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ScheduleDetail)("CAREData.FK_tblTimeSheetResult_tblScheduleDetail", "tblScheduleDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reads the foreign key directly from the reference's EntityKey, so it works without loading
    ''' the Child. It returns 0 when no key is set, which callers cannot tell apart from a real key
    ''' of 0. Only the first key member is read; the key built by the setter has exactly one member,
    ''' ID. Example: a key with ID 17 gives EntityKeyValues(0).Value = 17, and CInt returns 17.
    ''' </summary>
    Public Property ChildID As Integer
        Get
            If Me.ChildReference.EntityKey Is Nothing Then
                Return 0
            Else
                Return CInt(Me.ChildReference.EntityKey.EntityKeyValues(0).Value)
            End If
        End Get
        Set(value As Integer)
            ' Links the entry to a Child by key alone, without fetching it. The qualified set name
            ' CAREEntities.Children and the member name ID must name the container's entity set
            ' and its key. Assigning 0 stores a key of 0 rather than clearing the link.
            Me.ChildReference.EntityKey = New EntityKey("CAREEntities.Children", "ID", value)
        End Set
    End Property
    ''' <summary>
    ''' Returns an empty string in two cases: when no key is set, and when a key is set but the
    ''' Child object is not present, for example not loaded. Otherwise it joins FirstName, a space
    ''' and LastName. "Ann" and "Lee" give "Ann Lee"; because &amp; treats Nothing as empty, a
    ''' missing FirstName gives " Lee".
    ''' </summary>
    Public ReadOnly Property ChildName As String
        Get
            If Me.ChildReference.EntityKey Is Nothing Then
                Return ""
            Else
                If Me.Child Is Nothing Then
                    Return ""
                Else
                    Return Me.Child.FirstName & " " & Me.Child.LastName
                End If
            End If
        End Get
    End Property
    ''' <summary>
    ''' Same key read as ChildID, against the Provider reference; 0 means no key is set.
    ''' </summary>
    Public Property ProviderID As Integer
        Get
            If Me.ProviderReference.EntityKey Is Nothing Then
                Return 0
            Else
                Return CInt(Me.ProviderReference.EntityKey.EntityKeyValues(0).Value)
            End If
        End Get
        Set(value As Integer)
            ' Sets a one-member key in CAREEntities.Providers, linking by ID without loading the
            ' Provider.
            Me.ProviderReference.EntityKey = New EntityKey("CAREEntities.Providers", "ID", value)
        End Set
    End Property
    ''' <summary>
    ''' Unlike ChildName, this returns Provider.Name as it is, so the result is Nothing when that
    ''' Name is Nothing. The empty string appears only when the key or the loaded Provider is
    ''' missing.
    ''' </summary>
    Public ReadOnly Property ProviderName As String
        Get
            If Me.ProviderReference.EntityKey Is Nothing Then
                Return ""
            Else
                If Me.Provider Is Nothing Then
                    Return ""
                Else
                    Return Me.Provider.Name
                End If
            End If
        End Get
    End Property
    ''' <summary>
    ''' Reads the payment type key without loading the related entity; returns 0 when no key is set.
    ''' </summary>
    Public Property PaymentTypeID As Integer
        Get
            If Me.PaymentTypeReference.EntityKey Is Nothing Then
                Return 0
            Else
                Return CInt(Me.PaymentTypeReference.EntityKey.EntityKeyValues(0).Value)
            End If
        End Get
        Set(value As Integer)
            ' Links by key in CAREEntities.PaymentTypes; the entity set name must match the
            ' container.
            Me.PaymentTypeReference.EntityKey = New EntityKey("CAREEntities.PaymentTypes", "ID", value)
        End Set
    End Property
    ''' <summary>
    ''' Empty when there is no key or the PaymentType is not present; otherwise its Name, which may
    ''' itself be Nothing.
    ''' </summary>
    Public ReadOnly Property PaymentTypeName As String
        Get
            If Me.PaymentTypeReference.EntityKey Is Nothing Then
                Return ""
            Else
                If Me.PaymentType Is Nothing Then
                    Return ""
                Else
                    Return Me.PaymentType.Name
                End If
            End If
        End Get
    End Property
    ''' <summary>
    ''' Same key read as the other ID properties, for the rate type link.
    ''' </summary>
    Public Property RateTypeID As Integer
        Get
            If Me.RateTypeReference.EntityKey Is Nothing Then
                Return 0
            Else
                Return CInt(Me.RateTypeReference.EntityKey.EntityKeyValues(0).Value)
            End If
        End Get
        Set(value As Integer)
            ' Links by key in CAREEntities.RateTypes without fetching the RateType.
            Me.RateTypeReference.EntityKey = New EntityKey("CAREEntities.RateTypes", "ID", value)
        End Set
    End Property
    ''' <summary>
    ''' Follows the same two-step check as PaymentTypeName: key first, then the loaded entity, then
    ''' its Name.
    ''' </summary>
    Public ReadOnly Property RateTypeName As String
        Get
            If Me.RateTypeReference.EntityKey Is Nothing Then
                Return ""
            Else
                If Me.RateType Is Nothing Then
                    Return ""
                Else
                    Return Me.RateType.Name
                End If
            End If
        End Get
    End Property
    ''' <summary>
    ''' Reads the care time key from CareTimeReference, whose role string is tlkpCareTime; returns 0
    ''' when none is set.
    ''' </summary>
    Public Property CareTimeID As Integer
        Get
            If Me.CareTimeReference.EntityKey Is Nothing Then
                Return 0
            Else
                Return CInt(Me.CareTimeReference.EntityKey.EntityKeyValues(0).Value)
            End If
        End Get
        Set(value As Integer)
            ' Links by key in CAREEntities.CareTimes; setting 0 stores a key of 0.
            Me.CareTimeReference.EntityKey = New EntityKey("CAREEntities.CareTimes", "ID", value)
        End Set
    End Property
    ''' <summary>
    ''' Empty when there is no key or the CareTime is not present; otherwise its Name.
    ''' </summary>
    Public ReadOnly Property CareTimeName As String
        Get
            If Me.CareTimeReference.EntityKey Is Nothing Then
                Return ""
            Else
                If Me.CareTime Is Nothing Then
                    Return ""
                Else
                    Return Me.CareTime.Name
                End If
            End If
        End Get
    End Property
    ''' <summary>
    ''' Reads the schedule key directly; there is no matching name property, so display code must
    ''' load Schedule itself.
    ''' </summary>
    Public Property ScheduleID As Integer
        Get
            If Me.ScheduleReference.EntityKey Is Nothing Then
                Return 0
            Else
                Return CInt(Me.ScheduleReference.EntityKey.EntityKeyValues(0).Value)
            End If
        End Get
        Set(value As Integer)
            ' Links by key in CAREEntities.Schedules without loading the Schedule.
            Me.ScheduleReference.EntityKey = New EntityKey("CAREEntities.Schedules", "ID", value)
        End Set
    End Property
    ''' <summary>
    ''' Reads the schedule detail key through ScheduleDetailReference; returns 0 when no key is set.
    ''' </summary>
    Public Property ScheduleDetailID As Integer
        Get
            If Me.ScheduleDetailReference.EntityKey Is Nothing Then
                Return 0
            Else
                Return CInt(Me.ScheduleDetailReference.EntityKey.EntityKeyValues(0).Value)
            End If
        End Get
        Set(value As Integer)
            ' Links by key in CAREEntities.ScheduleDetails; the key has the single member ID,
            ' matching what the getter reads.
            Me.ScheduleDetailReference.EntityKey = New EntityKey("CAREEntities.ScheduleDetails", "ID", value)
        End Set
    End Property
    ''' <summary>
    ''' Reads the program key through ProgramReference; returns 0 when no key is set.
    ''' </summary>
    Public Property ProgramID As Integer
        Get
            If Me.ProgramReference.EntityKey Is Nothing Then
                Return 0
            Else
                Return CInt(Me.ProgramReference.EntityKey.EntityKeyValues(0).Value)
            End If
        End Get
        Set(value As Integer)
            ' Links by key in CAREEntities.Programs without loading the Program.
            Me.ProgramReference.EntityKey = New EntityKey("CAREEntities.Programs", "ID", value)
        End Set
    End Property
    ''' <summary>
    ''' Empty when there is no key or the Program is not present; otherwise its Name, which may be
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property ProgramName As String
        Get
            If Me.ProgramReference.EntityKey Is Nothing Then
                Return ""
            Else
                If Me.Program Is Nothing Then
                    Return ""
                Else
                    Return Me.Program.Name
                End If
            End If
        End Get
    End Property
End Class
