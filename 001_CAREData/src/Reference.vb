' Defines two Entity Framework entity classes, both deriving from EntityObject, that map rows of
' the CAREData model and each link to a FamilyNOA parent through its own foreign-key association.
' Each class has a shared factory that fills every non-nullable column, and scalar properties
' whose setters wrap each store between ReportPropertyChanging and ReportPropertyChanged so the
' change tracker sees the edit. Each class also has a pair of navigation members that reach the
' parent through the RelationshipManager. The first class holds Boolean flags, most paired with an
' optional name or description column, plus an effective date. The second holds start and stop
' dates, a provider name and three flags. Callers build a record through the factory or the
' parameterless constructor, then link the parent by setting FamilyNOA or by supplying the
' reference object.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

#Region "Entities"

'''<summary>
'''No description available
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_TALREVAN_ST111"), Serializable(), DataContractAttribute(IsReference:=true)> _
Public Class FamilyNOA_DALLAFEN_TALREVAN_ST111
    Inherits EntityObject
	
#Region "Factory Method"
	
    '''<summary>
    '''Create a new FamilyNOA_DALLAFEN_TALREVAN_ST111 object.
    '''</summary>
    '''<param name="familyNOAID">Initial value of FamilyNOAID.</param>
    '''<param name="children">Initial value of Children.</param>
    '''<param name="welfareToWorkNotApproved">Initial value of WelfareToWorkNotApproved.</param>
    '''<param name="noCooperationCalWORKs">Initial value of NoCooperationCalWORKs.</param>
    '''<param name="overAgeLimit">Initial value of OverAgeLimit.</param>
    '''<param name="noSpecialNeeds">Initial value of NoSpecialNeeds.</param>
    '''<param name="providerIneligible">Initial value of ProviderIneligible.</param>
    '''<param name="trustlineDenied">Initial value of TrustlineDenied.</param>
    '''<param name="providerUncertified">Initial value of ProviderUncertified.</param>
    '''<param name="unableToLocateChildCare">Initial value of UnableToLocateChildCare.</param>
    '''<param name="other">Initial value of Other.</param>
    Public Shared Function CreateFamilyNOA_DALLAFEN_TALREVAN_ST111(ByVal familyNOAID As Global.System.Int32, ByVal children As Global.System.Boolean, ByVal welfareToWorkNotApproved As Global.System.Boolean, ByVal noCooperationCalWORKs As Global.System.Boolean, ByVal overAgeLimit As Global.System.Boolean, ByVal noSpecialNeeds As Global.System.Boolean, ByVal providerIneligible As Global.System.Boolean, ByVal trustlineDenied As Global.System.Boolean, ByVal providerUncertified As Global.System.Boolean, ByVal unableToLocateChildCare As Global.System.Boolean, ByVal other As Global.System.Boolean) As FamilyNOA_DALLAFEN_TALREVAN_ST111
        ' The factory takes only the key and the non-nullable Boolean columns. EffectiveDate and
        ' every name, age and description column stay Nothing until assigned later. Each value
        ' passes through its property setter rather than the backing field, so change
        ' notifications fire even though the new object belongs to no context yet.
        Dim familyNOA_DALLAFEN_TALREVAN_ST111 As New FamilyNOA_DALLAFEN_TALREVAN_ST111()
        ' A fresh object's key field is 0. Passing 0 therefore meets the setter's equality guard
        ' and raises no notification. Passing 42 raises changing, stores 42 and raises changed.
        ' The field ends up holding the argument either way.
        familyNOA_DALLAFEN_TALREVAN_ST111.FamilyNOAID = familyNOAID
        familyNOA_DALLAFEN_TALREVAN_ST111.Children = children
        familyNOA_DALLAFEN_TALREVAN_ST111.WelfareToWorkNotApproved = welfareToWorkNotApproved
        familyNOA_DALLAFEN_TALREVAN_ST111.NoCooperationCalWORKs = noCooperationCalWORKs
        familyNOA_DALLAFEN_TALREVAN_ST111.OverAgeLimit = overAgeLimit
        familyNOA_DALLAFEN_TALREVAN_ST111.NoSpecialNeeds = noSpecialNeeds
        familyNOA_DALLAFEN_TALREVAN_ST111.ProviderIneligible = providerIneligible
        familyNOA_DALLAFEN_TALREVAN_ST111.TrustlineDenied = trustlineDenied
        familyNOA_DALLAFEN_TALREVAN_ST111.ProviderUncertified = providerUncertified
        familyNOA_DALLAFEN_TALREVAN_ST111.UnableToLocateChildCare = unableToLocateChildCare
        familyNOA_DALLAFEN_TALREVAN_ST111.Other = other
        ' The returned object is not attached to any context. The caller adds it to a set or links
        ' it to a parent before saving.
        Return familyNOA_DALLAFEN_TALREVAN_ST111
    End Function

