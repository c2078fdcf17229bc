' Defines two Entity Framework EntityObject classes for provider payment queue data: a small
' display-column descriptor and a queue entry with scalar fields plus single-valued links to
' related entities. Every scalar setter follows the same path: it announces the change to the
' change tracker with ReportPropertyChanging, stores the value through
' StructuralObject.SetValidValue, then confirms it with ReportPropertyChanged, so an attached
' context sees each edit. Each navigation property reads and writes through the
' RelationshipManager, keyed by a relationship name and a target role name, and the matching
' Reference property exposes the EntityReference itself. The factory methods build detached
' instances by running the same setters, so their change reporting happens before any context owns
' the object.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports log4net

#Region "----------Child Class----------"

''' <summary>
''' A keyed entity with a name, a label and an optional column width; the type carries no
''' relationships. The Serializable, EdmEntityType and DataContract attributes let it be mapped to
''' the CAREData model and serialized, with IsReference keeping shared instances as one object on
''' the wire.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderPaymentQueueDisplayItem")>
<DataContractAttribute(IsReference:=True)>
Public Class ProviderPaymentQueueDisplayItem
    Inherits EntityObject

#Region "----------Variables----------"

    ''' <summary>
    ''' Backing fields hold the only copy of each value; the properties below are the sole writers
    ''' that notify the change tracker, so code should assign through the properties rather than
    ''' these fields.
    ''' </summary>
    Private _ID As Integer
    Private _Name As String
    Private _DefaultLabel As String
    ''' <summary>
    ''' Nullable(Of Byte), so the value is either Nothing or a whole number from 0 to 255; a larger
    ''' width cannot be stored here.
    ''' </summary>
    Private _ColumnSize As Nullable(Of Byte)

#End Region

    ''' <summary>
    ''' Sets only the key; Name, DefaultLabel and ColumnSize stay Nothing, which their
    ''' IsNullable:=True mappings allow.
    ''' </summary>
    Public Shared Function CreateProviderPaymentQueueDisplayItem(id As Integer) As ProviderPaymentQueueDisplayItem
        Return New ProviderPaymentQueueDisplayItem With {.ID = id}
    End Function

    ''' <summary>
    ''' Marked as the entity key and non-nullable, so this value identifies the row to the context.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Unlike the other setters, the key setter skips notification when the value is
            ' unchanged; for example, CreateProviderPaymentQueueDisplayItem(0) leaves _ID at its
            ' default 0 and raises no change events, while an id of 5 reports one change from 0 to
            ' 5.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                ' For a value type, SetValidValue hands the value back as is; the call keeps the
                ' same pattern as the nullable string setters.
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ' This setter and the ones after it report a change on every assignment, even when the
            ' new value equals the old one.
            ReportPropertyChanging("Name")
            ' The second argument True tells SetValidValue that Nothing is acceptable for this
            ' string, matching IsNullable:=True on the mapping attribute.
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DefaultLabel() As String
        Get
            Return _DefaultLabel
        End Get
        Set(value As String)
            ReportPropertyChanging("DefaultLabel")
            _DefaultLabel = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DefaultLabel")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ColumnSize() As Nullable(Of Byte)
        Get
            Return _ColumnSize
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("ColumnSize")
            ' Nothing passes straight through, so clearing the width is a valid assignment.
            _ColumnSize = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ColumnSize")
        End Set
    End Property

End Class

