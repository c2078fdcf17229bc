' Maps one row of the CAREData model to an Entity Framework EntityObject, so an ObjectContext can
' track and save it and DataContractSerializer can send it. The row records which kinds of change
' a notice covers as ten non-nullable Boolean flags. Several of these flags are followed by
' optional text or date columns that hold old and new values. The Shared factory takes the key and
' every flag, because those columns allow no null, and the dates and texts are set afterwards
' through their properties. Each setter brackets its field write with ReportPropertyChanging and
' ReportPropertyChanged so the context can mark that column modified.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Holds the details of one TALREVAN ST115 form for a family notice. FamilyNOAID is the only key
''' column, so there can be at most one row per FamilyNOAID value. IsReference:=True makes
''' DataContractSerializer write an object once and refer to it after that. This matters because the
''' parent FamilyNOA is also a data member.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_TALREVAN_ST115")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyNOA_DALLAFEN_TALREVAN_ST115
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyNOA_DALLAFEN_TALREVAN_ST115 object.
    ''' </summary>
    ''' <param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    ''' <param name="changePaymentAmount">Initial value of the ChangePaymentAmount property.</param>
    ''' <param name="changeCalWORKsPaymentMethod">Initial value of the ChangeCalWORKsPaymentMethod property.</param>
    ''' <param name="changeProvider">Initial value of the ChangeProvider property.</param>
    ''' <param name="rateChanged">Initial value of the RateChanged property.</param>
    ''' <param name="providerChanged">Initial value of the ProviderChanged property.</param>
    ''' <param name="ageChanged">Initial value of the AgeChanged property.</param>
    ''' <param name="hoursChanged">Initial value of the HoursChanged property.</param>
    ''' <param name="changedPaymentLimits">Initial value of the ChangedPaymentLimits property.</param>
    ''' <param name="changeRequested">Initial value of the ChangeRequested property.</param>
    ''' <param name="other">Initial value of the Other property.</param>
    Public Shared Function CreateFamilyNOA_DALLAFEN_TALREVAN_ST115(familyNOAID As Integer, changePaymentAmount As Boolean, changeCalWORKsPaymentMethod As Boolean, changeProvider As Boolean, rateChanged As Boolean, providerChanged As Boolean, ageChanged As Boolean, hoursChanged As Boolean, changedPaymentLimits As Boolean, changeRequested As Boolean, other As Boolean) As FamilyNOA_DALLAFEN_TALREVAN_ST115
        ' The parameters are exactly the eleven non-nullable columns, in declaration order, and
        ' the twelve nullable columns stay Nothing until set. The ten flags are all Booleans
        ' passed by position, so swapping two arguments still compiles. For example, passing
        ' rateChanged and providerChanged in reverse order stores each in the other's column with
        ' no error.
        Dim newEntity As New FamilyNOA_DALLAFEN_TALREVAN_ST115()
        ' Assigning through the properties rather than the fields means each call raises change
        ' events. A key of 0 equals the field default, so that assignment alone raises nothing.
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

#End Region
#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAID As Integer
        Get
            Return Me._FamilyNOAID
        End Get
        Set(value As Integer)
            ' Assigning the key it already holds is a no-op with no events. Once a context tracks
            ' the object, Entity Framework rejects any different value, since key members cannot
            ' be modified there.
            If (Me._FamilyNOAID <> value) Then
                Me.ReportPropertyChanging("FamilyNOAID")
                Me._FamilyNOAID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    Private _FamilyNOAID As Integer

    ''' <summary>
    ''' StartDate and EndDate are independent nullable columns. Nothing here requires EndDate to
    ''' follow StartDate, or either of them to be set.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StartDate As Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set(value As Nullable(Of Date))
            ' There is no equality check, so assigning the value already held still raises both
            ' events and marks the column modified.
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EndDate As Nullable(Of Date)
        Get
            Return Me._EndDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("EndDate")
            Me._EndDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EndDate")
        End Set
    End Property
    Private _EndDate As Nullable(Of Date)

    ''' <summary>
    ''' The rate columns below are separate nullable strings, and they are neither cleared nor
    ''' required when this flag changes.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChangePaymentAmount As Boolean
        Get
            Return Me._ChangePaymentAmount
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("ChangePaymentAmount")
            Me._ChangePaymentAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChangePaymentAmount")
        End Set
    End Property
    Private _ChangePaymentAmount As Boolean

    ''' <summary>
    ''' Rates and rate types are stored as free text, not numbers, so comparing RateOld with RateNew
    ''' or doing arithmetic means the caller must parse them.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RateOld As String
        Get
            Return Me._RateOld
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("RateOld")
            ' Passing True lets Nothing through. With False, SetValidValue would throw for a null
            ' string.
            Me._RateOld = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("RateOld")
        End Set
    End Property
    Private _RateOld As String

    ''' <summary>
    ''' The old and new values sit in parallel pairs, RateOld with RateTypeOld and RateNew with
    ''' RateTypeNew. The class does not check that both halves of a pair are filled together.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RateTypeOld As String
        Get
            Return Me._RateTypeOld
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("RateTypeOld")
            Me._RateTypeOld = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("RateTypeOld")
        End Set
    End Property
    Private _RateTypeOld As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RateNew As String
        Get
            Return Me._RateNew
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("RateNew")
            Me._RateNew = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("RateNew")
        End Set
    End Property
    Private _RateNew As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RateTypeNew As String
        Get
            Return Me._RateTypeNew
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("RateTypeNew")
            Me._RateTypeNew = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("RateTypeNew")
        End Set
    End Property
    Private _RateTypeNew As String

    ''' <summary>
    ''' Like the other flags, this column is non-nullable, so it can hold only True or False. A new
    ''' object starts as False until the factory or a caller sets it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChangeCalWORKsPaymentMethod As Boolean
        Get
            Return Me._ChangeCalWORKsPaymentMethod
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("ChangeCalWORKsPaymentMethod")
            Me._ChangeCalWORKsPaymentMethod = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChangeCalWORKsPaymentMethod")
        End Set
    End Property
    Private _ChangeCalWORKsPaymentMethod As Boolean

    ''' <summary>
    ''' PaymentMethodOld and PaymentMethodNew are free text, set independently of
    ''' ChangeCalWORKsPaymentMethod.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PaymentMethodOld As String
        Get
            Return Me._PaymentMethodOld
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("PaymentMethodOld")
            Me._PaymentMethodOld = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("PaymentMethodOld")
        End Set
    End Property
    Private _PaymentMethodOld As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PaymentMethodNew As String
        Get
            Return Me._PaymentMethodNew
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("PaymentMethodNew")
            Me._PaymentMethodNew = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("PaymentMethodNew")
        End Set
    End Property
    Private _PaymentMethodNew As String

    ''' <summary>
    ''' ChangeProvider is followed by three optional columns, ProviderName, StopDate and
    ''' ProviderNameNew, and each of them is set independently of this flag.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChangeProvider As Boolean
        Get
            Return Me._ChangeProvider
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("ChangeProvider")
            Me._ChangeProvider = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChangeProvider")
        End Set
    End Property
    Private _ChangeProvider As Boolean

    ''' <summary>
    ''' ProviderName and ProviderNameNew are separate strings, so a row can hold both a current and
    ''' a new provider name, and either may be Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderName As String
        Get
            Return Me._ProviderName
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ProviderName")
            Me._ProviderName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ProviderName")
        End Set
    End Property
    Private _ProviderName As String

    ''' <summary>
    ''' StopDate is a third nullable date alongside StartDate and EndDate, and Nothing is written to
    ''' the database as null.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StopDate As Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderNameNew As String
        Get
            Return Me._ProviderNameNew
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ProviderNameNew")
            Me._ProviderNameNew = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ProviderNameNew")
        End Set
    End Property
    Private _ProviderNameNew As String

    ''' <summary>
    ''' RateChanged, ProviderChanged, AgeChanged, HoursChanged, ChangedPaymentLimits and
    ''' ChangeRequested are plain non-nullable flags with no companion columns in this class.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property RateChanged As Boolean
        Get
            Return Me._RateChanged
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("RateChanged")
            Me._RateChanged = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RateChanged")
        End Set
    End Property
    Private _RateChanged As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProviderChanged As Boolean
        Get
            Return Me._ProviderChanged
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("ProviderChanged")
            Me._ProviderChanged = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderChanged")
        End Set
    End Property
    Private _ProviderChanged As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AgeChanged As Boolean
        Get
            Return Me._AgeChanged
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("AgeChanged")
            Me._AgeChanged = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AgeChanged")
        End Set
    End Property
    Private _AgeChanged As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property HoursChanged As Boolean
        Get
            Return Me._HoursChanged
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("HoursChanged")
            Me._HoursChanged = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HoursChanged")
        End Set
    End Property
    Private _HoursChanged As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChangedPaymentLimits As Boolean
        Get
            Return Me._ChangedPaymentLimits
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("ChangedPaymentLimits")
            Me._ChangedPaymentLimits = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChangedPaymentLimits")
        End Set
    End Property
    Private _ChangedPaymentLimits As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChangeRequested As Boolean
        Get
            Return Me._ChangeRequested
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("ChangeRequested")
            Me._ChangeRequested = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChangeRequested")
        End Set
    End Property
    Private _ChangeRequested As Boolean

    ''' <summary>
    ''' Other pairs with the nullable OtherDescription text below, and neither property checks the
    ''' other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Other As Boolean
        Get
            Return Me._Other
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Other")
            Me._Other = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Other")
        End Set
    End Property
    Private _Other As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property OtherDescription As String
        Get
            Return Me._OtherDescription
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("OtherDescription")
            ' Nothing and an empty string are stored differently: Nothing as a database null and
            ' the empty string as an empty value.
            Me._OtherDescription = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("OtherDescription")
        End Set
    End Property
    Private _OtherDescription As String

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' Only DataContractSerializer writes the parent, because XmlIgnore and SoapIgnore drop it from
    ''' XML and SOAP output. A round trip through either of those formats therefore loses the link.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST115_tlnkFamilyNOA", "tlnkFamilyNOA")>
    Public Property FamilyNOA As FamilyNOA
        Get
            ' The association name is the attribute's namespace and name joined by a dot, and the
            ' role tlnkFamilyNOA names the parent end. The same two strings appear in all four
            ' accessors and must be changed together. The getter returns Nothing when the
            ' reference holds no parent.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST115_tlnkFamilyNOA", "tlnkFamilyNOA").Value
        End Get
        Set(value As FamilyNOA)
            ' This setter writes to the same EntityReference that FamilyNOAReference returns, so
            ' the two properties agree. Assigning Nothing removes the link to the parent.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST115_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) hides the raw reference from designers and property grids. It is still a
    ''' data member, so the link survives a DataContract round trip.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property FamilyNOAReference As EntityReference(Of FamilyNOA)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST115_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set(value As EntityReference(Of FamilyNOA))
            ' A Nothing value is skipped, so the reference cannot be cleared this way. A non-null
            ' value is passed to InitializeRelatedReference, which binds that reference object to
            ' this entity under the named relationship and role.
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST115_tlnkFamilyNOA", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property

#End Region
End Class