#End Region

#Region "Primitive Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), DataMemberAttribute()> _
    Public Property FamilyNOAID() As Global.System.Int32
        Get
            Return Me._FamilyNOAID
        End Get
        Set
            ' Comparing first means that assigning the key the record already holds does nothing
            ' at all. Entity Framework refuses a change to a key property on an entity it is
            ' tracking, other than one that is newly added. This guard lets such a repeat
            ' assignment pass without raising that error.
            If (Me._FamilyNOAID <> value) Then
                Me.ReportPropertyChanging("FamilyNOAID")
                ' For an Int32, SetValidValue returns the value as given. No range check applies,
                ' so zero and negative keys are stored as assigned.
                Me._FamilyNOAID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the entity key. EntityKeyProperty:=true on the property is what makes the
    ''' context use this column to identify the row.
    ''' </summary>
    Private _FamilyNOAID As Global.System.Int32

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property EffectiveDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            ' Nothing here stands for a NULL column, as IsNullable:=true on the attribute allows.
            Return Me._EffectiveDate
        End Get
        Set
            ' Unlike the key, this setter has no equality check. Assigning the date it already
            ' holds still raises the changing and changed pair.
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Global.System.Nullable(Of Global.System.DateTime)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property Children() As Global.System.Boolean
        Get
            Return Me._Children
        End Get
        Set
            ' Every non-key Boolean setter in both classes follows this unguarded pattern. A
            ' Boolean cannot be Nothing, so IsNullable:=false needs no further check here.
            Me.ReportPropertyChanging("Children")
            Me._Children = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Children")
        End Set
    End Property
    Private _Children As Global.System.Boolean

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property WelfareToWorkNotApproved() As Global.System.Boolean
        Get
            Return Me._WelfareToWorkNotApproved
        End Get
        Set
            Me.ReportPropertyChanging("WelfareToWorkNotApproved")
            Me._WelfareToWorkNotApproved = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WelfareToWorkNotApproved")
        End Set
    End Property
    Private _WelfareToWorkNotApproved As Global.System.Boolean

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property NoCooperationCalWORKs() As Global.System.Boolean
        Get
            Return Me._NoCooperationCalWORKs
        End Get
        Set
            Me.ReportPropertyChanging("NoCooperationCalWORKs")
            Me._NoCooperationCalWORKs = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NoCooperationCalWORKs")
        End Set
    End Property
    Private _NoCooperationCalWORKs As Global.System.Boolean

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property OverAgeLimit() As Global.System.Boolean
        Get
            Return Me._OverAgeLimit
        End Get
        Set
            Me.ReportPropertyChanging("OverAgeLimit")
            Me._OverAgeLimit = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OverAgeLimit")
        End Set
    End Property
    Private _OverAgeLimit As Global.System.Boolean

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property OverAgeLimitChildName() As Global.System.String
        Get
            Return Me._OverAgeLimitChildName
        End Get
        Set
            Me.ReportPropertyChanging("OverAgeLimitChildName")
            ' The second argument, True, lets SetValidValue accept Nothing for a string. With
            ' False it would reject Nothing with a constraint error. This column can therefore be
            ' cleared by assigning Nothing.
            Me._OverAgeLimitChildName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OverAgeLimitChildName")
        End Set
    End Property
    ''' <summary>
    ''' This optional name is stored independently of the OverAgeLimit flag. The class sets neither
    ''' value from the other, so any combination of the two can be saved.
    ''' </summary>
    Private _OverAgeLimitChildName As Global.System.String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property OverAgeLimitChildAge() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._OverAgeLimitChildAge
        End Get
        Set
            Me.ReportPropertyChanging("OverAgeLimitChildAge")
            ' SetValidValue returns the Decimal? unchanged. A fractional value such as 12.5 is
            ' stored exactly as given, and Nothing clears the column.
            Me._OverAgeLimitChildAge = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OverAgeLimitChildAge")
        End Set
    End Property
    Private _OverAgeLimitChildAge As Global.System.Nullable(Of Global.System.Decimal)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property NoSpecialNeeds() As Global.System.Boolean
        Get
            Return Me._NoSpecialNeeds
        End Get
        Set
            Me.ReportPropertyChanging("NoSpecialNeeds")
            Me._NoSpecialNeeds = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NoSpecialNeeds")
        End Set
    End Property
    Private _NoSpecialNeeds As Global.System.Boolean

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property NoSpecialNeedsChildName() As Global.System.String
        Get
            Return Me._NoSpecialNeedsChildName
        End Get
        Set
            Me.ReportPropertyChanging("NoSpecialNeedsChildName")
            ' Same nullable-string handling as the other name columns. Nothing is allowed, and the
            ' value is independent of NoSpecialNeeds.
            Me._NoSpecialNeedsChildName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("NoSpecialNeedsChildName")
        End Set
    End Property
    Private _NoSpecialNeedsChildName As Global.System.String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property ProviderIneligible() As Global.System.Boolean
        Get
            Return Me._ProviderIneligible
        End Get
        Set
            Me.ReportPropertyChanging("ProviderIneligible")
            Me._ProviderIneligible = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderIneligible")
        End Set
    End Property
    Private _ProviderIneligible As Global.System.Boolean

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property TrustlineDenied() As Global.System.Boolean
        Get
            Return Me._TrustlineDenied
        End Get
        Set
            Me.ReportPropertyChanging("TrustlineDenied")
            Me._TrustlineDenied = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TrustlineDenied")
        End Set
    End Property
    Private _TrustlineDenied As Global.System.Boolean

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property TrustlineDeniedProviderName() As Global.System.String
        Get
            Return Me._TrustlineDeniedProviderName
        End Get
        Set
            Me.ReportPropertyChanging("TrustlineDeniedProviderName")
            ' This provider name goes with TrustlineDenied in the same loose way. Either can be
            ' set without the other.
            Me._TrustlineDeniedProviderName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("TrustlineDeniedProviderName")
        End Set
    End Property
    Private _TrustlineDeniedProviderName As Global.System.String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property ProviderUncertified() As Global.System.Boolean
        Get
            Return Me._ProviderUncertified
        End Get
        Set
            Me.ReportPropertyChanging("ProviderUncertified")
            Me._ProviderUncertified = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderUncertified")
        End Set
    End Property
    Private _ProviderUncertified As Global.System.Boolean

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property UnableToLocateChildCare() As Global.System.Boolean
        Get
            Return Me._UnableToLocateChildCare
        End Get
        Set
            Me.ReportPropertyChanging("UnableToLocateChildCare")
            Me._UnableToLocateChildCare = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UnableToLocateChildCare")
        End Set
    End Property
    Private _UnableToLocateChildCare As Global.System.Boolean

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property UnableToLocateChildCareChildName() As Global.System.String
        Get
            Return Me._UnableToLocateChildCareChildName
        End Get
        Set
            Me.ReportPropertyChanging("UnableToLocateChildCareChildName")
            ' Nullable like the other detail strings. Assigning Nothing clears the child name
            ' while leaving UnableToLocateChildCare as it was.
            Me._UnableToLocateChildCareChildName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("UnableToLocateChildCareChildName")
        End Set
    End Property
    Private _UnableToLocateChildCareChildName As Global.System.String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property Other() As Global.System.Boolean
        Get
            Return Me._Other
        End Get
        Set
            Me.ReportPropertyChanging("Other")
            ' This flag and OtherDescription below are two separate columns. Setting Other to
            ' False leaves any stored description in place.
            Me._Other = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Other")
        End Set
    End Property
    Private _Other As Global.System.Boolean

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property OtherDescription() As Global.System.String
        Get
            Return Me._OtherDescription
        End Get
        Set
            Me.ReportPropertyChanging("OtherDescription")
            ' True as the second argument accepts Nothing, so an empty free-text column is saved
            ' as NULL rather than rejected.
            Me._OtherDescription = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherDescription")
        End Set
    End Property
    Private _OtherDescription As Global.System.String

