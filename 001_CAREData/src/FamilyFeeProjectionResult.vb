Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Entity Framework entity for one projected family fee line, mapped to the CAREData model type
''' of the same name. It inherits EntityObject, which provides the change-notification calls and
''' the relationship manager that every property below uses. IsReference:=true makes the data
''' contract serializer keep object identity. A graph that leads back to this row through a
''' related record is then written once instead of looping.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFeeProjectionResult"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyFeeProjectionResult
    Inherits EntityObject
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' Only the key setter checks for an equal value first, so assigning the same ID
            ' raises no change notifications. Entity Framework rejects key changes on an
            ' entity it is already tracking, and this guard stops a same-value assignment from
            ' counting as one.
            If (Me._ID <> value) Then
                ' ReportPropertyChanging must come before the field write and
                ' ReportPropertyChanged after it. The change tracker captures the original
                ' value at the first call and records the modification at the second, so
                ' reordering them loses the original value.
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The backing field is what the tracker and serializers see through the property. Writing
    ''' the field directly skips the notifications, so a tracked entity would not save the
    ''' change.
    ''' </summary>
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property FamilyID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyID() As Integer
        Get
            Return Me._FamilyID
        End Get
        Set
            ' Unlike ID, this setter reports a change even when the new value equals the old
            ' one. The other non-key setters below do the same. On a tracked entity, assigning
            ' the same value can still mark the property modified and include it in the next
            ' update.
            Me.ReportPropertyChanging("FamilyID")
            Me._FamilyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Integer
    
    '''<summary>
    '''There are no comments for Property ChildID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ChildID() As Integer
        Get
            Return Me._ChildID
        End Get
        Set
            Me.ReportPropertyChanging("ChildID")
            Me._ChildID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Integer
    
    '''<summary>
    '''There are no comments for Property ProgramID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProgramID() As Nullable(Of Integer)
        Get
            ' ProgramID is nullable, and Nothing means no program is linked. FamilyID and
            ' ChildID are plain Integers, so they always hold a value, which is 0 on a new
            ' instance until assigned.
            Return Me._ProgramID
        End Get
        Set
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property ScheduleID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ScheduleID() As Nullable(Of Integer)
        Get
            Return Me._ScheduleID
        End Get
        Set
            Me.ReportPropertyChanging("ScheduleID")
            Me._ScheduleID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ScheduleID")
        End Set
    End Property
    Private _ScheduleID As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property ScheduleDetailID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ScheduleDetailID() As Nullable(Of Integer)
        Get
            Return Me._ScheduleDetailID
        End Get
        Set
            Me.ReportPropertyChanging("ScheduleDetailID")
            Me._ScheduleDetailID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ScheduleDetailID")
        End Set
    End Property
    Private _ScheduleDetailID As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property ProviderID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderID() As Nullable(Of Integer)
        Get
            ' ProviderID is optional in the same way as ProgramID. A line can exist without a
            ' provider, and its Provider navigation property then has nothing to return.
            Return Me._ProviderID
        End Get
        Set
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property StartDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property StartDate() As Date
        Get
            ' A Date field holds Date's default value until it is set, so a row built without
            ' the factory carries that value rather than an empty date. Neither date setter
            ' compares StartDate with StopDate, so any ordering between them is up to the
            ' caller.
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Date
    
    '''<summary>
    '''There are no comments for Property StopDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property StopDate() As Date
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Date
    
    '''<summary>
    '''There are no comments for Property PaymentTypeID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PaymentTypeID() As Integer
        Get
            ' PaymentTypeID, RateTypeID and CareTimeID are non-nullable Integers. Each always
            ' holds a value, 0 on a new instance, even before a matching related record is
            ' attached.
            Return Me._PaymentTypeID
        End Get
        Set
            Me.ReportPropertyChanging("PaymentTypeID")
            Me._PaymentTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PaymentTypeID")
        End Set
    End Property
    Private _PaymentTypeID As Integer
    
    '''<summary>
    '''There are no comments for Property RateTypeID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property RateTypeID() As Integer
        Get
            Return Me._RateTypeID
        End Get
        Set
            Me.ReportPropertyChanging("RateTypeID")
            Me._RateTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RateTypeID")
        End Set
    End Property
    Private _RateTypeID As Integer
    
    '''<summary>
    '''There are no comments for Property CareTimeID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CareTimeID() As Integer
        Get
            Return Me._CareTimeID
        End Get
        Set
            Me.ReportPropertyChanging("CareTimeID")
            Me._CareTimeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CareTimeID")
        End Set
    End Property
    Private _CareTimeID As Integer
    
    '''<summary>
    '''There are no comments for Property Rate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Rate() As Decimal
        Get
            ' Rate, Units and Total are stored independently, and changing Rate or Units here
            ' does not recompute Total. For example, Rate 12.50 and Units 4 leave Total at
            ' whatever was last assigned, not 50.00, until the caller sets it.
            Return Me._Rate
        End Get
        Set
            Me.ReportPropertyChanging("Rate")
            Me._Rate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Rate")
        End Set
    End Property
    Private _Rate As Decimal
    
    '''<summary>
    '''There are no comments for Property Units in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Units() As Decimal
        Get
            Return Me._Units
        End Get
        Set
            Me.ReportPropertyChanging("Units")
            Me._Units = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Units")
        End Set
    End Property
    Private _Units As Decimal
    
    '''<summary>
    '''There are no comments for Property Total in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Total() As Decimal
        Get
            Return Me._Total
        End Get
        Set
            Me.ReportPropertyChanging("Total")
            Me._Total = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Total")
        End Set
    End Property
    Private _Total As Decimal
    
    '''<summary>
    '''There are no comments for Property WaivedRate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property WaivedRate() As Nullable(Of Decimal)
        Get
            ' The waived values are nullable, while Rate, Units and Total are not. Nothing
            ' therefore stays distinguishable from an explicit 0. A line with no waived
            ' amounts recorded keeps Nothing here, and the non-waived fields still always
            ' carry a number.
            Return Me._WaivedRate
        End Get
        Set
            Me.ReportPropertyChanging("WaivedRate")
            Me._WaivedRate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WaivedRate")
        End Set
    End Property
    Private _WaivedRate As Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property WaivedUnits in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property WaivedUnits() As Nullable(Of Decimal)
        Get
            Return Me._WaivedUnits
        End Get
        Set
            Me.ReportPropertyChanging("WaivedUnits")
            Me._WaivedUnits = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WaivedUnits")
        End Set
    End Property
    Private _WaivedUnits As Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property WaivedTotal in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property WaivedTotal() As Nullable(Of Decimal)
        Get
            Return Me._WaivedTotal
        End Get
        Set
            Me.ReportPropertyChanging("WaivedTotal")
            Me._WaivedTotal = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WaivedTotal")
        End Set
    End Property
    Private _WaivedTotal As Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property UserID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserID() As Nullable(Of Integer)
        Get
            ' UserID is optional like ProgramID. Nothing means the row is linked to no user
            ' record.
            Return Me._UserID
        End Get
        Set
            Me.ReportPropertyChanging("UserID")
            Me._UserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserID")
        End Set
    End Property
    Private _UserID As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Child in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tblChild", "Child")>  _
    Public Property Child() As Child
        Get
            ' The association and role names are strings matched against the model at run
            ' time, not by the compiler. A mismatch with the model's association fails only
            ' when the property is first used. XmlIgnore and SoapIgnore keep XML and SOAP
            ' serializers from following this related entity, while DataMember still lets the
            ' data contract serializer include it.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblFamilyFeeProjectionResult_tblChild", "Child").Value
        End Get
        Set
            ' Assigning Nothing through Value removes the link to the child on this end of the
            ' relationship.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblFamilyFeeProjectionResult_tblChild", "Child").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Child in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ChildReference() As EntityReference(Of Child)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblFamilyFeeProjectionResult_tblChild", "Child")
        End Get
        Set
            ' Nothing is ignored here rather than clearing the reference, so to break the link
            ' set Child to Nothing, not ChildReference. The non-null path hands a deserialized
            ' reference back to the relationship manager so the graph is rebuilt.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblFamilyFeeProjectionResult_tblChild", "Child", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Family in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tblFamily", "Family")>  _
    Public Property Family() As Family
        Get
            ' Family follows the same pattern as Child. The relationship is looked up by name
            ' on every access, so the association name here and in FamilyReference must stay
            ' identical.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyFeeProjectionResult_tblFamily", "Family").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyFeeProjectionResult_tblFamily", "Family").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Family in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyFeeProjectionResult_tblFamily", "Family")
        End Get
        Set
            ' Nothing is ignored rather than clearing the reference, so to remove the family
            ' link set Family to Nothing.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblFamilyFeeProjectionResult_tblFamily", "Family", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Program in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tblProgram", "Program")>  _
    Public Property Program() As Program
        Get
            ' ProgramID is nullable, so this can legitimately return Nothing for a line with
            ' no program.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeProjectionResult_tblProgram", "Program").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeProjectionResult_tblProgram", "Program").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Program in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeProjectionResult_tblProgram", "Program")
        End Get
        Set
            ' Nothing is ignored rather than clearing the reference, so to remove the program
            ' link set Program to Nothing.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeProjectionResult_tblProgram", "Program", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Provider in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tblProvider", "Provider")>  _
    Public Property Provider() As Provider
        Get
            ' ProviderID is nullable, so this can legitimately return Nothing for a line with
            ' no provider.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblFamilyFeeProjectionResult_tblProvider", "Provider").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblFamilyFeeProjectionResult_tblProvider", "Provider").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Provider in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblFamilyFeeProjectionResult_tblProvider", "Provider")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblFamilyFeeProjectionResult_tblProvider", "Provider", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Schedule in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tblSchedule", "Schedule")>  _
    Public Property Schedule() As Schedule
        Get
            ' ScheduleID is nullable, so this can return Nothing. Schedule and ScheduleDetail
            ' use separate associations, and setting one does not set the other.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblFamilyFeeProjectionResult_tblSchedule", "Schedule").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblFamilyFeeProjectionResult_tblSchedule", "Schedule").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Schedule in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ScheduleReference() As EntityReference(Of Schedule)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblFamilyFeeProjectionResult_tblSchedule", "Schedule")
        End Get
        Set
            ' Nothing is ignored rather than clearing the reference, so to remove the schedule
            ' link set Schedule to Nothing.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tblFamilyFeeProjectionResult_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ScheduleDetail in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tblScheduleDetail", "ScheduleDetail")>  _
    Public Property ScheduleDetail() As ScheduleDetail
        Get
            ' ScheduleDetailID is nullable, so this can return Nothing independently of
            ' whether Schedule is set.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblFamilyFeeProjectionResult_tblScheduleDetail", "ScheduleDetail").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblFamilyFeeProjectionResult_tblScheduleDetail", "ScheduleDetail").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ScheduleDetail in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ScheduleDetailReference() As EntityReference(Of ScheduleDetail)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblFamilyFeeProjectionResult_tblScheduleDetail", "ScheduleDetail")
        End Get
        Set
            ' Nothing is ignored rather than clearing the reference, so to remove the schedule
            ' detail link set ScheduleDetail to Nothing.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ScheduleDetail)("CAREData.FK_tblFamilyFeeProjectionResult_tblScheduleDetail", "ScheduleDetail", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for CareTime in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tlkpCareTime", "CareTime")>  _
    Public Property CareTime() As CareTime
        Get
            ' CareTime uses the same name-matched lookup as the other navigation properties.
            ' The string must match the model's association exactly, including its prefix.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpCareTime", "CareTime").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpCareTime", "CareTime").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for CareTime in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property CareTimeReference() As EntityReference(Of CareTime)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpCareTime", "CareTime")
        End Get
        Set
            ' Nothing is ignored rather than clearing the reference, so to remove the
            ' care-time link set CareTime to Nothing.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpCareTime", "CareTime", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for PaymentType in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tlkpPaymentType", "PaymentType")>  _
    Public Property PaymentType() As PaymentType
        Get
            ' PaymentType uses the same name-matched lookup. Renaming the association in the
            ' model without updating this string breaks both this property and
            ' PaymentTypeReference.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpPaymentType", "PaymentType").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpPaymentType", "PaymentType").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for PaymentType in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PaymentTypeReference() As EntityReference(Of PaymentType)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpPaymentType", "PaymentType")
        End Get
        Set
            ' Nothing is ignored rather than clearing the reference, so to remove the
            ' payment-type link set PaymentType to Nothing.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpPaymentType", "PaymentType", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for RateType in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tlkpRateType", "RateType")>  _
    Public Property RateType() As RateType
        Get
            ' RateType uses the same name-matched lookup as PaymentType. The two properties
            ' must not share an association name.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpRateType", "RateType").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpRateType", "RateType").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for RateType in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property RateTypeReference() As EntityReference(Of RateType)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpRateType", "RateType")
        End Get
        Set
            ' Nothing is ignored rather than clearing the reference, so to remove the
            ' rate-type link set RateType to Nothing.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpRateType", "RateType", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for User in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tlkpUser", "User")>  _
    Public Property User() As User
        Get
            ' UserID is nullable, so this can return Nothing for a line recorded without a
            ' user.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpUser", "User").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpUser", "User").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for User in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property UserReference() As EntityReference(Of User)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpUser", "User")
        End Get
        Set
            ' Nothing is ignored rather than clearing the reference, so to remove the user
            ' link set User to Nothing.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpUser", "User", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''Create a new FamilyFeeProjectionResult object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyID">Initial value of the FamilyID property.</param>
    '''<param name="childID">Initial value of the ChildID property.</param>
    '''<param name="startDate">Initial value of the StartDate property.</param>
    '''<param name="stopDate">Initial value of the StopDate property.</param>
    '''<param name="paymentTypeID">Initial value of the PaymentTypeID property.</param>
    '''<param name="rateTypeID">Initial value of the RateTypeID property.</param>
    '''<param name="careTimeID">Initial value of the CareTimeID property.</param>
    '''<param name="rate">Initial value of the Rate property.</param>
    '''<param name="units">Initial value of the Units property.</param>
    '''<param name="total">Initial value of the Total property.</param>
    Public Shared Function CreateFamilyFeeProjectionResult(ByVal id As Integer, ByVal familyID As Integer, ByVal childID As Integer, ByVal startDate As Date, ByVal stopDate As Date, ByVal paymentTypeID As Integer, ByVal rateTypeID As Integer, ByVal careTimeID As Integer, ByVal rate As Decimal, ByVal units As Decimal, ByVal total As Decimal) As FamilyFeeProjectionResult
        ' The factory takes only the non-nullable scalars. ProgramID, ScheduleID,
        ' ScheduleDetailID, ProviderID, UserID and the waived amounts stay Nothing, and no
        ' related entities are attached. Values are stored as given, with no range checks, no
        ' date ordering and no Total calculation. The new object is attached to no context, so
        ' it is not saved until a caller adds it to one.
        Dim result As FamilyFeeProjectionResult = New FamilyFeeProjectionResult()
        ' The key is taken as given, and this method does not generate one. Each assignment
        ' goes through the property setter, so a later change to setter behaviour also applies
        ' here.
        result.ID = id
        result.FamilyID = familyID
        result.ChildID = childID
        result.StartDate = startDate
        result.StopDate = stopDate
        result.PaymentTypeID = paymentTypeID
        result.RateTypeID = rateTypeID
        result.CareTimeID = careTimeID
        result.Rate = rate
        result.Units = units
        ' Total is passed in separately and not derived from rate and units. A caller must
        ' keep the three consistent itself; for example, rate 10 and units 3 with total 25 are
        ' accepted unchanged.
        result.Total = total
        Return result
    End Function

End Class
