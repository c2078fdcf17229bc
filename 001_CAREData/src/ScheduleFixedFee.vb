' Maps one fixed fee on a schedule onto an Entity Framework entity, so that an object context can
' track it, save it and serialize it. The shared factory fills every non-nullable scalar. Each
' scalar setter wraps its store in ReportPropertyChanging and ReportPropertyChanged, so the change
' tracker sees both the old and the new value. The key setter does this only when the value
' actually differs. Program, Schedule and FixedFeeType are reached through the entity's
' RelationshipManager by relationship name and role, and each is exposed both as the related
' object and as its EntityReference.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(), _
 EdmEntityType(NamespaceName:="CAREData", Name:="ScheduleFixedFee"), _
 DataContract(IsReference:=True)> _
Public Class ScheduleFixedFee
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new ScheduleFixedFee object.
    ''' </summary>
    ''' <param name="id">Initial value of ID.</param>
    ''' <param name="scheduleID">Initial value of ScheduleID.</param>
    ''' <param name="description">Initial value of Description.</param>
    ''' <param name="amount">Initial value of Amount.</param>
    ''' <param name="feeDate">Initial value of FeeDate.</param>
    ''' <param name="appliesTo">Initial value of AppliesTo.</param>
    ''' <param name="recurrence">Initial value of Recurrence.</param>
    ''' <param name="paidByParent">Initial value of PaidByParent.</param>
    Public Shared Function CreateScheduleFixedFee(ByVal id As Int32, ByVal scheduleID As Int32, ByVal description As String, ByVal amount As Decimal, ByVal feeDate As Date, ByVal appliesTo As Byte, ByVal recurrence As Byte, ByVal paidByParent As Boolean) As ScheduleFixedFee
        ' The new object starts detached, with every field at its type default. ProgramID,
        ' FixedFeeTypeID and the four audit fields are not parameters, so they stay Nothing until
        ' a caller sets them.
        Dim newScheduleFixedFee As New ScheduleFixedFee
        ' ID goes through its guarded setter. Passing 0 matches the default, so nothing is
        ' reported. Any other id raises both notifications on the still-detached object.
        newScheduleFixedFee.ID = id
        newScheduleFixedFee.ScheduleID = scheduleID
        ' A Nothing description makes the Description setter throw, because that property rejects
        ' null. The factory therefore never returns a fee without a description string.
        newScheduleFixedFee.Description = description
        newScheduleFixedFee.Amount = amount
        newScheduleFixedFee.FeeDate = feeDate
        newScheduleFixedFee.AppliesTo = appliesTo
        newScheduleFixedFee.Recurrence = recurrence
        newScheduleFixedFee.PaidByParent = paidByParent
        Return newScheduleFixedFee
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False), _
     DataMember()> _
    Public Property ID() As Int32
        Get
            Return _ID
        End Get
        Set(ByVal value As Int32)
            ' The equality guard lets a caller reassign the current key without notifying the
            ' tracker. Entity Framework rejects a real key change on a tracked entity, so only a
            ' differing value reaches ReportPropertyChanging.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                ' For an Int32, SetValidValue returns the value as given. The call keeps this
                ' setter in the same shape as the others.
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the entity key. It holds 0 until the factory or a caller assigns an id.
    ''' </summary>
    Private _ID As Int32

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property ScheduleID() As Int32
        Get
            Return _ScheduleID
        End Get
        Set(ByVal value As Int32)
            ' Unlike ID, there is no equality check here. Every assignment, even one that repeats
            ' the current value, raises both notifications.
            ReportPropertyChanging("ScheduleID")
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property
    Private _ScheduleID As Int32

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property ProgramID() As Nullable(Of Int32)
        Get
            Return _ProgramID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ' ProgramID may be Nothing, matching its IsNullable:=True mapping. SetValidValue
            ' passes Nothing through unchanged.
            ReportPropertyChanging("ProgramID")
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Nullable(Of Int32)

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Description")
            ' The False argument marks the string as non-nullable. SetValidValue throws a
            ' ConstraintException for Nothing, while an empty string is accepted.
            _Description = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property Amount() As Decimal
        Get
            Return _Amount
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("Amount")
            ' No range check is made here, so zero or negative amounts are stored exactly as
            ' given. Decimal keeps cents exact, so 12.50 stays 12.50.
            _Amount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Amount")
        End Set
    End Property
    Private _Amount As Decimal

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property FeeDate() As Date
        Get
            Return _FeeDate
        End Get
        Set(ByVal value As Date)
            ReportPropertyChanging("FeeDate")
            ' FeeDate is a non-nullable Date, so an instance built with New instead of the factory
            ' holds Date.MinValue until it is assigned.
            _FeeDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FeeDate")
        End Set
    End Property
    Private _FeeDate As Date

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property AppliesTo() As Byte
        Get
            Return _AppliesTo
        End Get
        Set(ByVal value As Byte)
            ReportPropertyChanging("AppliesTo")
            ' AppliesTo holds one byte, 0 to 255. Nothing in this class gives the numbers a
            ' meaning or limits them further.
            _AppliesTo = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AppliesTo")
        End Set
    End Property
    Private _AppliesTo As Byte

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property Recurrence() As Byte
        Get
            Return _Recurrence
        End Get
        Set(ByVal value As Byte)
            ReportPropertyChanging("Recurrence")
            ' Recurrence follows the same byte pattern. A value such as 256 never reaches this
            ' setter, because converting it to Byte fails before the call.
            _Recurrence = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Recurrence")
        End Set
    End Property
    Private _Recurrence As Byte

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property PaidByParent() As Boolean
        Get
            Return _PaidByParent
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("PaidByParent")
            ' PaidByParent is False on a bare New instance. The factory always sets it explicitly.
            _PaidByParent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaidByParent")
        End Set
    End Property
    Private _PaidByParent As Boolean

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property FixedFeeTypeID() As Nullable(Of Byte)
        Get
            Return _FixedFeeTypeID
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ReportPropertyChanging("FixedFeeTypeID")
            ' Nothing means that no fee type number is recorded. When a value is present it lies
            ' between 0 and 255.
            _FixedFeeTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FixedFeeTypeID")
        End Set
    End Property
    Private _FixedFeeTypeID As Nullable(Of Byte)

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property UpdateUserID() As Nullable(Of Int32)
        Get
            Return _UpdateUserID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("UpdateUserID")
            ' UpdateUserID, UpdateDate, EntryUserID and EntryDate are all nullable, and this class
            ' never sets them itself. Assigning Nothing clears the stored value and still reports
            ' the change.
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Nullable(Of Int32)

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property UpdateDate() As Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Nullable(Of Date)

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property EntryUserID() As Nullable(Of Int32)
        Get
            Return _EntryUserID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Nullable(Of Int32)

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property EntryDate() As Nullable(Of Date)
        Get
            Return _EntryDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Nullable(Of Date)

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' Navigation property representing the many-to-one or one-to-one end of an association.
    ''' </summary>
    <XmlIgnore, _
     SoapIgnore(), _
     DataMember(), _
     EdmRelationshipNavigationProperty("CAREData", "FK_tblScheduleFee_tblProgram", "Program")> _
    Public Property Program() As Program
        Get
            ' Looks up the reference for CAREData.FK_tblScheduleFee_tblProgram with target role
            ' Program and returns its Value. The result is Nothing when no Program is related or
            ' the related entity has not been loaded. XmlIgnore and SoapIgnore keep XML and SOAP
            ' serializers from walking into the related entity. DataMember keeps it in
            ' DataContract output, where IsReference on the class lets shared objects and cycles
            ' serialize once.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblScheduleFee_tblProgram", "Program").Value
        End Get
        Set(ByVal value As Program)
            ' Writing Value attaches or replaces the related Program. Assigning Nothing removes
            ' the relationship.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblScheduleFee_tblProgram", "Program").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Navigation property representing the many-to-one or one-to-one end of an association.
    ''' </summary>
    <BrowsableAttribute(False), _
     DataMember()> _
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            ' Returns the EntityReference itself, so callers can call Load or read its EntityKey
            ' instead of only getting the related object.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblScheduleFee_tblProgram", "Program")
        End Get
        Set(ByVal value As EntityReference(Of Program))
            ' A Nothing value is ignored and leaves the current reference in place. A non-null
            ' value goes to InitializeRelatedReference, which binds a reference supplied from
            ' outside, for example one restored by DataContract deserialization.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tblScheduleFee_tblProgram", "Program", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Navigation property representing the many-to-one or one-to-one end of an association.
    ''' </summary>
    <XmlIgnore(), _
     SoapIgnore(), _
     DataMember(), _
     EdmRelationshipNavigationProperty("CAREData", "FK_tblScheduleFee_tblSchedule", "Schedule")> _
    Public Property Schedule() As Schedule
        Get
            ' Same lookup as Program, but on FK_tblScheduleFee_tblSchedule with role Schedule. The
            ' relationship and role strings must match the model exactly, or the
            ' RelationshipManager cannot resolve them.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblScheduleFee_tblSchedule", "Schedule").Value
        End Get
        Set(ByVal value As Schedule)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblScheduleFee_tblSchedule", "Schedule").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Navigation property representing the many-to-one or one-to-one end of an association.
    ''' </summary>
    <BrowsableAttribute(False), _
     DataMember()> _
    Public Property ScheduleReference() As EntityReference(Of Schedule)
        Get
            ' BrowsableAttribute(False) hides this raw reference from property grids and
            ' designers, while DataMember still serializes it.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblScheduleFee_tblSchedule", "Schedule")
        End Get
        Set(ByVal value As EntityReference(Of Schedule))
            ' Same null guard as ProgramReference: Nothing never clears an existing Schedule
            ' reference.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tblScheduleFee_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Navigation property representing the many-to-one or one-to-one end of an association.
    ''' </summary>
    <XmlIgnore, _
     SoapIgnore(), _
     DataMember(), _
     EdmRelationshipNavigationProperty("CAREData", "FK_tblScheduleFee_tlkpFixedFeeType", "tlkpFixedFeeType")> _
    Public Property FixedFeeType() As FixedFeeType
        Get
            ' The target role here is tlkpFixedFeeType, not the property name FixedFeeType. The
            ' getter, the setter and the reference property all use that same role string.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FixedFeeType)("CAREData.FK_tblScheduleFee_tlkpFixedFeeType", "tlkpFixedFeeType").Value
        End Get
        Set(ByVal value As FixedFeeType)
            ' Assigning Nothing detaches the fee type relationship. This setter does not write
            ' FixedFeeTypeID directly.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FixedFeeType)("CAREData.FK_tblScheduleFee_tlkpFixedFeeType", "tlkpFixedFeeType").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Navigation property representing the many-to-one or one-to-one end of an association.
    ''' </summary>
    <BrowsableAttribute(False), _
     DataMember()> _
    Public Property FixedFeeTypeReference() As EntityReference(Of FixedFeeType)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FixedFeeType)("CAREData.FK_tblScheduleFee_tlkpFixedFeeType", "tlkpFixedFeeType")
        End Get
        Set(ByVal value As EntityReference(Of FixedFeeType))
            ' Same null guard as the other reference setters.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FixedFeeType)("CAREData.FK_tblScheduleFee_tlkpFixedFeeType", "tlkpFixedFeeType", value)
            End If
        End Set
    End Property

#End Region

End Class