''' <summary>
''' One entry in the provider payment queue: amounts, dates, meal flags and notes, plus links to the
''' child, family, program, provider, schedule, schedule detail, care time, payment type, rate type
''' and two users. Scalar values live in the backing fields; every related entity is held by the
''' context's relationship manager rather than in a field of this class.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderPaymentQueueItem")>
<DataContractAttribute(IsReference:=True)>
Public Class ProviderPaymentQueueItem
    Inherits EntityObject

#Region "----------Variables----------"

    ''' <summary>
    ''' Only ControlNumber, Notes and FamilySpecialistsNotes may be Nothing; every other field is a
    ''' value type mapped as non-nullable, so a new instance starts with 0, False or
    ''' DateTime.MinValue until assigned.
    ''' </summary>
    Private _ID As Integer
    Private _SubmissionDate As DateTime
    Private _ControlNumber As String
    Private _StartDate As DateTime
    Private _StopDate As DateTime
    Private _Rate As Decimal
    Private _Units As Decimal
    Private _Total As Decimal
    Private _InExcessOfMonthlyRMR As Boolean
    Private _OnHold As Boolean
    Private _PayFamily As Boolean
    Private _Breakfast As Boolean
    Private _Lunch As Boolean
    Private _Snack As Boolean
    Private _Dinner As Boolean
    Private _Notes As String
    Private _FamilySpecialistsNotes As String

