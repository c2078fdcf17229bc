' Maps one row of the CAREData model type FamilyNOA_DALLAFEN_Default_ST115 onto an Entity
' Framework EntityObject keyed by FamilyNOAID. It holds fourteen required Boolean flags and
' optional start and stop dates, plus text for old and new rates, reimbursement methods, provider
' names, a child name and a description. Callers create it with the shared factory or by
' deserializing it, then fill the optional fields through their properties. Each setter brackets
' its write with ReportPropertyChanging and ReportPropertyChanged so that a tracking ObjectContext
' sees it. tlnkFamilyNOA and tlnkFamilyNOAReference share one relationship end held by the
' RelationshipManager.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference on the DataContract serializes an object reached more than once as one instance plus
''' references. The EdmEntityType name must match the CAREData model type for mapping to work.
''' </summary>
<Serializable>
<EdmEntityType(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_Default_ST115")>
<DataContract(IsReference:=True)>
Public Class FamilyNOA_DALLAFEN_Default_ST115
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Takes the key and the fourteen non-nullable Boolean columns in the same order as the
    ''' properties are declared. StartDate, StopDate and every String field are left Nothing.
    ''' Because all the flags are positional Booleans, swapping two arguments still compiles and
    ''' stores the wrong flags, so naming the arguments at the call site guards against that.
    ''' </summary>
    Public Shared Function CreateFamilyNOA_DALLAFEN_Default_ST115(familyNOAID As Integer, changePaymentAmount As Boolean, changeReimbursementMethod As Boolean, calLearnMethod As Boolean, calWORKsMethod As Boolean, changeProvider As Boolean, calLearnProvider As Boolean, calWORKsProvider As Boolean, rateChanged As Boolean, providerChanged As Boolean, ageChanged As Boolean, hoursChanged As Boolean, changedPaymentLimits As Boolean, changeRequested As Boolean, other As Boolean) As FamilyNOA_DALLAFEN_Default_ST115
        ' Example: passing 40, then True for changePaymentAmount and False for the other thirteen
        ' flags, gives FamilyNOAID 40 and ChangePaymentAmount True. RateOld, RateNew and the other
        ' text fields remain Nothing until set.
        Dim newEntity As New FamilyNOA_DALLAFEN_Default_ST115() With
        {
            .FamilyNOAID = familyNOAID,
            .ChangePaymentAmount = changePaymentAmount,
            .ChangeReimbursementMethod = changeReimbursementMethod,
            .CalLearnMethod = calLearnMethod,
            .CalWORKsMethod = calWORKsMethod,
            .ChangeProvider = changeProvider,
            .CalLearnProvider = calLearnProvider,
            .CalWORKsProvider = calWORKsProvider,
            .RateChanged = rateChanged,
            .ProviderChanged = providerChanged,
            .AgeChanged = ageChanged,
            .HoursChanged = hoursChanged,
            .ChangedPaymentLimits = changedPaymentLimits,
            .ChangeRequested = changeRequested,
            .Other = other
        }
        Return newEntity
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' FamilyNOAID is the only key member, so the entity set holds at most one such record per
    ''' FamilyNOAID.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property FamilyNOAID() As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(value As Integer)
            ' Only a real key change is reported, and assigning the current value passes without
            ' notification. Entity Framework rejects changing the key of an entity it tracks as
            ' Unchanged or Modified, so set the key before attaching or while the entity is Added.
            If (_FamilyNOAID <> value) Then
                ReportPropertyChanging("FamilyNOAID")
                _FamilyNOAID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    Private _FamilyNOAID As Integer

    ''' <summary>
    ''' StartDate and StopDate are independent optional dates. Nothing here checks that StopDate
    ''' falls after StartDate, so both are stored as given, in either order.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property StartDate() As Nullable(Of Date)
        Get
            Return _StartDate
        End Get
        Set(value As Nullable(Of Date))
            ' No equality check, unlike the key setter: every assignment, even of the same date,
            ' raises both notifications.
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Nullable(Of Date)

    ''' <summary>
    ''' Required Booleans read False on a newly constructed object until the factory or the setter
    ''' assigns them.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ChangePaymentAmount() As Boolean
        Get
            Return _ChangePaymentAmount
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ChangePaymentAmount")
            _ChangePaymentAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChangePaymentAmount")
        End Set
    End Property
    Private _ChangePaymentAmount As Boolean

    ''' <summary>
    ''' Rates and rate types are kept as text with no parsing, so a value such as "12.50" is stored
    ''' exactly as written. Comparing RateOld with RateNew as numbers needs a conversion first.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RateOld() As String
        Get
            Return _RateOld
        End Get
        Set(value As String)
            ReportPropertyChanging("RateOld")
            ' The True argument marks the column as nullable for SetValidValue, so Nothing is
            ' accepted instead of raising a constraint error.
            _RateOld = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RateOld")
        End Set
    End Property
    Private _RateOld As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RateTypeOld() As String
        Get
            Return _RateTypeOld
        End Get
        Set(value As String)
            ReportPropertyChanging("RateTypeOld")
            _RateTypeOld = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RateTypeOld")
        End Set
    End Property
    Private _RateTypeOld As String

    ''' <summary>
    ''' RateNew and RateTypeNew mirror RateOld and RateTypeOld. The class does not require the new
    ''' pair when ChangePaymentAmount or RateChanged is True.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RateNew() As String
        Get
            Return _RateNew
        End Get
        Set(value As String)
            ReportPropertyChanging("RateNew")
            _RateNew = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RateNew")
        End Set
    End Property
    Private _RateNew As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RateTypeNew() As String
        Get
            Return _RateTypeNew
        End Get
        Set(value As String)
            ReportPropertyChanging("RateTypeNew")
            _RateTypeNew = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RateTypeNew")
        End Set
    End Property
    Private _RateTypeNew As String

    ''' <summary>
    ''' ChangeReimbursementMethod, CalLearnMethod and CalWORKsMethod are three separate columns.
    ''' Nothing here stops more than one being True at once, so any either-or rule among them is not
    ''' enforced by this class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ChangeReimbursementMethod() As Boolean
        Get
            Return _ChangeReimbursementMethod
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ChangeReimbursementMethod")
            _ChangeReimbursementMethod = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChangeReimbursementMethod")
        End Set
    End Property
    Private _ChangeReimbursementMethod As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CalLearnMethod() As Boolean
        Get
            Return _CalLearnMethod
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CalLearnMethod")
            _CalLearnMethod = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CalLearnMethod")
        End Set
    End Property
    Private _CalLearnMethod As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CalWORKsMethod() As Boolean
        Get
            Return _CalWORKsMethod
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CalWORKsMethod")
            _CalWORKsMethod = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CalWORKsMethod")
        End Set
    End Property
    Private _CalWORKsMethod As Boolean

    ''' <summary>
    ''' ReimbursementMethod and ReimbursementMethodNew hold free text beside the Boolean method
    ''' flags. The flags and the text agree only when the caller sets both.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ReimbursementMethod() As String
        Get
            Return _ReimbursementMethod
        End Get
        Set(value As String)
            ReportPropertyChanging("ReimbursementMethod")
            _ReimbursementMethod = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ReimbursementMethod")
        End Set
    End Property
    Private _ReimbursementMethod As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ReimbursementMethodNew() As String
        Get
            Return _ReimbursementMethodNew
        End Get
        Set(value As String)
            ReportPropertyChanging("ReimbursementMethodNew")
            _ReimbursementMethodNew = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ReimbursementMethodNew")
        End Set
    End Property
    Private _ReimbursementMethodNew As String

    ''' <summary>
    ''' The reason text is optional even when ChangeReimbursementMethod is True.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ChangeReimbursementMethodReason() As String
        Get
            Return _ChangeReimbursementMethodReason
        End Get
        Set(value As String)
            ReportPropertyChanging("ChangeReimbursementMethodReason")
            _ChangeReimbursementMethodReason = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChangeReimbursementMethodReason")
        End Set
    End Property
    Private _ChangeReimbursementMethodReason As String

    ''' <summary>
    ''' ChangeProvider, CalLearnProvider and CalWORKsProvider follow the same pattern as the method
    ''' flags: independent columns, none of which constrains another.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ChangeProvider() As Boolean
        Get
            Return _ChangeProvider
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ChangeProvider")
            _ChangeProvider = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChangeProvider")
        End Set
    End Property
    Private _ChangeProvider As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CalLearnProvider() As Boolean
        Get
            Return _CalLearnProvider
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CalLearnProvider")
            _CalLearnProvider = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CalLearnProvider")
        End Set
    End Property
    Private _CalLearnProvider As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CalWORKsProvider() As Boolean
        Get
            Return _CalWORKsProvider
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CalWORKsProvider")
            _CalWORKsProvider = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CalWORKsProvider")
        End Set
    End Property
    Private _CalWORKsProvider As Boolean

    ''' <summary>
    ''' ProviderName, StopDate and ProviderNameNew are each optional and stored independently of the
    ''' provider flags.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProviderName() As String
        Get
            Return _ProviderName
        End Get
        Set(value As String)
            ReportPropertyChanging("ProviderName")
            _ProviderName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderName")
        End Set
    End Property
    Private _ProviderName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property StopDate() As Nullable(Of Date)
        Get
            Return _StopDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Nullable(Of Date)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProviderNameNew() As String
        Get
            Return _ProviderNameNew
        End Get
        Set(value As String)
            ReportPropertyChanging("ProviderNameNew")
            _ProviderNameNew = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderNameNew")
        End Set
    End Property
    Private _ProviderNameNew As String

    ''' <summary>
    ''' RateChanged, ProviderChanged, AgeChanged, HoursChanged and ChangedPaymentLimits are separate
    ''' from ChangePaymentAmount and ChangeProvider, and setting one of them leaves the others
    ''' untouched.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RateChanged() As Boolean
        Get
            Return _RateChanged
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("RateChanged")
            _RateChanged = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateChanged")
        End Set
    End Property
    Private _RateChanged As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ProviderChanged() As Boolean
        Get
            Return _ProviderChanged
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ProviderChanged")
            _ProviderChanged = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderChanged")
        End Set
    End Property
    Private _ProviderChanged As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property AgeChanged() As Boolean
        Get
            Return _AgeChanged
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("AgeChanged")
            _AgeChanged = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AgeChanged")
        End Set
    End Property
    Private _AgeChanged As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property HoursChanged() As Boolean
        Get
            Return _HoursChanged
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("HoursChanged")
            _HoursChanged = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("HoursChanged")
        End Set
    End Property
    Private _HoursChanged As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ChangedPaymentLimits() As Boolean
        Get
            Return _ChangedPaymentLimits
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ChangedPaymentLimits")
            _ChangedPaymentLimits = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChangedPaymentLimits")
        End Set
    End Property
    Private _ChangedPaymentLimits As Boolean

    ''' <summary>
    ''' ChangeRequested is one more required flag that the factory must be given.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ChangeRequested() As Boolean
        Get
            Return _ChangeRequested
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ChangeRequested")
            _ChangeRequested = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChangeRequested")
        End Set
    End Property
    Private _ChangeRequested As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Other() As Boolean
        Get
            Return _Other
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Other")
            _Other = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Other")
        End Set
    End Property
    Private _Other As Boolean

    ''' <summary>
    ''' OtherDescription may be filled or empty regardless of Other; the class does not link the
    ''' two.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property OtherDescription() As String
        Get
            Return _OtherDescription
        End Get
        Set(value As String)
            ReportPropertyChanging("OtherDescription")
            _OtherDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OtherDescription")
        End Set
    End Property
    Private _OtherDescription As String

    ''' <summary>
    ''' ChildName, like every String field here, may hold Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ChildName() As String
        Get
            Return _ChildName
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName")
            _ChildName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName")
        End Set
    End Property
    Private _ChildName As String

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore exclude the related FamilyNOA from XML and SOAP output. DataMember
    ''' keeps it in DataContract output, where IsReference handles shared objects.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilyNOA_DALLAFEN_Default_ST115_tlnkFamilyNOA", "FamilyNOA")>
    Public Property tlnkFamilyNOA() As FamilyNOA
        Get
            ' Resolves the end by the model-qualified relationship name and the role FamilyNOA,
            ' and returns its FamilyNOA or Nothing when none is related.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST115_tlnkFamilyNOA", "FamilyNOA").Value
        End Get
        Set(value As FamilyNOA)
            ' Writes the same end that tlnkFamilyNOAReference exposes; Nothing removes the
            ' relationship without deleting the FamilyNOA.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST115_tlnkFamilyNOA", "FamilyNOA").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Gives access to the EntityReference for Load, IsLoaded or EntityKey use; Browsable(False)
    ''' keeps it out of property grids.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property tlnkFamilyNOAReference() As EntityReference(Of FamilyNOA)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST115_tlnkFamilyNOA", "FamilyNOA")
        End Get
        Set(value As EntityReference(Of FamilyNOA))
            ' A Nothing value is skipped so that the current end stays in place.
            If value IsNot Nothing Then
                ' Wires a supplied reference, such as one produced by DataContract
                ' deserialization, into this object's RelationshipManager under the same
                ' relationship name and role.
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST115_tlnkFamilyNOA", "FamilyNOA", value)
            End If
        End Set
    End Property

#End Region

End Class
