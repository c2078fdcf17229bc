' Defines an Entity Framework entity for one family fee adjustment row in the CAREData model,
' deriving from EntityObject so an object context can track it. Scalar properties hold the row's
' columns: required family, child and date values, nullable lookup IDs, and amounts kept in two
' parallel sets, the plain ones and the Real-prefixed ones, plus an AdjustmentTotal. Every scalar
' setter wraps its field write in ReportPropertyChanging and ReportPropertyChanged, so the change
' tracker sees each assignment. Navigation properties reach related Child, Family, Program,
' Provider, Schedule, ScheduleDetail, CareTime, PaymentType and RateType entities through the
' RelationshipManager, using association names that must match the model. The factory method is
' the usual way to build a new instance with its non-nullable values filled in.
Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Web
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

''' <summary>
''' Serializable supports binary serialization, and DataContract with IsReference set to True makes
''' the DataContract serializer keep object identity, so a graph where this item and its related
''' entities refer back to each other is written once per object instead of looping. The
''' EdmEntityType attribute ties the class to the FamilyFeeAdjustmentItem entity type in the
''' CAREData namespace; that name is how the mapping finds the class.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="CAREData", Name:="FamilyFeeAdjustmentItem")>
<DataContract(IsReference:=True)>
Public Class FamilyFeeAdjustmentItem
    Inherits EntityObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyFeeAdjustmentItem object.
    ''' </summary>
    ''' <param name="id">Initial value of ID.</param>
    ''' <param name="familyID">Initial value of FamilyID.</param>
    ''' <param name="childID">Initial value of ChildID.</param>
    ''' <param name="startDate">Initial value of StartDate.</param>
    ''' <param name="stopDate">Initial value of StopDate.</param>
    Public Shared Function CreateFamilyFeeAdjustmentItem(id As Int32, familyID As Int32, childID As Int32, startDate As DateTime, stopDate As DateTime) As FamilyFeeAdjustmentItem
        ' Builds the instance with the parameterless constructor and then assigns each value
        ' through its property setter, not the backing field, so the same change notifications
        ' fire as for any later assignment. Only the five non-nullable properties are set; every
        ' nullable ID and decimal stays Nothing until a caller assigns it. No check is made that
        ' startDate comes before stopDate.
        Dim familyFeeAdjustmentItem As New FamilyFeeAdjustmentItem()
        familyFeeAdjustmentItem.ID = id
        familyFeeAdjustmentItem.FamilyID = familyID
        familyFeeAdjustmentItem.ChildID = childID
        familyFeeAdjustmentItem.StartDate = startDate
        familyFeeAdjustmentItem.StopDate = stopDate
        ' The returned object is not attached to any context; a caller has to add it to one before
        ' it will be inserted.
        Return familyFeeAdjustmentItem
    End Function

    #End Region

    #Region "Primitive Properties"

    ''' <summary>
    ''' ID is the single entity key property and cannot be null. The mapping uses it to identify the
    ''' row, so its value has to be unique among FamilyFeeAdjustmentItem rows.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property ID As Int32
        Get
            Return Me._ID
        End Get
        Set
            ' Unlike the other setters, the key setter first compares against the stored value, so
            ' assigning the ID it already holds raises no change notifications and leaves the
            ' tracked key untouched. For example, with _ID equal to 5, setting ID to 5 does
            ' nothing, while setting it to 6 runs all three statements.
            If (Me._ID <> value) Then
                ' Changing is reported before the field is written so the tracker can capture the
                ' old value; reversing the order would make it read the new value as the original.
                Me.ReportPropertyChanging("ID")
                ' SetValidValue is the framework helper the other setters also use; for an Int32
                ' it hands back the same value, which is then stored.
                Me._ID = StructuralObject.SetValidValue(value)
                ' The Changed notification after the write lets the tracker record the new value
                ' and mark the property modified.
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the key; it defaults to 0 until the factory or a setter assigns it.
    ''' </summary>
    Private _ID As Int32

    ''' <summary>
    ''' Required integer column. It has no equality guard, so every assignment, including one that
    ''' repeats the current value, raises both notifications.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property FamilyID As Int32
        Get
            Return Me._FamilyID
        End Get
        Set
            ' Notification order matches the key setter: Changing, write, Changed. The property
            ' name string has to match the model's property name, or the tracker cannot resolve
            ' which member changed.
            Me.ReportPropertyChanging("FamilyID")
            Me._FamilyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
        End Set
    End Property

    ''' <summary>
    ''' Defaults to 0 on a new instance until CreateFamilyFeeAdjustmentItem or a caller sets it.
    ''' </summary>
    Private _FamilyID As Int32

    ''' <summary>
    ''' Required integer column, set the same way as FamilyID, with notifications raised on every
    ''' assignment.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ChildID As Int32
        Get
            Return Me._ChildID
        End Get
        Set
            Me.ReportPropertyChanging("ChildID")
            Me._ChildID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildID")
        End Set
    End Property

    Private _ChildID As Int32

    ''' <summary>
    ''' First of the nullable lookup columns. Nothing is a valid stored value here, and IsNullable
    ''' being True in the attribute is what lets the mapping accept a missing value for the column.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProgramID As Nullable(Of Int32)
        Get
            Return Me._ProgramID
        End Get
        Set
            Me.ReportPropertyChanging("ProgramID")
            ' For a nullable Int32, SetValidValue passes Nothing through unchanged as well as any
            ' number.
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property

    Private _ProgramID As Nullable(Of Int32)

    ''' <summary>
    ''' Nullable; stays Nothing until assigned, and the class does not check it against any other
    ''' value.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property InvoiceID As Nullable(Of Int32)
        Get
            Return Me._InvoiceID
        End Get
        Set
            Me.ReportPropertyChanging("InvoiceID")
            Me._InvoiceID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InvoiceID")
        End Set
    End Property

    Private _InvoiceID As Nullable(Of Int32)

    ''' <summary>
    ''' Nullable column. The class keeps it independently of the Schedule navigation property
    ''' further down and does not itself copy one into the other.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ScheduleID As Nullable(Of Int32)
        Get
            Return Me._ScheduleID
        End Get
        Set
            Me.ReportPropertyChanging("ScheduleID")
            Me._ScheduleID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ScheduleID")
        End Set
    End Property

    Private _ScheduleID As Nullable(Of Int32)

    ''' <summary>
    ''' Nullable column kept separately from the ScheduleDetail navigation property, in the same way
    ''' as ScheduleID.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ScheduleDetailID As Nullable(Of Int32)
        Get
            Return Me._ScheduleDetailID
        End Get
        Set
            Me.ReportPropertyChanging("ScheduleDetailID")
            Me._ScheduleDetailID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ScheduleDetailID")
        End Set
    End Property

    Private _ScheduleDetailID As Nullable(Of Int32)

    ''' <summary>
    ''' Nullable column kept alongside the Provider navigation property; this setter only writes the
    ''' integer.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProviderID As Nullable(Of Int32)
        Get
            Return Me._ProviderID
        End Get
        Set
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property

    Private _ProviderID As Nullable(Of Int32)

    ''' <summary>
    ''' Required date, always stored whole as a DateTime with no rounding to a day or time zone
    ''' conversion in this setter.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property StartDate As DateTime
        Get
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property

    Private _StartDate As DateTime

    ''' <summary>
    ''' Required date. Nothing here compares it with StartDate, so a StopDate earlier than StartDate
    ''' is stored as given.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property StopDate As DateTime
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property

    Private _StopDate As DateTime

    ''' <summary>
    ''' Nullable lookup column, the counterpart of RealPaymentTypeID in the second set of values.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PaymentTypeID As Nullable(Of Int32)
        Get
            Return Me._PaymentTypeID
        End Get
        Set
            Me.ReportPropertyChanging("PaymentTypeID")
            Me._PaymentTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PaymentTypeID")
        End Set
    End Property

    Private _PaymentTypeID As Nullable(Of Int32)

    ''' <summary>
    ''' Nullable lookup column, paired with RealRateTypeID in the Real-prefixed set.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RateTypeID As Nullable(Of Int32)
        Get
            Return Me._RateTypeID
        End Get
        Set
            Me.ReportPropertyChanging("RateTypeID")
            Me._RateTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RateTypeID")
        End Set
    End Property

    Private _RateTypeID As Nullable(Of Int32)

    ''' <summary>
    ''' Nullable lookup column, paired with RealCareTimeID.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CareTimeID As Nullable(Of Int32)
        Get
            Return Me._CareTimeID
        End Get
        Set
            Me.ReportPropertyChanging("CareTimeID")
            Me._CareTimeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CareTimeID")
        End Set
    End Property

    Private _CareTimeID As Nullable(Of Int32)

    ''' <summary>
    ''' Nullable decimal. Rate, Units and Total are separate stored columns; none of these setters
    ''' computes one from the others. For example, setting Rate to 10 and Units to 3 leaves Total at
    ''' whatever it held before, possibly Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Rate As Nullable(Of Decimal)
        Get
            Return Me._Rate
        End Get
        Set
            Me.ReportPropertyChanging("Rate")
            Me._Rate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Rate")
        End Set
    End Property

    Private _Rate As Nullable(Of Decimal)

    ''' <summary>
    ''' Nullable decimal stored as given; zero and negative values pass through SetValidValue
    ''' unchanged.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Units As Nullable(Of Decimal)
        Get
            Return Me._Units
        End Get
        Set
            Me.ReportPropertyChanging("Units")
            Me._Units = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Units")
        End Set
    End Property

    Private _Units As Nullable(Of Decimal)

    ''' <summary>
    ''' Nullable decimal written only by explicit assignment, never derived inside this class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Total As Nullable(Of Decimal)
        Get
            Return Me._Total
        End Get
        Set
            Me.ReportPropertyChanging("Total")
            Me._Total = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Total")
        End Set
    End Property

    Private _Total As Nullable(Of Decimal)

    ''' <summary>
    ''' Start of the Real-prefixed set, which mirrors the ProgramID, PaymentTypeID, RateTypeID,
    ''' CareTimeID, Rate, Units and Total columns one for one. Each member of the pair is a separate
    ''' column with its own notifications, so changing one never changes the other.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RealProgramID As Nullable(Of Int32)
        Get
            Return Me._RealProgramID
        End Get
        Set
            Me.ReportPropertyChanging("RealProgramID")
            Me._RealProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RealProgramID")
        End Set
    End Property

    Private _RealProgramID As Nullable(Of Int32)

    ''' <summary>
    ''' Nullable counterpart of PaymentTypeID, with no link between the two values in this class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RealPaymentTypeID As Nullable(Of Int32)
        Get
            Return Me._RealPaymentTypeID
        End Get
        Set
            Me.ReportPropertyChanging("RealPaymentTypeID")
            Me._RealPaymentTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RealPaymentTypeID")
        End Set
    End Property

    Private _RealPaymentTypeID As Nullable(Of Int32)

    ''' <summary>
    ''' Nullable counterpart of RateTypeID, stored independently.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RealRateTypeID As Nullable(Of Int32)
        Get
            Return Me._RealRateTypeID
        End Get
        Set
            Me.ReportPropertyChanging("RealRateTypeID")
            Me._RealRateTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RealRateTypeID")
        End Set
    End Property

    Private _RealRateTypeID As Nullable(Of Int32)

    ''' <summary>
    ''' Nullable counterpart of CareTimeID, stored independently.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RealCareTimeID As Nullable(Of Int32)
        Get
            Return Me._RealCareTimeID
        End Get
        Set
            Me.ReportPropertyChanging("RealCareTimeID")
            Me._RealCareTimeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RealCareTimeID")
        End Set
    End Property

    Private _RealCareTimeID As Nullable(Of Int32)

    ''' <summary>
    ''' Nullable decimal counterpart of Rate; like Rate it is not multiplied by RealUnits anywhere
    ''' in this class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RealRate As Nullable(Of Decimal)
        Get
            Return Me._RealRate
        End Get
        Set
            Me.ReportPropertyChanging("RealRate")
            Me._RealRate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RealRate")
        End Set
    End Property

    Private _RealRate As Nullable(Of Decimal)

    ''' <summary>
    ''' Nullable decimal counterpart of Units.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RealUnits As Nullable(Of Decimal)
        Get
            Return Me._RealUnits
        End Get
        Set
            Me.ReportPropertyChanging("RealUnits")
            Me._RealUnits = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RealUnits")
        End Set
    End Property

    Private _RealUnits As Nullable(Of Decimal)

    ''' <summary>
    ''' Nullable decimal counterpart of Total, set only by assignment.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RealTotal As Nullable(Of Decimal)
        Get
            Return Me._RealTotal
        End Get
        Set
            Me.ReportPropertyChanging("RealTotal")
            Me._RealTotal = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RealTotal")
        End Set
    End Property

    Private _RealTotal As Nullable(Of Decimal)

    ''' <summary>
    ''' Nullable decimal stored on its own. The class does not compute it from Total and RealTotal;
    ''' for example, with Total at 100 and RealTotal at 80 it stays Nothing unless a caller writes a
    ''' value.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AdjustmentTotal As Nullable(Of Decimal)
        Get
            Return Me._AdjustmentTotal
        End Get
        Set
            Me.ReportPropertyChanging("AdjustmentTotal")
            Me._AdjustmentTotal = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AdjustmentTotal")
        End Set
    End Property

    Private _AdjustmentTotal As Nullable(Of Decimal)

    ''' <summary>
    ''' Last scalar column, a nullable integer; like the rest it raises change notifications on each
    ''' assignment.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property UserID As Nullable(Of Int32)
        Get
            Return Me._UserID
        End Get
        Set
            Me.ReportPropertyChanging("UserID")
            Me._UserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserID")
        End Set
    End Property

    Private _UserID As Nullable(Of Int32)
    #End Region

    #Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the XML and SOAP serializers from following this related
    ''' entity, so they write only the scalar columns. DataMember still includes it for the
    ''' DataContract serializer, which relies on IsReference on the class to handle back references.
    ''' The attribute names the association and the target role that the getter and setter below
    ''' must repeat exactly.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeAdjustmentResult_tblChild", "Child")>
    Public Property Child As Child
        Get
            ' Asks the RelationshipManager for the reference end of the named association and
            ' returns its Value, which is Nothing when no Child is currently related to this item.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of Child)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblChild", "Child").Value
        End Get
        Set
            ' Assigning Value changes the relationship through the same reference end, so the
            ' change tracker sees it as an association change rather than as a scalar property
            ' write.
            CType(Me, IEntityWithRelationships).RelationshipManager.
                GetRelatedReference(Of Child)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblChild", "Child").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself so callers can load the related Child or inspect its key.
    ''' Browsable False hides it from designer property grids. DataMemberAttribute includes it in
    ''' DataContract serialization so the reference can travel with the entity.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ChildReference As EntityReference(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of Child)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblChild", "Child")
        End Get
        Set(value As EntityReference(Of Child))
            ' Nothing is ignored. A non-null reference is passed to InitializeRelatedReference,
            ' which is how a reference arriving from deserialization gets attached to this
            ' entity's relationship manager.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                   InitializeRelatedReference(Of Child)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblChild", "Child", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as Child, for the Family association. The association name string is repeated
    ''' in all four accessors below and has to stay identical in each.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeAdjustmentResult_tblFamily", "Family")>
    Public Property Family As Family
        Get
            ' Returns Nothing when no Family is currently related.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of Family)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblFamily", "Family").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.
                GetRelatedReference(Of Family)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblFamily", "Family").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property FamilyReference As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of Family)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            ' Same null guard as the Child reference setter: only a real reference is initialized.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                   InitializeRelatedReference(Of Family)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblFamily", "Family", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The class has two associations that both target Program. The association name, ending in
    ''' Actual here and Billed in the next property, is the only thing that separates them, since
    ''' the role name Program is the same in both.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeAdjustmentResult_tblProgram_Actual", "Program")>
    Public Property ProgramActual As Program
        Get
            ' Reads through the Actual association only; the Billed association can point to a
            ' different Program or to none.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProgram_Actual", "Program").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.
                GetRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProgram_Actual", "Program").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ProgramActualReference As EntityReference(Of Program)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProgram_Actual", "Program")
        End Get
        Set(value As EntityReference(Of Program))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                   InitializeRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProgram_Actual", "Program", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Second association to Program, separate from ProgramActual. Setting one of the two never
    ''' changes the other.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeAdjustmentResult_tblProgram_Billed", "Program")>
    Public Property ProgramBilled As Program
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProgram_Billed", "Program").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.
                GetRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProgram_Billed", "Program").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ProgramBilledReference As EntityReference(Of Program)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProgram_Billed", "Program")
        End Get
        Set(value As EntityReference(Of Program))
            ' Initializes only the Billed association's reference, leaving the Actual one
            ' untouched.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                   InitializeRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProgram_Billed", "Program", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Single association to Provider, using the same get, set and reference pattern as Child.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeAdjustmentResult_tblProvider", "Provider")>
    Public Property Provider As Provider
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of Provider)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProvider", "Provider").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.
                GetRelatedReference(Of Provider)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProvider", "Provider").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ProviderReference As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of Provider)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                   InitializeRelatedReference(Of Provider)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Association to Schedule; its reference accessors work like ChildReference.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeAdjustmentResult_tblSchedule", "Schedule")>
    Public Property Schedule As Schedule
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of Schedule)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblSchedule", "Schedule").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.
                GetRelatedReference(Of Schedule)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblSchedule", "Schedule").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ScheduleReference As EntityReference(Of Schedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of Schedule)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblSchedule", "Schedule")
        End Get
        Set(value As EntityReference(Of Schedule))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                   InitializeRelatedReference(Of Schedule)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Association to ScheduleDetail; the role name passed to the RelationshipManager is
    ''' ScheduleDetail, matching the attribute.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeAdjustmentResult_tblScheduleDetail", "ScheduleDetail")>
    Public Property ScheduleDetail As ScheduleDetail
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblScheduleDetail", "ScheduleDetail").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.
                GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblScheduleDetail", "ScheduleDetail").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ScheduleDetailReference As EntityReference(Of ScheduleDetail)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblScheduleDetail", "ScheduleDetail")
        End Get
        Set(value As EntityReference(Of ScheduleDetail))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                   InitializeRelatedReference(Of ScheduleDetail)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblScheduleDetail", "ScheduleDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' First of two associations to CareTime, distinguished from CareTimeBilled only by the
    ''' association name.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeAdjustmentResult_tlkpCareTime_Actual", "CareTime")>
    Public Property CareTimeActual As CareTime
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpCareTime_Actual", "CareTime").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.
                GetRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpCareTime_Actual", "CareTime").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property CareTimeActualReference As EntityReference(Of CareTime)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpCareTime_Actual", "CareTime")
        End Get
        Set(value As EntityReference(Of CareTime))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                   InitializeRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpCareTime_Actual", "CareTime", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Billed association to CareTime, kept separate from CareTimeActual in the same way as the two
    ''' Program properties.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeAdjustmentResult_tlkpCareTime_Billed", "CareTime")>
    Public Property CareTimeBilled As CareTime
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpCareTime_Billed", "CareTime").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.
                GetRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpCareTime_Billed", "CareTime").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property CareTimeBilledReference As EntityReference(Of CareTime)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpCareTime_Billed", "CareTime")
        End Get
        Set(value As EntityReference(Of CareTime))
            ' A Nothing reference is skipped, so the Billed end keeps whatever reference it
            ' already had.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                   InitializeRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpCareTime_Billed", "CareTime", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' First of two associations to PaymentType; this one uses the name ending in Actual.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeAdjustmentResult_tlkpPaymentType_Actual", "PaymentType")>
    Public Property PaymentTypeActual As PaymentType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpPaymentType_Actual", "PaymentType").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.
                GetRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpPaymentType_Actual", "PaymentType").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property PaymentTypeActualReference As EntityReference(Of PaymentType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpPaymentType_Actual", "PaymentType")
        End Get
        Set(value As EntityReference(Of PaymentType))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                   InitializeRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpPaymentType_Actual", "PaymentType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Billed association to PaymentType. Both PaymentType properties share the role name, so a
    ''' wrong association string would silently read the other relationship.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeAdjustmentResult_tlkpPaymentType_Billed", "PaymentType")>
    Public Property PaymentTypeBilled As PaymentType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpPaymentType_Billed", "PaymentType").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.
                GetRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpPaymentType_Billed", "PaymentType").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property PaymentTypeBilledReference As EntityReference(Of PaymentType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpPaymentType_Billed", "PaymentType")
        End Get
        Set(value As EntityReference(Of PaymentType))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                   InitializeRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpPaymentType_Billed", "PaymentType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' First of two associations to RateType, using the Actual association name.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeAdjustmentResult_tlkpRateType_Actual", "RateType")>
    Public Property RateTypeActual As RateType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpRateType_Actual", "RateType").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.
                GetRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpRateType_Actual", "RateType").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property RateTypeActualReference As EntityReference(Of RateType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpRateType_Actual", "RateType")
        End Get
        Set(value As EntityReference(Of RateType))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                   InitializeRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpRateType_Actual", "RateType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Billed association to RateType, the last of the paired navigation properties.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeAdjustmentResult_tlkpRateType_Billed", "RateType")>
    Public Property RateTypeBilled As RateType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpRateType_Billed", "RateType").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.
                GetRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpRateType_Billed", "RateType").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property RateTypeBilledReference As EntityReference(Of RateType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                   GetRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpRateType_Billed", "RateType")
        End Get
        Set(value As EntityReference(Of RateType))
            ' Same guard as every other reference setter: only a non-null reference reaches
            ' InitializeRelatedReference.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                   InitializeRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpRateType_Billed", "RateType", value)
            End If
        End Set
    End Property

    #End Region

End Class
