' Maps the CAREData model's RateBookDetail type onto an Entity Framework EntityObject. Scalar
' columns live in private fields, and related rows are reached through the relationship manager
' that EntityObject supplies. Every scalar setter wraps its store in ReportPropertyChanging and
' then ReportPropertyChanged, in that order, so the change tracker records the edit. Navigation
' properties keep no fields of their own: each call looks up a reference or collection by
' relationship name and role, so those strings must match the model exactly. The factory fills
' only the non-nullable scalars.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference on DataContract makes the data contract serializer write each object once and refer
''' back to it. The two-way links between this class and RateBookDetailDescription need this, or
''' serialization would recurse without end.
''' </summary>
<Serializable(), EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="RateBookDetail"), DataContract(IsReference:=True)> _
Public Class RateBookDetail
    Inherits EntityObject
    #Region "Factory Method"
''' <summary>
''' Create a new RateBookDetail object.
''' </summary>
''' <param name="id">Initial value of the ID property.</param>
''' <param name="rateBookID">Initial value of the RateBookID property.</param>
Public Shared Function CreateRateBookDetail(id As Integer, rateBookID As Integer) As RateBookDetail
    ' Assignments go through the property setters, so change notifications apply here too. With id
    ' 0 the ID guard skips them, because _ID already holds 0, while RateBookID is notified
    ' whatever value is passed. Every Nullable column starts as Nothing.
    Dim rateBookDetail As New RateBookDetail()
    rateBookDetail.ID = id
    rateBookDetail.RateBookID = rateBookID
    Return rateBookDetail
End Function
    #End Region
    #Region "Primitive Properties"
<EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
Public Property ID() As Integer
    Get
        Return _ID
    End Get
    Set
        ' Only a different value reaches the notifications. Assigning 5 when _ID is 5 does
        ' nothing, while assigning 7 raises Changing("ID"), stores 7 and raises Changed("ID").
        ' This keeps a same-value assignment to the key away from the change tracker.
        If _ID <> value Then
            ReportPropertyChanging("ID")
            _ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ID")
        End If
    End Set
End Property
Private _ID As Integer
''' <summary>
''' Plain nullable number with no navigation property in this class tied to it, so nothing here
''' checks the ID it holds.
''' </summary>
<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
Public Property SourceRateBookDetailID() As Nullable(Of Integer)
    Get
        Return _SourceRateBookDetailID
    End Get
    Set
        ' Unlike ID, this setter notifies even when the new value equals the old one. The same
        ' holds for RateBookID, RateBookDetailDescriptionID and InactiveDate.
        ReportPropertyChanging("SourceRateBookDetailID")
        _SourceRateBookDetailID = StructuralObject.SetValidValue(value)
        ReportPropertyChanged("SourceRateBookDetailID")
    End Set
End Property
Private _SourceRateBookDetailID As Nullable(Of Integer)
<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
Public Property RateBookID() As Integer
    Get
        Return _RateBookID
    End Get
    Set
        ReportPropertyChanging("RateBookID")
        _RateBookID = StructuralObject.SetValidValue(value)
        ReportPropertyChanged("RateBookID")
    End Set
End Property
Private _RateBookID As Integer
<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
Public Property RateBookDetailDescriptionID() As Nullable(Of Integer)
    Get
        Return _RateBookDetailDescriptionID
    End Get
    Set
        ReportPropertyChanging("RateBookDetailDescriptionID")
        _RateBookDetailDescriptionID = StructuralObject.SetValidValue(value)
        ReportPropertyChanged("RateBookDetailDescriptionID")
    End Set
End Property
Private _RateBookDetailDescriptionID As Nullable(Of Integer)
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
    #End Region
    #Region "Navigation Properties"
''' <summary>
''' XmlIgnore and SoapIgnore keep this navigation out of XML and SOAP output, while DataMember keeps
''' it in data contract output, so the two serializers produce different graphs.
''' </summary>
<XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblRateBookDetail_tblRateBook", "tblRateBook")> _
Public Property RateBook() As RateBook
    Get
        ' The reference is looked up afresh on each get. Value is Nothing until a related RateBook
        ' is attached or loaded.
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBook)("CAREData.FK_tblRateBookDetail_tblRateBook", "tblRateBook").Value
    End Get
    Set
        ' Assigning Value changes the association itself, and assigning Nothing clears it.
        ' RateBookReference cannot clear it, because its setter ignores Nothing.
        DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBook)("CAREData.FK_tblRateBookDetail_tblRateBook", "tblRateBook").Value = value
    End Set
End Property
''' <summary>
''' Exposes the EntityReference wrapper, through which callers can load the related row or read its
''' key. Browsable False hides it from designers and property grids.
''' </summary>
<BrowsableAttribute(False), DataMemberAttribute()> _
Public Property RateBookReference() As EntityReference(Of RateBook)
    Get
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBook)("CAREData.FK_tblRateBookDetail_tblRateBook", "tblRateBook")
    End Get
    Set
        ' A Nothing assignment is dropped silently. Any other reference goes to
        ' InitializeRelatedReference, the path the data contract serializer uses when it rebuilds
        ' this object.
        If Not (value Is Nothing) Then
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateBook)("CAREData.FK_tblRateBookDetail_tblRateBook", "tblRateBook", value)
        End If
    End Set