#End Region

    ''' <summary>
    ''' Takes every non-nullable scalar, so an instance built here has a value for each required
    ''' column; ControlNumber, both notes fields and all navigation properties stay unset and must
    ''' be assigned separately.
    ''' </summary>
    Public Shared Function CreateProviderPaymentQueueItem(id As Integer, submissionDate As DateTime, startDate As DateTime, stopDate As DateTime, rate As Decimal, units As Decimal, total As Decimal, inExcessOfMonthlyRMR As Boolean, onHold As Boolean, payFamily As Boolean, breakfast As Boolean, lunch As Boolean, snack As Boolean, dinner As Boolean) As ProviderPaymentQueueItem
        ' The object initializer runs each property setter in turn, so every field except ID
        ' reports a change even when the argument equals the type's default.
        Return New ProviderPaymentQueueItem With {.ID = id, .SubmissionDate = submissionDate, .StartDate = startDate, .StopDate = stopDate, .Rate = rate, .Units = units, .Total = total, .InExcessOfMonthlyRMR = inExcessOfMonthlyRMR, .OnHold = onHold, .PayFamily = payFamily, .Breakfast = breakfast, .Lunch = lunch, .Snack = snack, .Dinner = dinner}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Same equality guard as the display item key: reassigning the current ID raises no
            ' change events.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property SubmissionDate() As DateTime
        Get
            Return _SubmissionDate
        End Get
        Set(value As DateTime)
            ' No check here ties SubmissionDate to StartDate or StopDate; any DateTime is stored.
            ReportPropertyChanging("SubmissionDate")
            _SubmissionDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SubmissionDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ControlNumber() As String
        Get
            Return _ControlNumber
        End Get
        Set(value As String)
            ' Passing True lets a Nothing control number through, in line with IsNullable:=True
            ' above.
            ReportPropertyChanging("ControlNumber")
            _ControlNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ControlNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property StartDate() As DateTime
        Get
            Return _StartDate
        End Get
        Set(value As DateTime)
            ' StartDate and StopDate are stored independently; nothing in this class keeps
            ' StartDate at or before StopDate, so callers own that ordering.
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property StopDate() As DateTime
        Get
            Return _StopDate
        End Get
        Set(value As DateTime)
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Rate() As Decimal
        Get
            Return _Rate
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Rate")
            _Rate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Rate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Units() As Decimal
        Get
            Return _Units
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Units")
            _Units = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Units")
        End Set
    End Property

    ''' <summary>
    ''' Total is a stored value, not computed; changing Rate or Units does not update it. With Rate
    ''' 12.50 and Units 4, Total keeps whatever was last assigned until a caller sets it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Total() As Decimal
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
    ''' The hold, pay-family and meal flags below are plain Booleans with no rules linking them; any
    ''' combination can be stored.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property InExcessOfMonthlyRMR() As Boolean
        Get
            Return _InExcessOfMonthlyRMR
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("InExcessOfMonthlyRMR")
            _InExcessOfMonthlyRMR = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InExcessOfMonthlyRMR")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property OnHold() As Boolean
        Get
            Return _OnHold
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("OnHold")
            _OnHold = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OnHold")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PayFamily() As Boolean
        Get
            Return _PayFamily
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("PayFamily")
            _PayFamily = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PayFamily")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Breakfast() As Boolean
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
    Public Property Lunch() As Boolean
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
    Public Property Snack() As Boolean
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
    Public Property Dinner() As Boolean
        Get
            Return _Dinner
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Dinner")
            _Dinner = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Dinner")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Notes() As String
        Get
            Return _Notes
        End Get
        Set(value As String)
            ReportPropertyChanging("Notes")
            ' Notes and FamilySpecialistsNotes are separate nullable strings; clearing one with
            ' Nothing leaves the other untouched.
            _Notes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Notes")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilySpecialistsNotes() As String
        Get
            Return _FamilySpecialistsNotes
        End Get
        Set(value As String)
            ReportPropertyChanging("FamilySpecialistsNotes")
            _FamilySpecialistsNotes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FamilySpecialistsNotes")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep this related entity out of XML and SOAP output, while
    ''' DataMember still includes it in data contract serialization, where IsReference on the class
    ''' lets cycles back to this entry resolve to the same object.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tblChild", "Child")>
    Public Property Child() As Child
        Get
            ' Reads the reference for relationship "CAREData.FK_tblProviderPaymentQueue_tblChild"
            ' in its "Child" role; Value is Nothing when no related Child is set or loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblProviderPaymentQueue_tblChild", "Child").Value
        End Get
        Set(value As Child)
            ' Assigning through Value lets the relationship manager update both ends of the
            ' association; assigning Nothing clears the link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblProviderPaymentQueue_tblChild", "Child").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from designers by Browsable(False); it gives callers the EntityReference itself, for
    ''' example to check or trigger loading of the related Child.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ChildReference() As EntityReference(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblProviderPaymentQueue_tblChild", "Child")
        End Get
        Set(value As EntityReference(Of Child))
            ' A Nothing reference is ignored, leaving the current one in place; only a real
            ' reference is handed to InitializeRelatedReference, which is how a deserialized
            ' reference is attached to this entity.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblProviderPaymentQueue_tblChild", "Child", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tblFamily", "Family")>
    Public Property Family() As Family
        Get
            ' Same pattern as Child; the relationship name string must match the model exactly,
            ' since a mismatch is only detected when this call runs.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblProviderPaymentQueue_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblProviderPaymentQueue_tblFamily", "Family").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblProviderPaymentQueue_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblProviderPaymentQueue_tblFamily", "Family", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tblProgram", "Program")>
    Public Property Program() As Program
        Get
            ' Each navigation pair repeats the same relationship and role strings in its getter,
            ' setter and Reference property, so renaming a relationship means changing all of them
            ' together.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblProviderPaymentQueue_tblProgram", "Program").Value
        End Get
        Set(value As Program)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblProviderPaymentQueue_tblProgram", "Program").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblProviderPaymentQueue_tblProgram", "Program")
        End Get
        Set(value As EntityReference(Of Program))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tblProviderPaymentQueue_tblProgram", "Program", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tblProvider", "Provider")>
    Public Property Provider() As Provider
        Get
            ' Provider follows the identical get and set path through the relationship manager.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderPaymentQueue_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderPaymentQueue_tblProvider", "Provider").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderPaymentQueue_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblProviderPaymentQueue_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tblSchedule", "Schedule")>
    Public Property Schedule() As Schedule
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblProviderPaymentQueue_tblSchedule", "Schedule").Value
        End Get
        Set(value As Schedule)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblProviderPaymentQueue_tblSchedule", "Schedule").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ScheduleReference() As EntityReference(Of Schedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblProviderPaymentQueue_tblSchedule", "Schedule")
        End Get
        Set(value As EntityReference(Of Schedule))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tblProviderPaymentQueue_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tblScheduleDetail", "ScheduleDetail")>
    Public Property ScheduleDetail() As ScheduleDetail
        Get
            ' ScheduleDetail is tracked separately from Schedule; setting one does not set the
            ' other.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblProviderPaymentQueue_tblScheduleDetail", "ScheduleDetail").Value
        End Get
        Set(value As ScheduleDetail)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblProviderPaymentQueue_tblScheduleDetail", "ScheduleDetail").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ScheduleDetailReference() As EntityReference(Of ScheduleDetail)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblProviderPaymentQueue_tblScheduleDetail", "ScheduleDetail")
        End Get
        Set(value As EntityReference(Of ScheduleDetail))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ScheduleDetail)("CAREData.FK_tblProviderPaymentQueue_tblScheduleDetail", "ScheduleDetail", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tlkpCareTime", "CareTime")>
    Public Property CareTime() As CareTime
        Get
            ' CareTime, PaymentType and RateType use relationships whose names end in tlkp tables,
            ' but they are handled exactly like the other single-valued references.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblProviderPaymentQueue_tlkpCareTime", "CareTime").Value
        End Get
        Set(value As CareTime)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblProviderPaymentQueue_tlkpCareTime", "CareTime").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property CareTimeReference() As EntityReference(Of CareTime)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblProviderPaymentQueue_tlkpCareTime", "CareTime")
        End Get
        Set(value As EntityReference(Of CareTime))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CareTime)("CAREData.FK_tblProviderPaymentQueue_tlkpCareTime", "CareTime", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tlkpPaymentType", "PaymentType")>
    Public Property PaymentType() As PaymentType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblProviderPaymentQueue_tlkpPaymentType", "PaymentType").Value
        End Get
        Set(value As PaymentType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblProviderPaymentQueue_tlkpPaymentType", "PaymentType").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property PaymentTypeReference() As EntityReference(Of PaymentType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblProviderPaymentQueue_tlkpPaymentType", "PaymentType")
        End Get
        Set(value As EntityReference(Of PaymentType))
            ' As with every Reference setter here, Nothing is skipped rather than clearing the
            ' link; use PaymentType = Nothing to remove the related entity.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentType)("CAREData.FK_tblProviderPaymentQueue_tlkpPaymentType", "PaymentType", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tlkpRateType", "RateType")>
    Public Property RateType() As RateType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblProviderPaymentQueue_tlkpRateType", "RateType").Value
        End Get
        Set(value As RateType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblProviderPaymentQueue_tlkpRateType", "RateType").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property RateTypeReference() As EntityReference(Of RateType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblProviderPaymentQueue_tlkpRateType", "RateType")
        End Get
        Set(value As EntityReference(Of RateType))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tblProviderPaymentQueue_tlkpRateType", "RateType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' User and LockedUser both point to User and share the role name "User"; only the relationship
    ''' name tells them apart.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tlkpUser", "User")>
    Public Property User() As User
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblProviderPaymentQueue_tlkpUser", "User").Value
        End Get
        Set(value As User)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblProviderPaymentQueue_tlkpUser", "User").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property UserReference() As EntityReference(Of User)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblProviderPaymentQueue_tlkpUser", "User")
        End Get
        Set(value As EntityReference(Of User))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tblProviderPaymentQueue_tlkpUser", "User", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tlkpUser_Locked", "User")>
    Public Property LockedUser() As User
        Get
            ' Uses the relationship ending in "_Locked", so this link is stored separately from
            ' User and the two can name different users or the same one.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblProviderPaymentQueue_tlkpUser_Locked", "User").Value
        End Get
        Set(value As User)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblProviderPaymentQueue_tlkpUser_Locked", "User").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property LockedUserReference() As EntityReference(Of User)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblProviderPaymentQueue_tlkpUser_Locked", "User")
        End Get
        Set(value As EntityReference(Of User))
            ' Initializes the locked-user link only; the User relationship above is untouched.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tblProviderPaymentQueue_tlkpUser_Locked", "User", value)
            End If
        End Set
    End Property

End Class

#End Region