#End Region

#Region "Navigation Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST111_tlnkFamilyNOA", "tlnkFamilyNOA")> _
    Public Property FamilyNOA() As FamilyNOA
        Get
            ' XmlIgnore and SoapIgnore keep this parent link out of XML and SOAP output, while
            ' DataMember keeps it in data-contract serialization. There, IsReference:=true on the
            ' class lets a parent that refers back to this record be written once instead of
            ' looping. The lookup uses the full association name plus the role name tlnkFamilyNOA,
            ' and both strings must match the model for the RelationshipManager to find the
            ' reference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST111_tlnkFamilyNOA", "tlnkFamilyNOA").Value
        End Get
        Set
            ' Assigning a FamilyNOA links this record to it through the reference object.
            ' Assigning Nothing removes the link in this association.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST111_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
        End Set
    End Property
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false), DataMemberAttribute()> _
    Public Property FamilyNOAReference() As EntityReference(Of FamilyNOA)
        Get
            ' Returns the EntityReference itself rather than its Value. Callers can use it to call
            ' Load, check IsLoaded or set the related EntityKey without materializing the parent.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST111_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set
            ' A Nothing value is ignored, so the existing reference stays in place. Any other
            ' value goes to InitializeRelatedReference, which installs that reference object as
            ' this record's end of the association. This lets a serialized reference be restored
            ' onto the entity.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST111_tlnkFamilyNOA", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property

