' Maps the CAREData model's RateBookDetailDescription type onto an Entity Framework EntityObject.
' Scalar columns are stored in private fields, and related Program, BillingCategory, PaymentType
' and RateBookDetail rows are reached through the inherited relationship manager. Every scalar
' setter surrounds its store with ReportPropertyChanging and ReportPropertyChanged, in that order,
' so the change tracker records the edit. Navigation properties keep no fields and look up
' references and collections by relationship name and role on each call. RateBookDetails is the
' far end of the relationship used by RateBookDetail.RateBookDetailDescription, so the two classes
' see one association from both sides.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(), EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="RateBookDetailDescription"), DataContract(IsReference:=True)> _
Public Class RateBookDetailDescription
    Inherits EntityObject
    #Region "Factory Method"
''' <summary>
''' Create a new RateBookDetailDescription object.
''' </summary>
''' <param name="id">Initial value of the ID property.</param>
''' <param name="fullFee">Initial value of the FullFee property.</param>
Public Shared Function CreateRateBookDetailDescription(id As Integer, fullFee As Boolean) As RateBookDetailDescription
    ' Sets only the two non-nullable columns, so Name and every Nullable column start as Nothing.
    ' With id 0 the ID guard skips notifications, because the field already holds 0, while FullFee
    ' is notified whatever value is passed.
    Dim rateBookDetailDescription As New RateBookDetailDescription()
    rateBookDetailDescription.ID = id
    rateBookDetailDescription.FullFee = fullFee
    Return rateBookDetailDescription
End Function
    #End Region
    #Region "Primitive Properties"
<EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
Public Property ID() As Integer
    Get
        Return _ID
    End Get
    Set
        ' The key setter acts only on a real change, so re-assigning the current ID raises
        ' nothing. Every other setter in this class notifies unconditionally, even when the value
        ' is unchanged.
        If _ID <> value Then
            ReportPropertyChanging("ID")
            _ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ID")
        End If
    End Set
End Property
Private _ID As Integer
<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
Public Property Name() As String
    Get
        Return _Name
    End Get
    Set
        ReportPropertyChanging("Name")
        ' The second argument True lets Name be Nothing, matching IsNullable True on the
        ' attribute. With False, a Nothing value would be rejected.
        _Name = StructuralObject.SetValidValue(value, True)
        ReportPropertyChanged("Name")
    End Set
End Property
Private _Name As String
<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
Public Property FullFee() As Boolean
    Get
        Return _FullFee
    End Get
    Set
        ' Non-nullable Boolean that reads False until set, which is why the factory takes it as a
        ' required argument.
        ReportPropertyChanging("FullFee")
        _FullFee = StructuralObject.SetValidValue(value)
        ReportPropertyChanged("FullFee")
    End Set
End Property
Private _FullFee As Boolean
<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
Public Property InactiveDate() As Nullable(Of DateTime)
    Get
        Return _InactiveDate
    End Get
    Set
        ReportPropertyChanging("InactiveDate")
        _InactiveDate = StructuralObject.SetValidValue(value)
        ReportPropertyChanged("InactiveDate")
    End Set
End Property
Private _InactiveDate As Nullable(Of DateTime)
<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
Public Property PaymentTypeID() As Nullable(Of Integer)
    Get
        Return _PaymentTypeID
    End Get
    Set
        ReportPropertyChanging("PaymentTypeID")
        _PaymentTypeID = StructuralObject.SetValidValue(value)
        ReportPropertyChanged("PaymentTypeID")
    End Set
End Property
Private _PaymentTypeID As Nullable(Of Integer)
''' <summary>
''' Nullable Byte, so values run from 0 to 255, or Nothing. An Integer above 255 fails at conversion
''' before SetValidValue is reached. Weekend, Evening and SpecialNeeds below share this shape.
''' </summary>
<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
Public Property SiblingDiscount() As Nullable(Of Byte)
    Get
        Return _SiblingDiscount
    End Get
    Set
        ReportPropertyChanging("SiblingDiscount")
        _SiblingDiscount = StructuralObject.SetValidValue(value)
        ReportPropertyChanged("SiblingDiscount")
    End Set
End Property
Private _SiblingDiscount As Nullable(Of Byte)
<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
Public Property Weekend() As Nullable(Of Byte)
    Get
        Return _Weekend
    End Get
    Set
        ReportPropertyChanging("Weekend")
        _Weekend = StructuralObject.SetValidValue(value)
        ReportPropertyChanged("Weekend")
    End Set
End Property
Private _Weekend As Nullable(Of Byte)
<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
Public Property Evening() As Nullable(Of Byte)
    Get
        Return _Evening
    End Get
    Set
        ReportPropertyChanging("Evening")
        _Evening = StructuralObject.SetValidValue(value)
        ReportPropertyChanged("Evening")
    End Set
End Property
Private _Evening As Nullable(Of Byte)
<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
Public Property SpecialNeeds() As Nullable(Of Byte)
    Get
        Return _SpecialNeeds
    End Get
    Set
        ReportPropertyChanging("SpecialNeeds")
        _SpecialNeeds = StructuralObject.SetValidValue(value)
        ReportPropertyChanged("SpecialNeeds")
    End Set
End Property
Private _SpecialNeeds As Nullable(Of Byte)
''' <summary>
''' ProgramID, BillingCategoryID and PaymentTypeID are plain nullable numbers. Their setters do not
''' touch the Program, BillingCategory or PaymentType navigation properties below.
''' </summary>
<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
Public Property ProgramID() As Nullable(Of Integer)
    Get
        Return _ProgramID
    End Get
    Set
        ReportPropertyChanging("ProgramID")
        _ProgramID = StructuralObject.SetValidValue(value)
        ReportPropertyChanged("ProgramID")
    End Set
End Property
Private _ProgramID As Nullable(Of Integer)
<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
Public Property BillingCategoryID() As Nullable(Of Integer)
    Get
        Return _BillingCategoryID
    End Get
    Set
        ReportPropertyChanging("BillingCategoryID")
        _BillingCategoryID = StructuralObject.SetValidValue(value)
        ReportPropertyChanged("BillingCategoryID")
    End Set
End Property
Private _BillingCategoryID As Nullable(Of Integer)
    #End Region
    #Region "Navigation Properties"
''' <summary>
''' XmlIgnore and SoapIgnore exclude this navigation from XML and SOAP output, while DataMember
''' keeps it for data contract serialization.
''' </summary>
<XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRateBookDetailDescription_tblProgram", "Program")> _
Public Property Program() As Program
    Get
        ' Looked up afresh on each get. Value is Nothing when no Program is attached or loaded.
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlkpRateBookDetailDescription_tblProgram", "Program").Value
    End Get
    Set
        ' Assigning Value changes the association, and assigning Nothing clears it. This is the
        ' only way to clear it here, because ProgramReference ignores Nothing.
        DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlkpRateBookDetailDescription_tblProgram", "Program").Value = value
    End Set
End Property
''' <summary>
''' Returns the EntityReference wrapper for loading or inspecting the related Program. Browsable
''' False hides it from property grids and designers.
''' </summary>
<BrowsableAttribute(False), DataMemberAttribute()> _
Public Property ProgramReference() As EntityReference(Of Program)
    Get
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlkpRateBookDetailDescription_tblProgram", "Program")
    End Get
    Set
        ' Nothing is ignored. Any other reference is handed to InitializeRelatedReference, the
        ' path the data contract serializer takes when it rebuilds this object.
        If Not (value Is Nothing) Then
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tlkpRateBookDetailDescription_tblProgram", "Program", value)
        End If
    End Set
End Property
''' <summary>
''' RateBookDetail rows that point at this description. With
''' RateBookDetail.RateBookDetailDescription this forms a cycle, which DataContract IsReference lets
''' the serializer write once per object instead of recursing. The returned collection is live, so
''' Add and Remove edit the association.
''' </summary>
<XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblRateBookDetail_tlkpRateBookDetailDescription", "tblRateBookDetail")> _
Public Property RateBookDetails() As EntityCollection(Of RateBookDetail)
    Get
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RateBookDetail)("CAREData.FK_tblRateBookDetail_tlkpRateBookDetailDescription", "tblRateBookDetail")
    End Get
    Set
        ' A Nothing collection is ignored rather than clearing the children.
        If Not (value Is Nothing) Then
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RateBookDetail)("CAREData.FK_tblRateBookDetail_tlkpRateBookDetailDescription", "tblRateBookDetail", value)
        End If
    End Set
End Property
''' <summary>
''' BillingCategory and PaymentType follow the same pattern as Program. The plain property gets or
''' sets Value, and the Reference property exposes the wrapper and drops Nothing assignments.
''' </summary>
<XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRateBookDetailDescription_tlkpBillingCategory", "BillingCategory")> _
Public Property BillingCategory() As BillingCategory
    Get
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingCategory)("CAREData.FK_tlkpRateBookDetailDescription_tlkpBillingCategory", "BillingCategory").Value
    End Get
    Set
        DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingCategory)("CAREData.FK_tlkpRateBookDetailDescription_tlkpBillingCategory", "BillingCategory").Value = value
    End Set
End Property
<BrowsableAttribute(False), DataMemberAttribute()> _
Public Property BillingCategoryReference() As EntityReference(Of BillingCategory)
    Get
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingCategory)("CAREData.FK_tlkpRateBookDetailDescription_tlkpBillingCategory", "BillingCategory")
    End Get
    Set
        If Not (value Is Nothing) Then
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of BillingCategory)("CAREData.FK_tlkpRateBookDetailDescription_tlkpBillingCategory", "BillingCategory", value)
        End If
    End Set
End Property
<XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRateBookDetailDescription_tlkpPaymentType", "PaymentType")> _
Public Property PaymentType() As PaymentType
    Get
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tlkpRateBookDetailDescription_tlkpPaymentType", "PaymentType").Value
    End Get
    Set
        DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tlkpRateBookDetailDescription_tlkpPaymentType", "PaymentType").Value = value
    End Set
End Property
<BrowsableAttribute(False), DataMemberAttribute()> _
Public Property PaymentTypeReference() As EntityReference(Of PaymentType)
    Get
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tlkpRateBookDetailDescription_tlkpPaymentType", "PaymentType")
    End Get
    Set
        If Not (value Is Nothing) Then
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentType)("CAREData.FK_tlkpRateBookDetailDescription_tlkpPaymentType", "PaymentType", value)
        End If
    End Set
End Property
    #End Region
End Class