End Property
''' <summary>
''' RateBookDetailDescription.RateBookDetails names the same relationship from the other end, so
''' both sides see one association.
''' </summary>
<XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblRateBookDetail_tlkpRateBookDetailDescription", "tlkpRateBookDetailDescription")> _
Public Property RateBookDetailDescription() As RateBookDetailDescription
    Get
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBookDetailDescription)("CAREData.FK_tblRateBookDetail_tlkpRateBookDetailDescription", "tlkpRateBookDetailDescription").Value
    End Get
    Set
        DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBookDetailDescription)("CAREData.FK_tblRateBookDetail_tlkpRateBookDetailDescription", "tlkpRateBookDetailDescription").Value = value
    End Set
End Property
<BrowsableAttribute(False), DataMemberAttribute()> _
Public Property RateBookDetailDescriptionReference() As EntityReference(Of RateBookDetailDescription)
    Get
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBookDetailDescription)("CAREData.FK_tblRateBookDetail_tlkpRateBookDetailDescription", "tlkpRateBookDetailDescription")
    End Get
    Set
        If Not (value Is Nothing) Then
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateBookDetailDescription)("CAREData.FK_tblRateBookDetail_tlkpRateBookDetailDescription", "tlkpRateBookDetailDescription", value)
        End If
    End Set
End Property
''' <summary>
''' The returned EntityCollection is live and owned by the relationship manager, so Add and Remove
''' edit the association. A Nothing assignment is ignored rather than clearing the children.
''' </summary>
<XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblRateBookDetailRate_tblRateBookDetail", "tblRateBookDetailRate")> _
Public Property RateBookDetailRates() As EntityCollection(Of RateBookDetailRate)
    Get
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RateBookDetailRate)("CAREData.FK_tblRateBookDetailRate_tblRateBookDetail", "tblRateBookDetailRate")
    End Get
    Set
        If Not (value Is Nothing) Then
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RateBookDetailRate)("CAREData.FK_tblRateBookDetailRate_tblRateBookDetail", "tblRateBookDetailRate", value)
        End If
    End Set
End Property
''' <summary>
''' ScheduleDetail relates to this class through two separate relationships. This property follows
''' FK_tblScheduleDetail_tblRateBookDetail, and ScheduleDetails1 follows the one ending in _FullFee.
''' Both use the ScheduleDetail role, so only the relationship name decides which rows come back.
''' </summary>
<XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleDetail_tblRateBookDetail", "ScheduleDetail")> _
Public Property ScheduleDetails() As EntityCollection(Of ScheduleDetail)
    Get
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleDetail)("CAREData.FK_tblScheduleDetail_tblRateBookDetail", "ScheduleDetail")
    End Get
    Set
        If Not (value Is Nothing) Then
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleDetail)("CAREData.FK_tblScheduleDetail_tblRateBookDetail", "ScheduleDetail", value)
        End If
    End Set
End Property
<XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleDetail_tblRateBookDetail_FullFee", "ScheduleDetail")> _
Public Property ScheduleDetails1() As EntityCollection(Of ScheduleDetail)
    Get
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleDetail)("CAREData.FK_tblScheduleDetail_tblRateBookDetail_FullFee", "ScheduleDetail")
    End Get
    Set
        If Not (value Is Nothing) Then
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleDetail)("CAREData.FK_tblScheduleDetail_tblRateBookDetail_FullFee", "ScheduleDetail", value)
        End If
    End Set
End Property
''' <summary>
''' Same split for ScheduleDetailTemp: this property follows FK_tmpScheduleDetail_tblRateBookDetail,
''' and ScheduleDetails1Temp follows the _FullFee relationship.
''' </summary>
<XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpScheduleDetail_tblRateBookDetail", "ScheduleDetailTemp")> _
Public Property ScheduleDetailsTemp() As EntityCollection(Of ScheduleDetailTemp)
    Get
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleDetailTemp)("CAREData.FK_tmpScheduleDetail_tblRateBookDetail", "ScheduleDetailTemp")
    End Get
    Set
        If Not (value Is Nothing) Then
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleDetailTemp)("CAREData.FK_tmpScheduleDetail_tblRateBookDetail", "ScheduleDetailTemp", value)
        End If
    End Set
End Property
<XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpScheduleDetail_tblRateBookDetail_FullFee", "ScheduleDetailTemp")> _
Public Property ScheduleDetails1Temp() As EntityCollection(Of ScheduleDetailTemp)
    Get
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleDetailTemp)("CAREData.FK_tmpScheduleDetail_tblRateBookDetail_FullFee", "ScheduleDetailTemp")
    End Get
    Set
        If Not (value Is Nothing) Then
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleDetailTemp)("CAREData.FK_tmpScheduleDetail_tblRateBookDetail_FullFee", "ScheduleDetailTemp", value)
        End If
    End Set
End Property
    #End Region
End Class