#End Region

End Class

'''<summary>
'''No description available
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_TALREVAN_ST112"), Serializable(), DataContractAttribute(IsReference:=true)> _
Public Class FamilyNOA_DALLAFEN_TALREVAN_ST112
    Inherits EntityObject
	
#Region "Factory Method"
	
    '''<summary>
    '''Create a new FamilyNOA_DALLAFEN_TALREVAN_ST112 object.
    '''</summary>
    '''<param name="familyNOAID">Initial value of FamilyNOAID.</param>
    '''<param name="lessThan30Days">Initial value of LessThan30Days.</param>
    '''<param name="activeChildren">Initial value of ActiveChildren.</param>
    '''<param name="trustlineRegistered">Initial value of TrustlineRegistered.</param>
    Public Shared Function CreateFamilyNOA_DALLAFEN_TALREVAN_ST112(ByVal familyNOAID As Global.System.Int32, ByVal lessThan30Days As Global.System.Boolean, ByVal activeChildren As Global.System.Boolean, ByVal trustlineRegistered As Global.System.Boolean) As FamilyNOA_DALLAFEN_TALREVAN_ST112
        ' StartDate, StopDate and ProviderName are not parameters, so they stay Nothing on the new
        ' object. The key and the three Booleans are the columns the model marks as non-nullable.
        Dim familyNOA_DALLAFEN_TALREVAN_ST112 As New FamilyNOA_DALLAFEN_TALREVAN_ST112()
        familyNOA_DALLAFEN_TALREVAN_ST112.FamilyNOAID = familyNOAID
        familyNOA_DALLAFEN_TALREVAN_ST112.LessThan30Days = lessThan30Days
        familyNOA_DALLAFEN_TALREVAN_ST112.ActiveChildren = activeChildren
        familyNOA_DALLAFEN_TALREVAN_ST112.TrustlineRegistered = trustlineRegistered
        Return familyNOA_DALLAFEN_TALREVAN_ST112
    End Function

#End Region

#Region "Primitive Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), DataMemberAttribute()> _
    Public Property FamilyNOAID() As Global.System.Int32
        Get
            Return Me._FamilyNOAID
        End Get
        Set
            ' The same key guard as the TALREVAN_ST111 record applies. An equal ID is a no-op, and
            ' a different one is rejected once the record is tracked and not newly added.
            If (Me._FamilyNOAID <> value) Then
                Me.ReportPropertyChanging("FamilyNOAID")
                Me._FamilyNOAID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for this class's entity key. It starts at 0 on a new object, as in the
    ''' TALREVAN_ST111 record.
    ''' </summary>
    Private _FamilyNOAID As Global.System.Int32

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property StartDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            ' StartDate and StopDate are independent nullable columns. Either may be Nothing, and
            ' neither setter reads the other.
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Global.System.Nullable(Of Global.System.DateTime)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property StopDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Global.System.Nullable(Of Global.System.DateTime)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property LessThan30Days() As Global.System.Boolean
        Get
            Return Me._LessThan30Days
        End Get
        Set
            Me.ReportPropertyChanging("LessThan30Days")
            ' This flag is stored exactly as assigned. This class does not derive it from
            ' StartDate or StopDate, so callers keep the three values consistent themselves.
            Me._LessThan30Days = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LessThan30Days")
        End Set
    End Property
    Private _LessThan30Days As Global.System.Boolean

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property ProviderName() As Global.System.String
        Get
            Return Me._ProviderName
        End Get
        Set
            Me.ReportPropertyChanging("ProviderName")
            ' The second argument, True, lets a Nothing provider name be stored as NULL instead of
            ' being rejected.
            Me._ProviderName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProviderName")
        End Set
    End Property
    Private _ProviderName As Global.System.String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property ActiveChildren() As Global.System.Boolean
        Get
            Return Me._ActiveChildren
        End Get
        Set
            Me.ReportPropertyChanging("ActiveChildren")
            ' Same unguarded Boolean setter as the others. Every assignment reports a change, even
            ' when the flag already holds that value.
            Me._ActiveChildren = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ActiveChildren")
        End Set
    End Property
    Private _ActiveChildren As Global.System.Boolean

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property TrustlineRegistered() As Global.System.Boolean
        Get
            Return Me._TrustlineRegistered
        End Get
        Set
            Me.ReportPropertyChanging("TrustlineRegistered")
            Me._TrustlineRegistered = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TrustlineRegistered")
        End Set
    End Property
    Private _TrustlineRegistered As Global.System.Boolean

#End Region

#Region "Navigation Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST112_tlnkFamilyNOA", "tlnkFamilyNOA")> _
    Public Property FamilyNOA() As FamilyNOA
        Get
            ' The parent is reached through a different association name from the TALREVAN_ST111
            ' record. Copying code between the two classes must keep each association string
            ' intact. Value is Nothing when no parent is attached or loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST112_tlnkFamilyNOA", "tlnkFamilyNOA").Value
        End Get
        Set
            ' Assigning Nothing drops only this record's link in the TALREVAN_ST112 association. A
            ' TALREVAN_ST111 record pointing at the same parent keeps its own separate link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST112_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
        End Set
    End Property
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false), DataMemberAttribute()> _
    Public Property FamilyNOAReference() As EntityReference(Of FamilyNOA)
        Get
            ' Gives access to the reference object for the TALREVAN_ST112 association. Calling
            ' Load on it fetches the parent when the record is attached to a context.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST112_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set
            ' As in the TALREVAN_ST111 record, a Nothing value leaves the existing reference
            ' untouched. Only a real reference object is installed through
            ' InitializeRelatedReference.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST112_tlnkFamilyNOA", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property

#End Region

End Class

#End Region
