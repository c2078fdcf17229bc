' Defines one imported schedule row as an Entity Framework entity object that an object context
' can load, track and save, and that can also be serialized as a data contract. Each column has a
' private backing field and a public property. Every setter wraps its write in a pair of change
' reports to the context, and every getter just returns the field. The required columns are the
' two integer ids, the two unique-id strings and the key ID, which the shared factory sets in one
' step. All other columns are nullable and start as Nothing. The change reports take effect once a
' context tracks the entity, so a record is usually built with the factory, then added to a
' context, then saved, with later edits going through the properties.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Entity Framework maps this class by the model namespace and entity name in the attribute below,
''' so renaming the class alone does not change the mapping. IsReference on the data contract keeps
''' object identity when a graph is serialized, so an entity reached twice is written once and
''' referenced after that.
''' </summary>
<Serializable>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportSchedule")>
<DataContractAttribute(IsReference:=True)>
Public Class ImportSchedule
    Inherits EntityObject

    ''' <summary>
    ''' Each backing field is written only through its property setter, because the setter is what
    ''' tells the context about the change. Writing a field directly would skip change tracking.
    ''' </summary>
    Private _ImportID As Integer
    ''' <summary>
    ''' A record made with New instead of the factory leaves this field and _ChildUniqueID as
    ''' Nothing, because only the property setter checks for null. Code that skips the factory must
    ''' still assign both before saving.
    ''' </summary>
    Private _ScheduleUniqueID As String
    Private _ChildUniqueID As String
    ''' <summary>
    ''' Integer ids default to 0, so a record that never had ProviderID or ImportID assigned is
    ''' stored with 0 and cannot be told apart from one that was given 0.
    ''' </summary>
    Private _ProviderID As Integer
    ''' <summary>
    ''' The two dates are set independently and never compared. A StopDate earlier than StartDate,
    ''' or one set while StartDate is Nothing, is stored as given.
    ''' </summary>
    Private _StartDate As Nullable(Of DateTime)
    Private _StopDate As Nullable(Of DateTime)
    ''' <summary>
    ''' The flags are three-state. Nothing, False and True are distinct stored values, so a missing
    ''' import value must not be read as False.
    ''' </summary>
    Private _PrimaryProvider As Nullable(Of Boolean)
    ''' <summary>
    ''' Like _PrimaryProvider, each flag from here to _Vacation is stored exactly as assigned, and
    ''' no setter derives one flag from another. For example, setting PayActual to True leaves
    ''' PayEnrolled unchanged.
    ''' </summary>
    Private _IncludeInProjection As Nullable(Of Boolean)
    Private _IncludeInFamilyFee As Nullable(Of Boolean)
    Private _PayFamily As Nullable(Of Boolean)
    Private _Related As Nullable(Of Boolean)
    Private _SiblingDiscount As Nullable(Of Boolean)
    Private _PayActual As Nullable(Of Boolean)
    Private _PayEnrolled As Nullable(Of Boolean)
    Private _Premium As Nullable(Of Boolean)
    Private _SpecialNeedsRMRMultiplier As Nullable(Of Boolean)
    Private _Vacation As Nullable(Of Boolean)
    ''' <summary>
    ''' RateTypeID is a plain nullable column, not an association, so no related entity is loaded or
    ''' checked when it is set.
    ''' </summary>
    Private _RateTypeID As Nullable(Of Integer)
    ''' <summary>
    ''' Both rates accept any Decimal, including zero and negative amounts, and this class never
    ''' chooses one rate over the other.
    ''' </summary>
    Private _FullTimeRate As Nullable(Of Decimal)
    Private _PartTimeRate As Nullable(Of Decimal)
    ''' <summary>
    ''' The seven weekday flags are separate nullable columns. Nothing here keeps them consistent
    ''' with Variable, Hours or WeeklyHours.
    ''' </summary>
    Private _Sunday As Nullable(Of Boolean)
    Private _Monday As Nullable(Of Boolean)
    Private _Tuesday As Nullable(Of Boolean)
    Private _Wednesday As Nullable(Of Boolean)
    Private _Thursday As Nullable(Of Boolean)
    Private _Friday As Nullable(Of Boolean)
    Private _Saturday As Nullable(Of Boolean)
    ''' <summary>
    ''' Variable is its own flag. Setting it True does not clear the weekday flags, and setting a
    ''' weekday does not clear Variable.
    ''' </summary>
    Private _Variable As Nullable(Of Boolean)
    Private _ProgramID As String
    Private _Department As String
    ''' <summary>
    ''' StartTime and StopTime are full DateTime values rather than time spans, so whatever date
    ''' part is supplied is stored along with the time of day.
    ''' </summary>
    Private _StartTime As Nullable(Of DateTime)
    Private _StopTime As Nullable(Of DateTime)
    ''' <summary>
    ''' WeeklyHours is not computed from Hours. With Hours at 8 and Monday through Friday set True,
    ''' WeeklyHours keeps whatever was last assigned, not 40, unless the caller sets it.
    ''' </summary>
    Private _Hours As Nullable(Of Decimal)
    Private _WeeklyHours As Nullable(Of Decimal)
    ''' <summary>
    ''' The three fee fields are independently nullable, so an amount can be stored without a
    ''' description or a date, and no setter consults FixedFee.
    ''' </summary>
    Private _FeeAmount As Nullable(Of Decimal)
    Private _FeeDescription As String
    Private _FeeDate As Nullable(Of DateTime)
    ''' <summary>
    ''' Recurrence is a Byte, so values outside 0 to 255 fail before they reach this property.
    ''' </summary>
    Private _Recurrence As Nullable(Of Byte)
    Private _PaidByParent As Nullable(Of Boolean)
    Private _Classname As String
    ''' <summary>
    ''' RoomNumber is numeric while Classname is free text, and neither setter checks the other.
    ''' </summary>
    Private _RoomNumber As Nullable(Of Integer)
    Private _FixedFee As Nullable(Of Boolean)
    ''' <summary>
    ''' ID is the only entity key; the import and provider ids are plain columns.
    ''' </summary>
    Private _ID As Integer

    ''' <summary>
    ''' The factory takes exactly the properties mapped as non-nullable, so a new record can be
    ''' valid before any optional field is set.
    ''' </summary>
    Public Shared Function CreateImportSchedule(importID As Integer, scheduleUniqueID As String, childUniqueID As String, providerID As Integer, id As Integer) As ImportSchedule
        ' The initializer runs the setters in the order listed. A null scheduleUniqueID or
        ' childUniqueID throws from its setter, and no later value is assigned.
        Dim importSchedule As New ImportSchedule With {
            .ImportID = importID,
            .ScheduleUniqueID = scheduleUniqueID,
            .ChildUniqueID = childUniqueID,
            .ProviderID = providerID,
            .ID = id
        }

        ' The new object is not attached to any context, so it is neither tracked nor saved until
        ' a caller adds it.
        Return importSchedule
    End Function

    ''' <summary>
    ''' IsNullable False here matches the non-nullable field type and a factory parameter. Under a
    ''' data contract only members marked DataMember are serialized, so the private fields are
    ''' written out through these properties.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute>
    Public Property ImportID As Integer
        Get
            ' Getters read the field without any report, so reading a property never marks the
            ' entity modified.
            Return _ImportID
        End Get
        Set(value As Integer)
            ' The changing and changed reports must bracket the assignment. The context records
            ' the original value on the first call and marks the property modified on the second.
            ' The name string must match the property name exactly, or the wrong member is
            ' tracked.
            ReportPropertyChanging("ImportID")
            ' For value types this call returns the value unchanged. It is kept for the same
            ' pattern as the string setters.
            _ImportID = StructuralObject.SetValidValue(value)
            ' Besides informing the change tracker, the changing and changed reports raise the
            ' PropertyChanging and PropertyChanged events that the base object exposes, so bound
            ' listeners see each assignment.
            ReportPropertyChanged("ImportID")
        End Set
    End Property

    ''' <summary>
    ''' IsNullable False in this attribute pairs with the False passed to SetValidValue below.
    ''' Changing one without the other lets the in-memory rule and the mapping disagree.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute>
    Public Property ScheduleUniqueID As String
        Get
            Return _ScheduleUniqueID
        End Get
        Set(value As String)
            ' If the validation below throws, the changing report has already run but the changed
            ' report never does, and the field keeps its old value.
            ReportPropertyChanging("ScheduleUniqueID")
            ' The False argument makes a null string throw a constraint exception here, which
            ' keeps the required column non-null in memory before any save.
            _ScheduleUniqueID = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("ScheduleUniqueID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute>
    Public Property ChildUniqueID As String
        Get
            Return _ChildUniqueID
        End Get
        Set(value As String)
            ' Only null is rejected. An empty string passes the check and is stored, so a required
            ' column can still hold an empty value.
            ReportPropertyChanging("ChildUniqueID")
            ' Required like ScheduleUniqueID, so null is rejected at assignment.
            _ChildUniqueID = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("ChildUniqueID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute>
    Public Property ProviderID As Integer
        Get
            Return _ProviderID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ProviderID")
            ' Any Integer is accepted, including 0 and negative values, and nothing here checks
            ' that the provider exists.
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property StartDate As Nullable(Of DateTime)
        Get
            Return _StartDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("StartDate")
            ' The value is stored as passed in, time portion included, and this setter does no
            ' rounding or conversion.
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property StopDate As Nullable(Of DateTime)
        Get
            Return _StopDate
        End Get
        Set(value As Nullable(Of DateTime))
            ' Assigning Nothing clears the date and is still reported as a change, so the column
            ' is saved as null.
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property PrimaryProvider As Nullable(Of Boolean)
        Get
            Return _PrimaryProvider
        End Get
        Set(value As Nullable(Of Boolean))
            ' Nothing is a real value for this flag, reported and saved just like True or False.
            ReportPropertyChanging("PrimaryProvider")
            ' The setters do not compare old and new values. Assigning the same value still
            ' reports a change to the context.
            _PrimaryProvider = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryProvider")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property IncludeInProjection As Nullable(Of Boolean)
        Get
            Return _IncludeInProjection
        End Get
        Set(value As Nullable(Of Boolean))
            ' Each nullable flag setter follows the same report, assign, report order as
            ' PrimaryProvider. A new flag property must copy that order and pass its own name to
            ' both reports.
            ReportPropertyChanging("IncludeInProjection")
            _IncludeInProjection = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncludeInProjection")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property IncludeInFamilyFee As Nullable(Of Boolean)
        Get
            Return _IncludeInFamilyFee
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("IncludeInFamilyFee")
            _IncludeInFamilyFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncludeInFamilyFee")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property PayFamily As Nullable(Of Boolean)
        Get
            Return _PayFamily
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("PayFamily")
            _PayFamily = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PayFamily")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property Related As Nullable(Of Boolean)
        Get
            Return _Related
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("Related")
            _Related = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Related")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property SiblingDiscount As Nullable(Of Boolean)
        Get
            Return _SiblingDiscount
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("SiblingDiscount")
            _SiblingDiscount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SiblingDiscount")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property PayActual As Nullable(Of Boolean)
        Get
            Return _PayActual
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("PayActual")
            _PayActual = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PayActual")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property PayEnrolled As Nullable(Of Boolean)
        Get
            Return _PayEnrolled
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("PayEnrolled")
            _PayEnrolled = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PayEnrolled")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property Premium As Nullable(Of Boolean)
        Get
            Return _Premium
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("Premium")
            _Premium = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Premium")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property SpecialNeedsRMRMultiplier As Nullable(Of Boolean)
        Get
            Return _SpecialNeedsRMRMultiplier
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("SpecialNeedsRMRMultiplier")
            _SpecialNeedsRMRMultiplier = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SpecialNeedsRMRMultiplier")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property Vacation As Nullable(Of Boolean)
        Get
            Return _Vacation
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("Vacation")
            _Vacation = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Vacation")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property RateTypeID As Nullable(Of Integer)
        Get
            Return _RateTypeID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("RateTypeID")
            ' Assigning Nothing clears the rate type. A value that matches no rate type is still
            ' stored, because no lookup happens here.
            _RateTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property FullTimeRate As Nullable(Of Decimal)
        Get
            Return _FullTimeRate
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullTimeRate")
            _FullTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeRate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property PartTimeRate As Nullable(Of Decimal)
        Get
            Return _PartTimeRate
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("PartTimeRate")
            _PartTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeRate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property Sunday As Nullable(Of Boolean)
        Get
            Return _Sunday
        End Get
        Set(value As Nullable(Of Boolean))
            ' Setting one weekday changes only that column. For a Monday-to-Friday schedule a
            ' caller assigns five flags, which produces five separate change reports.
            ReportPropertyChanging("Sunday")
            _Sunday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Sunday")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property Monday As Nullable(Of Boolean)
        Get
            Return _Monday
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("Monday")
            _Monday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Monday")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property Tuesday As Nullable(Of Boolean)
        Get
            Return _Tuesday
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("Tuesday")
            _Tuesday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Tuesday")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property Wednesday As Nullable(Of Boolean)
        Get
            Return _Wednesday
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("Wednesday")
            _Wednesday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Wednesday")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property Thursday As Nullable(Of Boolean)
        Get
            Return _Thursday
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("Thursday")
            _Thursday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Thursday")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property Friday As Nullable(Of Boolean)
        Get
            Return _Friday
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("Friday")
            _Friday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Friday")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property Saturday As Nullable(Of Boolean)
        Get
            Return _Saturday
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("Saturday")
            _Saturday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Saturday")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property Variable As Nullable(Of Boolean)
        Get
            Return _Variable
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("Variable")
            _Variable = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Variable")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property ProgramID As String
        Get
            Return _ProgramID
        End Get
        Set(value As String)
            ReportPropertyChanging("ProgramID")
            ' The True argument lets this optional string stay null. An empty string remains a
            ' distinct value.
            _ProgramID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property Department As String
        Get
            Return _Department
        End Get
        Set(value As String)
            ReportPropertyChanging("Department")
            ' Same rule as ProgramID: both Nothing and an empty string are accepted, and they are
            ' stored as different values.
            _Department = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Department")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property StartTime As Nullable(Of DateTime)
        Get
            Return _StartTime
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("StartTime")
            _StartTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartTime")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property StopTime As Nullable(Of DateTime)
        Get
            Return _StopTime
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("StopTime")
            ' StopTime is not compared with StartTime, so a stop time earlier than the start time
            ' is stored as given.
            _StopTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopTime")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property Hours As Nullable(Of Decimal)
        Get
            Return _Hours
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("Hours")
            ' Hours accepts any Decimal, including 0 or a negative number. No setter relates it to
            ' StartTime and StopTime, so a 9:00 to 17:00 schedule with Hours at 6 is stored
            ' unchanged.
            _Hours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Hours")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property WeeklyHours As Nullable(Of Decimal)
        Get
            Return _WeeklyHours
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("WeeklyHours")
            _WeeklyHours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WeeklyHours")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property FeeAmount As Nullable(Of Decimal)
        Get
            Return _FeeAmount
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FeeAmount")
            _FeeAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FeeAmount")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property FeeDescription As String
        Get
            Return _FeeDescription
        End Get
        Set(value As String)
            ReportPropertyChanging("FeeDescription")
            ' Optional like the other text columns, so assigning Nothing clears the description
            ' and it is saved as null.
            _FeeDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FeeDescription")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property FeeDate As Nullable(Of DateTime)
        Get
            Return _FeeDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("FeeDate")
            _FeeDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FeeDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property Recurrence As Nullable(Of Byte)
        Get
            Return _Recurrence
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("Recurrence")
            ' Nothing and every Byte value from 0 to 255 are accepted, and the setter gives no
            ' meaning to particular values.
            _Recurrence = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Recurrence")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property PaidByParent As Nullable(Of Boolean)
        Get
            Return _PaidByParent
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("PaidByParent")
            ' PaidByParent and PayFamily are separate columns, and setting one does not change the
            ' other.
            _PaidByParent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaidByParent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property Classname As String
        Get
            Return _Classname
        End Get
        Set(value As String)
            ReportPropertyChanging("Classname")
            ' Classname follows the optional-string rule, so Nothing stays Nothing and is saved as
            ' null.
            _Classname = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Classname")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property RoomNumber As Nullable(Of Integer)
        Get
            Return _RoomNumber
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("RoomNumber")
            _RoomNumber = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RoomNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property FixedFee As Nullable(Of Boolean)
        Get
            Return _FixedFee
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("FixedFee")
            ' This is the last non-key scalar property. A property added after it needs the same
            ' attribute pair and the same setter pattern to be mapped, serialized and tracked.
            _FixedFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FixedFee")
        End Set
    End Property

    ''' <summary>
    ''' This is the entity key. Once the entity is tracked, the context rejects a change to a key
    ''' value, so only a new or detached record should get a different ID.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' This guard lets code assign the current key again without reporting a key change.
            ' For example, when ID is 0 and 0 is assigned, nothing is reported.
            If _ID <> value Then
                ' A differing value goes through the same report bracket as the other properties.
                ' For a new record, set ID before adding it to a context so the key is final when
                ' tracking starts.
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
End Class
