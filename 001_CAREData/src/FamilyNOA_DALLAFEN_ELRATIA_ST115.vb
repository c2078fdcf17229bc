' Maps another CAREData entity keyed by FamilyNOAID. It holds optional start, end and stop dates,
' two numbered old/new slots of rate and rate-type strings, old and new payment method and
' provider name strings, a free-text description, and a set of non-nullable boolean flags. As in
' the Default_ST110 entity, each setter runs ReportPropertyChanging,
' StructuralObject.SetValidValue and ReportPropertyChanged in that order, and only the key setter
' skips unchanged values. The FamilyNOA navigation and FamilyNOAReference resolve the same
' EntityReference by association name and target role, so all four accessors must use identical
' strings. The factory requires a value for every boolean column.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' The mapping to the conceptual model goes through the EdmEntityTypeAttribute name, which must
''' match the model's type name exactly. DataContractAttribute(IsReference:=true) lets shared parent
''' instances be serialized once.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_ELRATIA_ST115"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyNOA_DALLAFEN_ELRATIA_ST115
    Inherits EntityObject
    
    ''' <summary>
    ''' Entity key. Together with the CAREData entity set, this value identifies a tracked instance.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNOAID() As Integer
        Get
            Return Me._FamilyNOAID
        End Get
        Set
            ' The compare-first guard means a tracked entity with FamilyNOAID 7 that is assigned 7
            ' again raises nothing. Assigning 8 reaches the tracker as a key modification.
            If (Me._FamilyNOAID <> value) Then
                Me.ReportPropertyChanging("FamilyNOAID")
                Me._FamilyNOAID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Defaults to 0 on a new instance, so passing 0 to the factory raises no notification.
    ''' </summary>
    Private _FamilyNOAID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StartDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set
            ' StartDate, EndDate and StopDate are independent nullable dates. Nothing here checks
            ' that StartDate precedes EndDate or how StopDate relates to them, so any ordering
            ' rule has to be enforced by callers.
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EndDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._EndDate
        End Get
        Set
            Me.ReportPropertyChanging("EndDate")
            Me._EndDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EndDate")
        End Set
    End Property
    Private _EndDate As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ChangePaymentAmount() As Boolean
        Get
            Return Me._ChangePaymentAmount
        End Get
        Set
            ' Like every Boolean column in this class, this is non-nullable and defaults to False.
            ' The factory therefore asks for it explicitly rather than leaving it to the default.
            Me.ReportPropertyChanging("ChangePaymentAmount")
            Me._ChangePaymentAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChangePaymentAmount")
        End Set
    End Property
    Private _ChangePaymentAmount As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RateOld1() As String
        Get
            Return Me._RateOld1
        End Get
        Set
            Me.ReportPropertyChanging("RateOld1")
            ' Rates are stored as strings, so no numeric parsing or range check happens on write.
            ' With isNullable True, both Nothing and an empty string are accepted and remain
            ' distinct values.
            Me._RateOld1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RateOld1")
        End Set
    End Property
    Private _RateOld1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RateTypeOld1() As String
        Get
            Return Me._RateTypeOld1
        End Get
        Set
            Me.ReportPropertyChanging("RateTypeOld1")
            Me._RateTypeOld1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RateTypeOld1")
        End Set
    End Property
    Private _RateTypeOld1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RateNew1() As String
        Get
            Return Me._RateNew1
        End Get
        Set
            Me.ReportPropertyChanging("RateNew1")
            ' The 1 and 2 suffixes form two parallel slots, each an old and a new rate with their
            ' rate types. Each of the four properties in a slot is set on its own, so a slot can
            ' be partly filled, for example RateNew1 set while RateTypeNew1 stays Nothing.
            Me._RateNew1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RateNew1")
        End Set
    End Property
    Private _RateNew1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RateTypeNew1() As String
        Get
            Return Me._RateTypeNew1
        End Get
        Set
            Me.ReportPropertyChanging("RateTypeNew1")
            Me._RateTypeNew1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RateTypeNew1")
        End Set
    End Property
    Private _RateTypeNew1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RateOld2() As String
        Get
            Return Me._RateOld2
        End Get
        Set
            Me.ReportPropertyChanging("RateOld2")
            ' Slot 2 behaves exactly like slot 1. Nothing here requires slot 1 to be filled before
            ' slot 2.
            Me._RateOld2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RateOld2")
        End Set
    End Property
    Private _RateOld2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RateTypeOld2() As String
        Get
            Return Me._RateTypeOld2
        End Get
        Set
            Me.ReportPropertyChanging("RateTypeOld2")
            Me._RateTypeOld2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RateTypeOld2")
        End Set
    End Property
    Private _RateTypeOld2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RateNew2() As String
        Get
            Return Me._RateNew2
        End Get
        Set
            Me.ReportPropertyChanging("RateNew2")
            Me._RateNew2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RateNew2")
        End Set
    End Property
    Private _RateNew2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RateTypeNew2() As String
        Get
            Return Me._RateTypeNew2
        End Get
        Set
            Me.ReportPropertyChanging("RateTypeNew2")
            Me._RateTypeNew2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RateTypeNew2")
        End Set
    End Property
    Private _RateTypeNew2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ChangeCalWORKsPaymentMethod() As Boolean
        Get
            Return Me._ChangeCalWORKsPaymentMethod
        End Get
        Set
            Me.ReportPropertyChanging("ChangeCalWORKsPaymentMethod")
            ' No code ties a flag to its detail fields. ChangeCalWORKsPaymentMethod can be False
            ' while PaymentMethodOld and PaymentMethodNew hold values, and the reverse, so
            ' consumers must check both.
            Me._ChangeCalWORKsPaymentMethod = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChangeCalWORKsPaymentMethod")
        End Set
    End Property
    Private _ChangeCalWORKsPaymentMethod As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PaymentMethodOld() As String
        Get
            Return Me._PaymentMethodOld
        End Get
        Set
            Me.ReportPropertyChanging("PaymentMethodOld")
            Me._PaymentMethodOld = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PaymentMethodOld")
        End Set
    End Property
    Private _PaymentMethodOld As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PaymentMethodNew() As String
        Get
            Return Me._PaymentMethodNew
        End Get
        Set
            Me.ReportPropertyChanging("PaymentMethodNew")
            ' Nullable string accepted as is, including Nothing, and kept separate from
            ' PaymentMethodOld.
            Me._PaymentMethodNew = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PaymentMethodNew")
        End Set
    End Property
    Private _PaymentMethodNew As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ChangeProvider() As Boolean
        Get
            Return Me._ChangeProvider
        End Get
        Set
            Me.ReportPropertyChanging("ChangeProvider")
            ' ChangeProvider and ProviderChanged are separate columns with separate backing
            ' fields. Setting one never updates the other.
            Me._ChangeProvider = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChangeProvider")
        End Set
    End Property
    Private _ChangeProvider As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderName() As String
        Get
            Return Me._ProviderName
        End Get
        Set
            Me.ReportPropertyChanging("ProviderName")
            Me._ProviderName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProviderName")
        End Set
    End Property
    Private _ProviderName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StopDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            ' StopDate, like the other dates, passes Nothing through SetValidValue unchanged.
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderNameNew() As String
        Get
            Return Me._ProviderNameNew
        End Get
        Set
            Me.ReportPropertyChanging("ProviderNameNew")
            ' ProviderName and ProviderNameNew are independent nullable strings; no code copies
            ' one into the other when ChangeProvider is set.
            Me._ProviderNameNew = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProviderNameNew")
        End Set
    End Property
    Private _ProviderNameNew As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property RateChanged() As Boolean
        Get
            Return Me._RateChanged
        End Get
        Set
            Me.ReportPropertyChanging("RateChanged")
            ' RateChanged is likewise not derived from the rate slots or from ChangePaymentAmount.
            ' It holds whatever was last assigned.
            Me._RateChanged = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RateChanged")
        End Set
    End Property
    Private _RateChanged As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProviderChanged() As Boolean
        Get
            Return Me._ProviderChanged
        End Get
        Set
            Me.ReportPropertyChanging("ProviderChanged")
            Me._ProviderChanged = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderChanged")
        End Set
    End Property
    Private _ProviderChanged As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AgeChanged() As Boolean
        Get
            Return Me._AgeChanged
        End Get
        Set
            Me.ReportPropertyChanging("AgeChanged")
            ' AgeChanged, HoursChanged and ChangedPaymentLimits are plain stored flags with no
            ' computation behind them.
            Me._AgeChanged = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AgeChanged")
        End Set
    End Property
    Private _AgeChanged As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property HoursChanged() As Boolean
        Get
            Return Me._HoursChanged
        End Get
        Set
            Me.ReportPropertyChanging("HoursChanged")
            Me._HoursChanged = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HoursChanged")
        End Set
    End Property
    Private _HoursChanged As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ChangedPaymentLimits() As Boolean
        Get
            Return Me._ChangedPaymentLimits
        End Get
        Set
            Me.ReportPropertyChanging("ChangedPaymentLimits")
            Me._ChangedPaymentLimits = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChangedPaymentLimits")
        End Set
    End Property
    Private _ChangedPaymentLimits As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ChangeRequested() As Boolean
        Get
            Return Me._ChangeRequested
        End Get
        Set
            Me.ReportPropertyChanging("ChangeRequested")
            ' Each of these flag setters notifies even on an unchanged write, so a tracked entity
            ' sees every assignment.
            Me._ChangeRequested = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChangeRequested")
        End Set
    End Property
    Private _ChangeRequested As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Other() As Boolean
        Get
            Return Me._Other
        End Get
        Set
            Me.ReportPropertyChanging("Other")
            Me._Other = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Other")
        End Set
    End Property
    Private _Other As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OtherDescription() As String
        Get
            Return Me._OtherDescription
        End Get
        Set
            Me.ReportPropertyChanging("OtherDescription")
            ' Nullable text; its relation to the Other flag is not enforced here.
            Me._OtherDescription = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherDescription")
        End Set
    End Property
    Private _OtherDescription As String
    
    ''' <summary>
    ''' Here the navigation property is FamilyNOA and the target role is tlnkFamilyNOA. The
    ''' association name also omits the DALLAFEN segment found in the class name. These strings are
    ''' matched against the model only at runtime, so a typo compiles but fails when the
    ''' relationship is first used.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_ELRATIA_ST115_tlnkFamilyNOA", "tlnkFamilyNOA")>  _
    Public Property FamilyNOA() As FamilyNOA
        Get
            ' Nothing when no parent is attached or the reference has not been loaded.
            ' FamilyNOAReference.Load fills it from the store.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST115_tlnkFamilyNOA", "tlnkFamilyNOA").Value
        End Get
        Set
            ' Setting Value replaces or clears the parent inside the relationship manager. The
            ' FamilyNOAID key property is not changed by this assignment.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST115_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from designers. It returns the same EntityReference object the FamilyNOA property
    ''' reads, so IsLoaded, Load and the parent's EntityKey are available here.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNOAReference() As EntityReference(Of FamilyNOA)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST115_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set
            ' A Nothing value is ignored rather than clearing the link. Only a non-null reference
            ' is wired in by InitializeRelatedReference.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST115_tlnkFamilyNOA", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Takes the key followed by ten Boolean flags, all positional and all the same type, so
    ''' swapping two arguments compiles silently and stores the flags under the wrong columns. For
    ''' example, (5, True, False, False, True, False, False, False, False, False, False) sets
    ''' FamilyNOAID 5 with ChangePaymentAmount and RateChanged True and every other flag False. All
    ''' dates, strings and the parent link stay Nothing.
    ''' </summary>
    Public Shared Function CreateFamilyNOA_DALLAFEN_ELRATIA_ST115(ByVal familyNOAID As Integer, ByVal changePaymentAmount As Boolean, ByVal changeCalWORKsPaymentMethod As Boolean, ByVal changeProvider As Boolean, ByVal rateChanged As Boolean, ByVal providerChanged As Boolean, ByVal ageChanged As Boolean, ByVal hoursChanged As Boolean, ByVal changedPaymentLimits As Boolean, ByVal changeRequested As Boolean, ByVal other As Boolean) As FamilyNOA_DALLAFEN_ELRATIA_ST115
        Dim newEntity As FamilyNOA_DALLAFEN_ELRATIA_ST115 = New FamilyNOA_DALLAFEN_ELRATIA_ST115()
        ' Assignments follow the parameter order. Each raises the setter's notifications, but the
        ' returned entity is not attached to any context until a caller adds it.
        newEntity.FamilyNOAID = familyNOAID
        newEntity.ChangePaymentAmount = changePaymentAmount
        newEntity.ChangeCalWORKsPaymentMethod = changeCalWORKsPaymentMethod
        newEntity.ChangeProvider = changeProvider
        newEntity.RateChanged = rateChanged
        newEntity.ProviderChanged = providerChanged
        newEntity.AgeChanged = ageChanged
        newEntity.HoursChanged = hoursChanged
        newEntity.ChangedPaymentLimits = changedPaymentLimits
        newEntity.ChangeRequested = changeRequested
        newEntity.Other = other
        Return newEntity
    End Function
End Class
