' Maps one FamilyNOA row of the CAREData entity model onto an Entity Framework EntityObject and
' derives a single text label from its flags. Scalar values live in private backing fields behind
' properties whose setters wrap each write in ReportPropertyChanging and ReportPropertyChanged, so
' a tracking context and any bound listener see the edit. Related rows are not held here; each
' navigation property asks the inherited RelationshipManager for an EntityReference or
' EntityCollection by association name and role name. CreateFamilyNOA fills every non-nullable
' column, and Action checks thirteen Boolean flags in a fixed priority. Option Strict Off lets
' implicit narrowing conversions compile in this file.
Option Strict Off

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Serializable allows binary serialization of the entity together with its inherited relationship
''' state. EdmEntityTypeAttribute ties the class to the entity type named FamilyNOA in the CAREData
''' namespace, so both strings must match the model or Entity Framework cannot map the class.
''' DataContract with IsReference:=True makes the data contract serializer write an object once and
''' refer to it afterwards, which lets graphs that reach the same entity twice serialize without
''' repeating or looping.
''' </summary>
<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA")> _
<DataContractAttribute(IsReference:=True)> _
Public Class FamilyNOA
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
#Region "Factory Method"

    '''<summary>
    ''' Create a new FamilyNOA object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyID">Initial value of the FamilyID property.</param>
    '''<param name="nOADate">Initial value of the NOADate property.</param>
    '''<param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    '''<param name="familyNOATypeID">Initial value of the FamilyNOATypeID property.</param>
    '''<param name="printAddress">Initial value of the PrintAddress property.</param>
    '''<param name="initialApproval">Initial value of the InitialApproval property.</param>
    '''<param name="denied">Initial value of the Denied property.</param>
    '''<param name="change">Initial value of the Change property.</param>
    '''<param name="recertification">Initial value of the Recertification property.</param>
    '''<param name="determination">Initial value of the Determination property.</param>
    '''<param name="terminated">Initial value of the Terminated property.</param>
    '''<param name="paymentChange">Initial value of the PaymentChange property.</param>
    '''<param name="delinquentFee">Initial value of the DelinquentFee property.</param>
    '''<param name="referral">Initial value of the Referral property.</param>
    '''<param name="ineligibility">Initial value of the Ineligibility property.</param>
    '''<param name="typeOfChangeHours">Initial value of the TypeOfChangeHours property.</param>
    '''<param name="typeOfChangeRate">Initial value of the TypeOfChangeRate property.</param>
    '''<param name="typeOfChangeLeaveOfAbsence">Initial value of the TypeOfChangeLeaveOfAbsence property.</param>
    '''<param name="typeOfChangeOther">Initial value of the TypeOfChangeOther property.</param>
    '''<param name="given">Initial value of the Given property.</param>
    '''<param name="certifiedMail">Initial value of the CertifiedMail property.</param>
    '''<param name="mailed">Initial value of the Mailed property.</param>
    '''<param name="otherDistribution">Initial value of the OtherDistribution property.</param>
    '''<param name="otherChildCareReceipts">Initial value of the OtherChildCareReceipts property.</param>
    '''<param name="title5">Initial value of the Title5 property.</param>
    '''<param name="title22">Initial value of the Title22 property.</param>
    '''<param name="educationCode">Initial value of the EducationCode property.</param>
    '''<param name="boardPolicy">Initial value of the BoardPolicy property.</param>
    '''<param name="fundingTerms">Initial value of the FundingTerms property.</param>
    '''<param name="otherJustification">Initial value of the OtherJustification property.</param>
    '''<param name="printed">Initial value of the Printed property.</param>
    '''<param name="reqRcpt">Initial value of the ReqRcpt property.</param>
    '''<param name="reqChange">Initial value of the ReqChange property.</param>
    '''<param name="checklist">Initial value of the Checklist property.</param>
    '''<param name="spanish">Initial value of the Spanish property.</param>
    '''<param name="excludePrivateScheduleHours">Initial value of the ExcludePrivateScheduleHours property.</param>
    Public Shared Function CreateFamilyNOA(id As Integer, familyID As Integer, nOADate As Date, effectiveDate As Date, familyNOATypeID As Integer, printAddress As Byte, initialApproval As Boolean, denied As Boolean, change As Boolean, recertification As Boolean, determination As Boolean, terminated As Boolean, paymentChange As Boolean, delinquentFee As Boolean, referral As Boolean, ineligibility As Boolean, typeOfChangeHours As Boolean, typeOfChangeRate As Boolean, typeOfChangeLeaveOfAbsence As Boolean, typeOfChangeOther As Boolean, given As Boolean, certifiedMail As Boolean, mailed As Boolean, otherDistribution As Boolean, otherChildCareReceipts As Boolean, title5 As Boolean, title22 As Boolean, educationCode As Boolean, boardPolicy As Boolean, fundingTerms As Boolean, otherJustification As Boolean, printed As Boolean, reqRcpt As Boolean, reqChange As Boolean, checklist As Boolean, spanish As Boolean, excludePrivateScheduleHours As Boolean) As FamilyNOA
        ' Every property marked IsNullable:=False gets a parameter here, and no nullable property
        ' does, so AppealDate, the text fields, the optional dates and the audit IDs start as
        ' Nothing. Each assignment runs through the public setter, so change notifications fire on
        ' the new, detached object. ID is the exception when the argument is 0: the field already
        ' holds 0, so its setter skips the notification pair.
        Dim newFamilyNOA As New FamilyNOA() With {.ID = id, .FamilyID = familyID, .NOADate = nOADate, .EffectiveDate = effectiveDate, .FamilyNOATypeID = familyNOATypeID, .PrintAddress = printAddress, .InitialApproval = initialApproval, .Denied = denied, .Change = change, .Recertification = recertification, .Determination = determination, .Terminated = terminated, .PaymentChange = paymentChange, .DelinquentFee = delinquentFee, .Referral = referral, .Ineligibility = ineligibility, .TypeOfChangeHours = typeOfChangeHours, .TypeOfChangeRate = typeOfChangeRate, .TypeOfChangeLeaveOfAbsence = typeOfChangeLeaveOfAbsence, .TypeOfChangeOther = typeOfChangeOther, .Given = given, .CertifiedMail = certifiedMail, .Mailed = mailed, .OtherDistribution = otherDistribution, .OtherChildCareReceipts = otherChildCareReceipts, .Title5 = title5, .Title22 = title22, .EducationCode = educationCode, .BoardPolicy = boardPolicy, .FundingTerms = fundingTerms, .OtherJustification = otherJustification, .Printed = printed, .ReqRcpt = reqRcpt, .ReqChange = reqChange, .Checklist = checklist, .Spanish = spanish, .ExcludePrivateScheduleHours = excludePrivateScheduleHours}
        ' The object is not attached to any context; a caller must add it to an ObjectContext
        ' before saving, otherwise no insert is produced.
        Return newFamilyNOA
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' EntityKeyProperty:=True makes ID the entity key, the value the ObjectStateManager uses to
    ''' tell one FamilyNOA apart from another; two attached instances with the same ID in one
    ''' context conflict.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            ' Returns the backing field directly; no database read happens here, so the value is
            ' whatever was last materialized or assigned.
            Return Me._ID
        End Get
        Set(value As Integer)
            ' Only the ID setter compares before writing. Changing the key of an attached entity
            ' that is not in the Added state makes Entity Framework throw on
            ' ReportPropertyChanging, so skipping equal values lets code reassign the same ID, for
            ' example during deserialization, without tripping that check.
            If Me._ID <> value Then
                ' Raised before the field changes so the state manager can capture the original
                ' value and the PropertyChanging event carries the old state. The string has to
                ' match the mapped property name exactly, because the tracker looks the member up
                ' by that name.
                Me.ReportPropertyChanging("ID")
                ' For an Integer, SetValidValue hands the value back unchanged; it exists to share
                ' one validation path with the nullable and string overloads.
                Me._ID = StructuralObject.SetValidValue(value)
                ' Must come after ReportPropertyChanging for the same name; together they mark the
                ' property modified on an attached entity and raise PropertyChanged for listeners.
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Defaults to 0 until a setter or materialization assigns it, which is why the guarded setter
    ''' above is a no-op for CreateFamilyNOA(0, ...).
    ''' </summary>
    Private _ID As Integer

    ''' <summary>
    ''' FamilyID is a plain scalar; the Family navigation property further down is a separate
    ''' member, and nothing in this class copies one into the other when either is set.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property FamilyID() As Integer
        Get
            Return Me._FamilyID
        End Get
        Set(value As Integer)
            ' Unlike ID, this setter notifies on every call, even when the value is unchanged, so
            ' assigning the same FamilyID still raises both events and marks the property modified
            ' on an attached entity.
            Me.ReportPropertyChanging("FamilyID")
            Me._FamilyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
        End Set
    End Property
    ''' <summary>
    ''' Holds 0 until assigned; CreateFamilyNOA requires a value for it because the column is not
    ''' nullable.
    ''' </summary>
    Private _FamilyID As Integer

    ''' <summary>
    ''' A non-nullable Date, so it cannot hold Nothing; an unset value is Date.MinValue rather than
    ''' null.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property NOADate() As Date
        Get
            Return Me._NOADate
        End Get
        Set(value As Date)
            Me.ReportPropertyChanging("NOADate")
            Me._NOADate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NOADate")
        End Set
    End Property
    ''' <summary>
    ''' Starts as Date.MinValue (January 1 of year 1) on an object built with New rather than
    ''' CreateFamilyNOA.
    ''' </summary>
    Private _NOADate As Date

    ''' <summary>
    ''' Also required by CreateFamilyNOA; it is independent of the other effective-date columns
    ''' below, none of which is derived from it here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property EffectiveDate() As Date
        Get
            Return Me._EffectiveDate
        End Get
        Set(value As Date)
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date

    ''' <summary>
    ''' Nullable column, so Nothing means no value and is passed through to the store as null;
    ''' CreateFamilyNOA leaves it unset.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AppealDate() As System.Nullable(Of Date)
        Get
            Return Me._AppealDate
        End Get
        Set(value As System.Nullable(Of Date))
            Me.ReportPropertyChanging("AppealDate")
            ' The Nullable(Of Date) overload of SetValidValue accepts Nothing as well as a date,
            ' so clearing the field is allowed.
            Me._AppealDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AppealDate")
        End Set
    End Property
    Private _AppealDate As System.Nullable(Of Date)

    ''' <summary>
    ''' First of three nullable free-text columns; none of them is read anywhere in this class,
    ''' including by Action.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property NOAText() As String
        Get
            Return Me._NOAText
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("NOAText")
            ' The True argument is the isNullable flag; it lets Nothing through, whereas passing
            ' False would make SetValidValue throw a ConstraintException on a null string. Empty
            ' strings are stored as they are.
            Me._NOAText = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("NOAText")
        End Set
    End Property
    Private _NOAText As String

    ''' <summary>
    ''' Same nullable string handling as NOAText; the two are stored and tracked independently.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property NOAText2() As String
        Get
            Return Me._NOAText2
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("NOAText2")
            Me._NOAText2 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("NOAText2")
        End Set
    End Property
    Private _NOAText2 As String

    ''' <summary>
    ''' Same nullable string handling as NOAText and NOAText2.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property NOAText3() As String
        Get
            Return Me._NOAText3
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("NOAText3")
            Me._NOAText3 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("NOAText3")
        End Set
    End Property
    Private _NOAText3 As String

    ''' <summary>
    ''' Stored text only; the Action property below does not read it and builds its label from the
    ''' Boolean flags instead.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property ActionJustification() As String
        Get
            Return Me._ActionJustification
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ActionJustification")
            Me._ActionJustification = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ActionJustification")
        End Set
    End Property
    Private _ActionJustification As String

    ''' <summary>
    ''' Required integer column that sits beside the FamilyNOAType navigation property; setting this
    ''' value does not update that reference in this code, and setting the reference does not write
    ''' this field here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property FamilyNOATypeID() As Integer
        Get
            Return Me._FamilyNOATypeID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("FamilyNOATypeID")
            Me._FamilyNOATypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyNOATypeID")
        End Set
    End Property
    Private _FamilyNOATypeID As Integer

    ''' <summary>
    ''' A Byte holds 0 through 255. With Option Strict Off an Integer can be assigned without a
    ''' cast, but the implicit conversion still checks range, so assigning 300 throws an
    ''' OverflowException before the setter runs.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property PrintAddress() As Byte
        Get
            Return Me._PrintAddress
        End Get
        Set(value As Byte)
            ' Notifies unconditionally like the other non-key setters, so writing the current
            ' value still flags the column as modified on an attached entity.
            Me.ReportPropertyChanging("PrintAddress")
            Me._PrintAddress = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PrintAddress")
        End Set
    End Property
    Private _PrintAddress As Byte

    ''' <summary>
    ''' One of the thirteen flags Action inspects; it is seventh in priority, so Change, Checklist,
    ''' DelinquentFee, Referral, Denied or Determination being True hides it from the label.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property InitialApproval() As Boolean
        Get
            Return Me._InitialApproval
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("InitialApproval")
            Me._InitialApproval = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InitialApproval")
        End Set
    End Property
    Private _InitialApproval As Boolean

    ''' <summary>
    ''' Fifth in Action's priority: it yields "Denied" only when Change, Checklist, DelinquentFee
    ''' and Referral are all False.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Denied() As Boolean
        Get
            Return Me._Denied
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Denied")
            Me._Denied = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Denied")
        End Set
    End Property
    Private _Denied As Boolean

    ''' <summary>
    ''' Highest priority in Action: whenever this is True the label is "Change" regardless of every
    ''' other flag, for example Change and Terminated both True still give "Change".
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Change() As Boolean
        Get
            Return Me._Change
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Change")
            Me._Change = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Change")
        End Set
    End Property
    Private _Change As Boolean

    ''' <summary>
    ''' Tenth in Action's order, after PaymentChange and before ReqChange.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Recertification() As Boolean
        Get
            Return Me._Recertification
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Recertification")
            Me._Recertification = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Recertification")
        End Set
    End Property
    Private _Recertification As Boolean

    ''' <summary>
    ''' Sixth in Action's order, checked right after Denied.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Determination() As Boolean
        Get
            Return Me._Determination
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Determination")
            Me._Determination = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Determination")
        End Set
    End Property
    Private _Determination As Boolean

    ''' <summary>
    ''' Lowest-priority flag in Action: "Terminated" is returned only when all twelve flags checked
    ''' before it are False.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Terminated() As Boolean
        Get
            Return Me._Terminated
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Terminated")
            Me._Terminated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Terminated")
        End Set
    End Property
    Private _Terminated As Boolean

    ''' <summary>
    ''' Ninth in Action's order; the label text is "Payment Change" with a space, not the property
    ''' name.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property PaymentChange() As Boolean
        Get
            Return Me._PaymentChange
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("PaymentChange")
            Me._PaymentChange = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PaymentChange")
        End Set
    End Property
    Private _PaymentChange As Boolean

    ''' <summary>
    ''' Third in Action's order; the label is "Delinquent Fee".
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property DelinquentFee() As Boolean
        Get
            Return Me._DelinquentFee
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("DelinquentFee")
            Me._DelinquentFee = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DelinquentFee")
        End Set
    End Property
    Private _DelinquentFee As Boolean

    ''' <summary>
    ''' Fourth in Action's order, checked after DelinquentFee and before Denied.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Referral() As Boolean
        Get
            Return Me._Referral
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Referral")
            Me._Referral = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Referral")
        End Set
    End Property
    Private _Referral As Boolean

    ''' <summary>
    ''' Eighth in Action's order, right after InitialApproval.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Ineligibility() As Boolean
        Get
            Return Me._Ineligibility
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Ineligibility")
            Me._Ineligibility = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Ineligibility")
        End Set
    End Property
    Private _Ineligibility As Boolean

    ''' <summary>
    ''' The four TypeOfChange flags are not read by Action, so setting them alone leaves the label
    ''' empty.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property TypeOfChangeHours() As Boolean
        Get
            Return Me._TypeOfChangeHours
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("TypeOfChangeHours")
            Me._TypeOfChangeHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TypeOfChangeHours")
        End Set
    End Property
    Private _TypeOfChangeHours As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property TypeOfChangeRate() As Boolean
        Get
            Return Me._TypeOfChangeRate
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("TypeOfChangeRate")
            Me._TypeOfChangeRate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TypeOfChangeRate")
        End Set
    End Property
    Private _TypeOfChangeRate As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property TypeOfChangeLeaveOfAbsence() As Boolean
        Get
            Return Me._TypeOfChangeLeaveOfAbsence
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("TypeOfChangeLeaveOfAbsence")
            Me._TypeOfChangeLeaveOfAbsence = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TypeOfChangeLeaveOfAbsence")
        End Set
    End Property
    Private _TypeOfChangeLeaveOfAbsence As Boolean

    ''' <summary>
    ''' Stored beside TypeOfChangeOtherDescription, but no code here requires the description when
    ''' this flag is True or clears it when the flag is False.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property TypeOfChangeOther() As Boolean
        Get
            Return Me._TypeOfChangeOther
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("TypeOfChangeOther")
            Me._TypeOfChangeOther = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TypeOfChangeOther")
        End Set
    End Property
    Private _TypeOfChangeOther As Boolean

    ''' <summary>
    ''' Nullable text; Nothing is accepted because SetValidValue is called with isNullable True.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property TypeOfChangeOtherDescription() As String
        Get
            Return Me._TypeOfChangeOtherDescription
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("TypeOfChangeOtherDescription")
            Me._TypeOfChangeOtherDescription = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("TypeOfChangeOtherDescription")
        End Set
    End Property
    Private _TypeOfChangeOtherDescription As String

    ''' <summary>
    ''' Required Boolean with its own nullable GiveDate column; the two are not kept consistent by
    ''' this class, so Given can be True while GiveDate is Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Given() As Boolean
        Get
            Return Me._Given
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Given")
            Me._Given = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Given")
        End Set
    End Property
    Private _Given As Boolean

    ''' <summary>
    ''' Nullable date; CreateFamilyNOA does not set it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property GiveDate() As System.Nullable(Of Date)
        Get
            Return Me._GiveDate
        End Get
        Set(value As System.Nullable(Of Date))
            Me.ReportPropertyChanging("GiveDate")
            Me._GiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("GiveDate")
        End Set
    End Property
    Private _GiveDate As System.Nullable(Of Date)

    ''' <summary>
    ''' CertifiedMail, Mailed and OtherDistribution are separate Booleans, so any combination of
    ''' them can be True at once; nothing here makes them exclusive.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property CertifiedMail() As Boolean
        Get
            Return Me._CertifiedMail
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("CertifiedMail")
            Me._CertifiedMail = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CertifiedMail")
        End Set
    End Property
    Private _CertifiedMail As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Mailed() As Boolean
        Get
            Return Me._Mailed
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Mailed")
            Me._Mailed = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Mailed")
        End Set
    End Property
    Private _Mailed As Boolean

    ''' <summary>
    ''' Required flag whose free-text companion OtherDistributionDesc is nullable and optional.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property OtherDistribution() As Boolean
        Get
            Return Me._OtherDistribution
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("OtherDistribution")
            Me._OtherDistribution = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OtherDistribution")
        End Set
    End Property
    Private _OtherDistribution As Boolean

    ''' <summary>
    ''' Nullable text; the setter does not check it against OtherDistribution.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property OtherDistributionDesc() As String
        Get
            Return Me._OtherDistributionDesc
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("OtherDistributionDesc")
            Me._OtherDistributionDesc = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("OtherDistributionDesc")
        End Set
    End Property
    Private _OtherDistributionDesc As String

    ''' <summary>
    ''' Nullable text with no format checking here; any string, including an empty one, is stored as
    ''' given.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property TrackingNumber() As String
        Get
            Return Me._TrackingNumber
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("TrackingNumber")
            Me._TrackingNumber = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("TrackingNumber")
        End Set
    End Property
    Private _TrackingNumber As String

    ''' <summary>
    ''' Nullable(Of Byte), so it can be Nothing or 0 through 255; Nothing and 0 are distinct values,
    ''' and an out-of-range Integer assignment throws an OverflowException during conversion.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property PaymentRequest() As System.Nullable(Of Byte)
        Get
            Return Me._PaymentRequest
        End Get
        Set(value As System.Nullable(Of Byte))
            Me.ReportPropertyChanging("PaymentRequest")
            Me._PaymentRequest = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PaymentRequest")
        End Set
    End Property
    Private _PaymentRequest As System.Nullable(Of Byte)

    ''' <summary>
    ''' Required Boolean that CreateFamilyNOA sets; Action does not consider it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property OtherChildCareReceipts() As Boolean
        Get
            Return Me._OtherChildCareReceipts
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("OtherChildCareReceipts")
            Me._OtherChildCareReceipts = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OtherChildCareReceipts")
        End Set
    End Property
    Private _OtherChildCareReceipts As Boolean

    ''' <summary>
    ''' The five effective-date columns from here on are nullable and independent of the required
    ''' EffectiveDate; none of them is filled or validated by this class.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property EligibilityEffectiveDate() As System.Nullable(Of Date)
        Get
            Return Me._EligibilityEffectiveDate
        End Get
        Set(value As System.Nullable(Of Date))
            Me.ReportPropertyChanging("EligibilityEffectiveDate")
            Me._EligibilityEffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EligibilityEffectiveDate")
        End Set
    End Property
    Private _EligibilityEffectiveDate As System.Nullable(Of Date)

    ''' <summary>
    ''' Nullable; Nothing means no value is recorded.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property NeedEffectiveDate() As System.Nullable(Of Date)
        Get
            Return Me._NeedEffectiveDate
        End Get
        Set(value As System.Nullable(Of Date))
            Me.ReportPropertyChanging("NeedEffectiveDate")
            Me._NeedEffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NeedEffectiveDate")
        End Set
    End Property
    Private _NeedEffectiveDate As System.Nullable(Of Date)

    ''' <summary>
    ''' Nullable; Nothing means no value is recorded.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FamFeesEffectiveDate() As System.Nullable(Of Date)
        Get
            Return Me._FamFeesEffectiveDate
        End Get
        Set(value As System.Nullable(Of Date))
            Me.ReportPropertyChanging("FamFeesEffectiveDate")
            Me._FamFeesEffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamFeesEffectiveDate")
        End Set
    End Property
    Private _FamFeesEffectiveDate As System.Nullable(Of Date)

    ''' <summary>
    ''' Nullable; HoursText below is a separate string and is not derived from this date.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property HoursEffectiveDate() As System.Nullable(Of Date)
        Get
            Return Me._HoursEffectiveDate
        End Get
        Set(value As System.Nullable(Of Date))
            Me.ReportPropertyChanging("HoursEffectiveDate")
            Me._HoursEffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HoursEffectiveDate")
        End Set
    End Property
    Private _HoursEffectiveDate As System.Nullable(Of Date)

    ''' <summary>
    ''' Nullable; Nothing means no value is recorded.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property OtherEffectiveDate() As System.Nullable(Of Date)
        Get
            Return Me._OtherEffectiveDate
        End Get
        Set(value As System.Nullable(Of Date))
            Me.ReportPropertyChanging("OtherEffectiveDate")
            Me._OtherEffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OtherEffectiveDate")
        End Set
    End Property
    Private _OtherEffectiveDate As System.Nullable(Of Date)

    ''' <summary>
    ''' Title5, Title22, EducationCode, BoardPolicy, FundingTerms and OtherJustification are
    ''' independent required Booleans; several can be True together and none of them affects Action.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Title5() As Boolean
        Get
            Return Me._Title5
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Title5")
            Me._Title5 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Title5")
        End Set
    End Property
    Private _Title5 As Boolean

    ''' <summary>
    ''' Independent of Title5; both can be True.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Title22() As Boolean
        Get
            Return Me._Title22
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Title22")
            Me._Title22 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Title22")
        End Set
    End Property
    Private _Title22 As Boolean

    ''' <summary>
    ''' Required Boolean set by CreateFamilyNOA.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property EducationCode() As Boolean
        Get
            Return Me._EducationCode
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("EducationCode")
            Me._EducationCode = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EducationCode")
        End Set
    End Property
    Private _EducationCode As Boolean

    ''' <summary>
    ''' Required Boolean set by CreateFamilyNOA.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property BoardPolicy() As Boolean
        Get
            Return Me._BoardPolicy
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("BoardPolicy")
            Me._BoardPolicy = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("BoardPolicy")
        End Set
    End Property
    Private _BoardPolicy As Boolean

    ''' <summary>
    ''' Required Boolean set by CreateFamilyNOA.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property FundingTerms() As Boolean
        Get
            Return Me._FundingTerms
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("FundingTerms")
            Me._FundingTerms = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FundingTerms")
        End Set
    End Property
    Private _FundingTerms As Boolean

    ''' <summary>
    ''' Paired by name with the nullable OtherText column, but nothing here requires OtherText when
    ''' this is True.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property OtherJustification() As Boolean
        Get
            Return Me._OtherJustification
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("OtherJustification")
            Me._OtherJustification = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OtherJustification")
        End Set
    End Property
    Private _OtherJustification As Boolean

    ''' <summary>
    ''' Nullable text; the setter accepts Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property OtherText() As String
        Get
            Return Me._OtherText
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("OtherText")
            Me._OtherText = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("OtherText")
        End Set
    End Property
    Private _OtherText As String

    ''' <summary>
    ''' Nullable text; it is stored independently of the hours-related flags and dates.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property HoursText() As String
        Get
            Return Me._HoursText
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("HoursText")
            Me._HoursText = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("HoursText")
        End Set
    End Property
    Private _HoursText As String

    ''' <summary>
    ''' Required Boolean; the class does not set it itself, so whatever prints the record has to
    ''' assign it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Printed() As Boolean
        Get
            Return Me._Printed
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Printed")
            Me._Printed = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Printed")
        End Set
    End Property
    Private _Printed As Boolean

    ''' <summary>
    ''' Nullable integer beside the Specialist navigation property; Nothing here and a loaded
    ''' Specialist reference can coexist, because this class does not sync the two.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property SpecialistID() As System.Nullable(Of Integer)
        Get
            Return Me._SpecialistID
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Notifies even when the value is unchanged, like the other non-key setters.
            Me.ReportPropertyChanging("SpecialistID")
            Me._SpecialistID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SpecialistID")
        End Set
    End Property
    Private _SpecialistID As System.Nullable(Of Integer)

    ''' <summary>
    ''' EntryUserID, EntryDate, UpdateUserID and UpdateDate are all nullable and none is set by this
    ''' class or by CreateFamilyNOA, so callers must fill them if they are to hold values.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property EntryUserID() As System.Nullable(Of Integer)
        Get
            Return Me._EntryUserID
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.ReportPropertyChanging("EntryUserID")
            Me._EntryUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Nullable; left as Nothing unless assigned.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property EntryDate() As System.Nullable(Of Date)
        Get
            Return Me._EntryDate
        End Get
        Set(value As System.Nullable(Of Date))
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As System.Nullable(Of Date)

    ''' <summary>
    ''' Nullable; left as Nothing unless assigned.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property UpdateUserID() As System.Nullable(Of Integer)
        Get
            Return Me._UpdateUserID
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.ReportPropertyChanging("UpdateUserID")
            Me._UpdateUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Nullable; left as Nothing unless assigned.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property UpdateDate() As System.Nullable(Of Date)
        Get
            Return Me._UpdateDate
        End Get
        Set(value As System.Nullable(Of Date))
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As System.Nullable(Of Date)

    ''' <summary>
    ''' Twelfth in Action's order; the label text is "Request Receipt".
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ReqRcpt() As Boolean
        Get
            Return Me._ReqRcpt
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("ReqRcpt")
            Me._ReqRcpt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ReqRcpt")
        End Set
    End Property
    Private _ReqRcpt As Boolean

    ''' <summary>
    ''' Eleventh in Action's order; the label text is "Request Change".
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ReqChange() As Boolean
        Get
            Return Me._ReqChange
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("ReqChange")
            Me._ReqChange = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ReqChange")
        End Set
    End Property
    Private _ReqChange As Boolean

    ''' <summary>
    ''' Second in Action's priority despite being declared near the end: only Change outranks it, so
    ''' Checklist and Denied both True give "Checklist".
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Checklist() As Boolean
        Get
            Return Me._Checklist
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Checklist")
            Me._Checklist = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Checklist")
        End Set
    End Property
    Private _Checklist As Boolean

    ''' <summary>
    ''' A Boolean stored separately from the nullable DocumentLanguageID below; this class does not
    ''' derive either from the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Spanish() As Boolean
        Get
            Return Me._Spanish
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Spanish")
            Me._Spanish = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Spanish")
        End Set
    End Property
    Private _Spanish As Boolean

    ''' <summary>
    ''' Required Boolean set by CreateFamilyNOA; nothing in this class reads it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ExcludePrivateScheduleHours() As Boolean
        Get
            Return Me._ExcludePrivateScheduleHours
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("ExcludePrivateScheduleHours")
            Me._ExcludePrivateScheduleHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ExcludePrivateScheduleHours")
        End Set
    End Property
    Private _ExcludePrivateScheduleHours As Boolean

    ''' <summary>
    ''' Nullable integer; CreateFamilyNOA leaves it Nothing, and no navigation property for it is
    ''' declared here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property DocumentLanguageID() As System.Nullable(Of Integer)
        Get
            Return Me._DocumentLanguageID
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.ReportPropertyChanging("DocumentLanguageID")
            Me._DocumentLanguageID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DocumentLanguageID")
        End Set
    End Property
    Private _DocumentLanguageID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Nullable date; it is independent of EffectiveDate and the other effective dates.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property ServiceStartDate() As System.Nullable(Of Date)
        Get
            Return Me._ServiceStartDate
        End Get
        Set(value As System.Nullable(Of Date))
            Me.ReportPropertyChanging("ServiceStartDate")
            Me._ServiceStartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ServiceStartDate")
        End Set
    End Property
    Private _ServiceStartDate As System.Nullable(Of Date)

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the XML and SOAP serializers from following this reference,
    ''' while DataMember still lets the data contract serializer include it. The association and
    ''' role strings must match the CAREData model, and a mismatch appears only when the property is
    ''' first used.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_tblFamily", "Family")> _
    Public Property Family() As Family
        Get
            ' Value is Nothing when no Family is related and also when the related Family has not
            ' been loaded yet, unless the context loads it on demand; FamilyReference.Load can
            ' fetch it explicitly.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyNOA_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            ' Assigning a Family relates the two entities through the relationship manager;
            ' assigning Nothing removes the relationship instead of deleting either entity.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyNOA_tblFamily", "Family").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) hides the raw reference from designers and property grids, and the getter
    ''' exposes the EntityReference so callers can call Load or inspect IsLoaded.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            ' Returns the same EntityReference object that the Family property reads through, so
            ' changes made via either one are visible to the other.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyNOA_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            ' A Nothing value is ignored, so a serializer that supplies no reference leaves the
            ' current relationship state untouched.
            If value IsNot Nothing Then
                ' InitializeRelatedReference adopts a reference built outside this entity, such as
                ' one produced by deserialization; Entity Framework rejects it when the entity is
                ' already attached to a context, so this path suits detached objects.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tlnkFamilyNOA_tblFamily", "Family", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the same XML and SOAP exclusion as Family; the association string ends in
    ''' tlkpSpecialist, so search for that text when tracing the mapping.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_tlkpSpecialist", "Specialist")> _
    Public Property Specialist() As Specialist
        Get
            ' Nothing when no Specialist is related or when it has not been loaded; it does not
            ' fall back to SpecialistID.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tlnkFamilyNOA_tlkpSpecialist", "Specialist").Value
        End Get
        Set(value As Specialist)
            ' Assigning Nothing drops the relationship; the SpecialistID scalar is not changed by
            ' this setter.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tlnkFamilyNOA_tlkpSpecialist", "Specialist").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from designers; gives access to Load and IsLoaded for the Specialist link.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property SpecialistReference() As EntityReference(Of Specialist)
        Get
            ' Same reference object the Specialist property reads through.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tlnkFamilyNOA_tlkpSpecialist", "Specialist")
        End Get
        Set(value As EntityReference(Of Specialist))
            ' Nothing is ignored, as with the other reference setters.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Specialist)("CAREData.FK_tlnkFamilyNOA_tlkpSpecialist", "Specialist", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A collection, so one notice can own any number of FamilyNOA_TALREVAN_ST106_Denied rows.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST106_Denied")> _
    Public Property FamilyNOA_TALREVAN_ST106_Denied() As EntityCollection(Of FamilyNOA_TALREVAN_ST106_Denied)
        Get
            ' GetRelatedCollection creates the EntityCollection on first use, so the getter
            ' returns an empty collection rather than Nothing when no rows are related; add and
            ' remove through it instead of replacing it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOA_TALREVAN_ST106_Denied)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST106_Denied")
        End Get
        Set(value As EntityCollection(Of FamilyNOA_TALREVAN_ST106_Denied))
            ' Only a non-Nothing collection is adopted, so deserializing a missing member leaves
            ' the existing collection in place.
            If value IsNot Nothing Then
                ' InitializeRelatedCollection attaches an externally built collection, typically
                ' one produced by deserialization, to this entity under the given role.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOA_TALREVAN_ST106_Denied)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST106_Denied", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST106_InitialApproval_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST106_InitialApproval")> _
    Public Property FamilyNOA_TALREVAN_ST106_InitialApproval() As EntityCollection(Of FamilyNOA_TALREVAN_ST106_InitialApproval)
        Get
            ' Returns an empty collection when nothing is related; whether its items are loaded
            ' depends on the context, and Load can be called on the collection to fetch them.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOA_TALREVAN_ST106_InitialApproval)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST106_InitialApproval_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST106_InitialApproval")
        End Get
        Set(value As EntityCollection(Of FamilyNOA_TALREVAN_ST106_InitialApproval))
            ' Nothing is ignored so the current collection stays in effect.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOA_TALREVAN_ST106_InitialApproval)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST106_InitialApproval_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST106_InitialApproval", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A collection, while the TALREVAN ST110 to ST115 links below are single references. The
    ''' property name lacks the DALLAFEN part of its element type FamilyNOA_DALLAFEN_TALREVAN_ST109. The
    ''' role string follows the property name, so renaming the class leaves the role untouched.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST109_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST109")> _
    Public Property FamilyNOA_TALREVAN_ST109() As EntityCollection(Of FamilyNOA_DALLAFEN_TALREVAN_ST109)
        Get
            ' Although the element type name includes DALLAFEN, the relationship and role strings
            ' use the shorter TALREVAN_ST109 form, so look them up by those strings in the model.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOA_DALLAFEN_TALREVAN_ST109)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST109_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST109")
        End Get
        Set(value As EntityCollection(Of FamilyNOA_DALLAFEN_TALREVAN_ST109))
            ' Nothing is ignored, matching the other collection setters.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOA_DALLAFEN_TALREVAN_ST109)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST109_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST109", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A single reference, so at most one FamilyNOA_DALLAFEN_TALREVAN_ST110 row relates to this notice.
    ''' The getter gives Nothing when none is present.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST110_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST110")> _
    Public Property FamilyNOA_TALREVAN_ST110() As FamilyNOA_DALLAFEN_TALREVAN_ST110
        Get
            ' Unless the context loads it on demand, the related row must be loaded first, for
            ' example through FamilyNOA_TALREVAN_ST110Reference.Load, before this returns it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST110)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST110_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST110").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_TALREVAN_ST110)
            ' Assigning a row links it under this association; assigning Nothing unlinks the
            ' current one without deleting it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST110)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST110_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST110").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property FamilyNOA_TALREVAN_ST110Reference() As EntityReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST110)
        Get
            ' Same EntityReference the FamilyNOA_TALREVAN_ST110 property reads through; Load and
            ' IsLoaded live here.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST110)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST110_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST110")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST110))
            ' Nothing leaves the reference unchanged.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST110)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST110_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST110", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST111_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST111")> _
    Public Property FamilyNOA_TALREVAN_ST111() As FamilyNOA_DALLAFEN_TALREVAN_ST111
        Get
            ' Single reference, so at most one related row; the getter returns Nothing when none
            ' is related or loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST111)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST111_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST111").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_TALREVAN_ST111)
            ' Setting Nothing removes the link; setting a row replaces any previous link for this
            ' role.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST111)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST111_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST111").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property FamilyNOA_TALREVAN_ST111Reference() As EntityReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST111)
        Get
            ' Exposes the underlying EntityReference for explicit loading.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST111)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST111_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST111")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST111))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST111)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST111_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST111", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST112_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST112")> _
    Public Property FamilyNOA_TALREVAN_ST112() As FamilyNOA_DALLAFEN_TALREVAN_ST112
        Get
            ' Single reference following the same pattern as ST110 and ST111; the association
            ' string is the only thing that differs.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST112)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST112_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST112").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_TALREVAN_ST112)
            ' Assigning Nothing unlinks the row without deleting it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST112)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST112_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST112").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property FamilyNOA_TALREVAN_ST112Reference() As EntityReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST112)
        Get
            ' Underlying EntityReference for the ST112 link.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST112)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST112_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST112")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST112))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST112)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST112_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST112", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST113_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST113")> _
    Public Property FamilyNOA_TALREVAN_ST113() As FamilyNOA_DALLAFEN_TALREVAN_ST113
        Get
            ' Single reference; Nothing until a related row is loaded or assigned.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST113)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST113_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST113").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_TALREVAN_ST113)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST113)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST113_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST113").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property FamilyNOA_TALREVAN_ST113Reference() As EntityReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST113)
        Get
            ' Underlying EntityReference for the ST113 link.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST113)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST113_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST113")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST113))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST113)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST113_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST113", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST114_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST114")> _
    Public Property FamilyNOA_TALREVAN_ST114() As FamilyNOA_DALLAFEN_TALREVAN_ST114
        Get
            ' Single reference; Nothing until a related row is loaded or assigned.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST114)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST114_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST114").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_TALREVAN_ST114)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST114)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST114_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST114").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property FamilyNOA_TALREVAN_ST114Reference() As EntityReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST114)
        Get
            ' Underlying EntityReference for the ST114 link.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST114)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST114_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST114")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST114))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST114)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST114_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST114", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST115_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST115")> _
    Public Property FamilyNOA_TALREVAN_ST115() As FamilyNOA_DALLAFEN_TALREVAN_ST115
        Get
            ' Single reference; Nothing until a related row is loaded or assigned.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST115)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST115_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST115").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_TALREVAN_ST115)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST115)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST115_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST115").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property FamilyNOA_TALREVAN_ST115Reference() As EntityReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST115)
        Get
            ' Underlying EntityReference for the ST115 link.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST115)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST115_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST115")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST115))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_TALREVAN_ST115)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST115_tlnkFamilyNOA", "tlnkFamilyNOA_TALREVAN_ST115", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A collection, so any number of FamilyNOA_ELRATIA_ST106_Denied rows can belong to one notice.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_ELRATIA_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST106_Denied")> _
    Public Property FamilyNOA_ELRATIA_ST106_Denied() As EntityCollection(Of FamilyNOA_ELRATIA_ST106_Denied)
        Get
            ' Returns an empty collection when no rows are related, never Nothing.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOA_ELRATIA_ST106_Denied)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST106_Denied")
        End Get
        Set(value As EntityCollection(Of FamilyNOA_ELRATIA_ST106_Denied))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOA_ELRATIA_ST106_Denied)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST106_Denied", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_ELRATIA_ST106_InitialApproval_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST106_InitialApproval")> _
    Public Property FamilyNOA_ELRATIA_ST106_InitialApproval() As EntityCollection(Of FamilyNOA_ELRATIA_ST106_InitialApproval)
        Get
            ' ELRATIA counterpart of the TALREVAN InitialApproval collection; each association
            ' keeps its own separate set of rows.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOA_ELRATIA_ST106_InitialApproval)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST106_InitialApproval_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST106_InitialApproval")
        End Get
        Set(value As EntityCollection(Of FamilyNOA_ELRATIA_ST106_InitialApproval))
            ' Nothing is ignored so the existing collection stays attached.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOA_ELRATIA_ST106_InitialApproval)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST106_InitialApproval_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST106_InitialApproval", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A single reference, at most one related row. The element type carries DALLAFEN but the role name
    ''' does not.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_ELRATIA_ST110_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST110")> _
    Public Property FamilyNOA_ELRATIA_ST110() As FamilyNOA_DALLAFEN_ELRATIA_ST110
        Get
            ' Single reference keyed by the ELRATIA_ST110 association, separate from the
            ' TALREVAN_ST110 and Default_ST110 links, so one FamilyNOA can hold a row in each.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST110)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST110_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST110").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_ELRATIA_ST110)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST110)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST110_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST110").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property FamilyNOA_ELRATIA_ST110Reference() As EntityReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST110)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST110)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST110_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST110")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST110))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST110)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST110_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST110", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_ELRATIA_ST111_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST111")> _
    Public Property FamilyNOA_ELRATIA_ST111() As FamilyNOA_DALLAFEN_ELRATIA_ST111
        Get
            ' Single reference; this ELRATIA link and the TALREVAN ST111 link are independent of
            ' each other.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST111)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST111_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST111").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_ELRATIA_ST111)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST111)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST111_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST111").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property FamilyNOA_ELRATIA_ST111Reference() As EntityReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST111)
        Get
            ' Underlying EntityReference for the ELRATIA ST111 link.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST111)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST111_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST111")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST111))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST111)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST111_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST111", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_ELRATIA_ST113_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST113")> _
    Public Property FamilyNOA_ELRATIA_ST113() As FamilyNOA_DALLAFEN_ELRATIA_ST113
        Get
            ' Single reference; ELRATIA ST112 is declared further down, after the child
            ' collections, not between ST111 and ST113.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST113)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST113_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST113").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_ELRATIA_ST113)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST113)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST113_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST113").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property FamilyNOA_ELRATIA_ST113Reference() As EntityReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST113)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST113)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST113_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST113")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST113))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST113)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST113_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST113", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_ELRATIA_ST114_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST114")> _
    Public Property FamilyNOA_ELRATIA_ST114() As FamilyNOA_DALLAFEN_ELRATIA_ST114
        Get
            ' Single reference; Nothing until a related row is loaded or assigned.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST114)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST114_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST114").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_ELRATIA_ST114)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST114)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST114_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST114").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property FamilyNOA_ELRATIA_ST114Reference() As EntityReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST114)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST114)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST114_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST114")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST114))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST114)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST114_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST114", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_ELRATIA_ST115_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST115")> _
    Public Property FamilyNOA_ELRATIA_ST115() As FamilyNOA_DALLAFEN_ELRATIA_ST115
        Get
            ' Single reference; Nothing until a related row is loaded or assigned.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST115)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST115_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST115").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_ELRATIA_ST115)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST115)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST115_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST115").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property FamilyNOA_ELRATIA_ST115Reference() As EntityReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST115)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST115)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST115_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST115")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST115))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST115)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST115_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST115", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The role string is the singular tlnkFamilyNOAChildProvider while the property name is
    ''' plural, so search by the role string when matching this to the model.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAChildProvider_tlnkFamilyNOA", "tlnkFamilyNOAChildProvider")> _
    Public Property FamilyNOAChildProviders() As EntityCollection(Of tlnkFamilyNOAChildProvider)
        Get
            ' Returns an empty collection when no rows are related; items are added and removed
            ' through it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of tlnkFamilyNOAChildProvider)("CAREData.FK_tlnkFamilyNOAChildProvider_tlnkFamilyNOA", "tlnkFamilyNOAChildProvider")
        End Get
        Set(value As EntityCollection(Of tlnkFamilyNOAChildProvider))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of tlnkFamilyNOAChildProvider)("CAREData.FK_tlnkFamilyNOAChildProvider_tlnkFamilyNOA", "tlnkFamilyNOAChildProvider", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same collection pattern as FamilyNOAChildProviders; its role string is also singular.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAChildSchedule_tlnkFamilyNOA", "tlnkFamilyNOAChildSchedule")> _
    Public Property FamilyNOAChildSchedules() As EntityCollection(Of tlnkFamilyNOAChildSchedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of tlnkFamilyNOAChildSchedule)("CAREData.FK_tlnkFamilyNOAChildSchedule_tlnkFamilyNOA", "tlnkFamilyNOAChildSchedule")
        End Get
        Set(value As EntityCollection(Of tlnkFamilyNOAChildSchedule))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of tlnkFamilyNOAChildSchedule)("CAREData.FK_tlnkFamilyNOAChildSchedule_tlnkFamilyNOA", "tlnkFamilyNOAChildSchedule", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Collection of required-document rows; an empty collection means none are related or none are
    ''' loaded yet.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOARequiredDocument_tlnkFamilyNOA", "tlnkFamilyNOARequiredDocument")> _
    Public Property FamilyNOARequiredDocuments() As EntityCollection(Of tlnkFamilyNOARequiredDocument)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of tlnkFamilyNOARequiredDocument)("CAREData.FK_tlnkFamilyNOARequiredDocument_tlnkFamilyNOA", "tlnkFamilyNOARequiredDocument")
        End Get
        Set(value As EntityCollection(Of tlnkFamilyNOARequiredDocument))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of tlnkFamilyNOARequiredDocument)("CAREData.FK_tlnkFamilyNOARequiredDocument_tlnkFamilyNOA", "tlnkFamilyNOARequiredDocument", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ELRATIA ST112 single reference; it follows the same pattern as the other ELRATIA links
    ''' despite its position in the file.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_ELRATIA_ST112_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST112")> _
    Public Property FamilyNOA_ELRATIA_ST112() As FamilyNOA_DALLAFEN_ELRATIA_ST112
        Get
            ' Nothing when no row is related or loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST112)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST112_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST112").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_ELRATIA_ST112)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST112)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST112_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST112").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property FamilyNOA_ELRATIA_ST112Reference() As EntityReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST112)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST112)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST112_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST112")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST112))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_ELRATIA_ST112)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST112_tlnkFamilyNOA", "tlnkFamilyNOA_ELRATIA_ST112", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The role string is tlkpNOAType while the property is named FamilyNOAType, so searching the
    ''' model by property name will not find it.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_tlkpNOAType", "tlkpNOAType")> _
    Public Property FamilyNOAType() As FamilyNOAType
        Get
            ' Nothing when no type row is related or loaded; FamilyNOATypeID is not consulted as a
            ' fallback.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOAType)("CAREData.FK_tlnkFamilyNOA_tlkpNOAType", "tlkpNOAType").Value
        End Get
        Set(value As FamilyNOAType)
            ' Assigning a type here does not write FamilyNOATypeID in this class.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOAType)("CAREData.FK_tlnkFamilyNOA_tlkpNOAType", "tlkpNOAType").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property FamilyNOATypeReference() As EntityReference(Of FamilyNOAType)
        Get
            ' Underlying EntityReference for the type link, used for Load and IsLoaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOAType)("CAREData.FK_tlnkFamilyNOA_tlkpNOAType", "tlkpNOAType")
        End Get
        Set(value As EntityReference(Of FamilyNOAType))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOAType)("CAREData.FK_tlnkFamilyNOA_tlkpNOAType", "tlkpNOAType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Collection property whose name keeps the tlnk prefix, unlike the FamilyNOA-prefixed
    ''' collections above; callers must use the name as it stands.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAParticipantOtherDocuments_ST110A_tlnkFamilyNOA", "tlnkFamilyNOAParticipantOtherDocuments_ST110A")> _
    Public Property tlnkFamilyNOAParticipantOtherDocuments_ST110A() As EntityCollection(Of FamilyNOAParticipantOtherDocuments_ST110A)
        Get
            ' Returns an empty collection when nothing is related.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOAParticipantOtherDocuments_ST110A)("CAREData.FK_tlnkFamilyNOAParticipantOtherDocuments_ST110A_tlnkFamilyNOA", "tlnkFamilyNOAParticipantOtherDocuments_ST110A")
        End Get
        Set(value As EntityCollection(Of FamilyNOAParticipantOtherDocuments_ST110A))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOAParticipantOtherDocuments_ST110A)("CAREData.FK_tlnkFamilyNOAParticipantOtherDocuments_ST110A_tlnkFamilyNOA", "tlnkFamilyNOAParticipantOtherDocuments_ST110A", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Parallels the participant collection above under its own association; rows in one do not
    ''' appear in the other.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAProviderOtherDocuments_ST110A_tlnkFamilyNOA", "tlnkFamilyNOAProviderOtherDocuments_ST110A")> _
    Public Property tlnkFamilyNOAProviderOtherDocuments_ST110A() As EntityCollection(Of FamilyNOAProviderOtherDocuments_ST110A)
        Get
            ' Returns an empty collection when nothing is related.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOAProviderOtherDocuments_ST110A)("CAREData.FK_tlnkFamilyNOAProviderOtherDocuments_ST110A_tlnkFamilyNOA", "tlnkFamilyNOAProviderOtherDocuments_ST110A")
        End Get
        Set(value As EntityCollection(Of FamilyNOAProviderOtherDocuments_ST110A))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOAProviderOtherDocuments_ST110A)("CAREData.FK_tlnkFamilyNOAProviderOtherDocuments_ST110A_tlnkFamilyNOA", "tlnkFamilyNOAProviderOtherDocuments_ST110A", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A single reference, at most one FamilyNOA_DALLAFEN_Default_ST111 row.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_DALLAFEN_Default_ST111_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST111")> _
    Public Property tlnkFamilyNOA_DALLAFEN_Default_ST111() As FamilyNOA_DALLAFEN_Default_ST111
        Get
            ' Single reference; Nothing until a related row is loaded or assigned.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST111)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST111_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST111").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_Default_ST111)
            ' Assigning Nothing unlinks the row; assigning a row replaces the previous link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST111)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST111_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST111").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property tlnkFamilyNOA_DALLAFEN_Default_ST111Reference() As EntityReference(Of FamilyNOA_DALLAFEN_Default_ST111)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST111)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST111_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST111")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_Default_ST111))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST111)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST111_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST111", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_DALLAFEN_Default_ST112_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST112")> _
    Public Property tlnkFamilyNOA_DALLAFEN_Default_ST112() As FamilyNOA_DALLAFEN_Default_ST112
        Get
            ' Single reference under the Default_ST112 association; Nothing until a row is loaded
            ' or assigned.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST112)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST112_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST112").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_Default_ST112)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST112)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST112_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST112").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property tlnkFamilyNOA_DALLAFEN_Default_ST112Reference() As EntityReference(Of FamilyNOA_DALLAFEN_Default_ST112)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST112)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST112_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST112")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_Default_ST112))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST112)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST112_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST112", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_DALLAFEN_Default_ST113_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST113")> _
    Public Property tlnkFamilyNOA_DALLAFEN_Default_ST113() As FamilyNOA_DALLAFEN_Default_ST113
        Get
            ' Single reference under the Default_ST113 association; Nothing until a row is loaded
            ' or assigned.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST113)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST113_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST113").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_Default_ST113)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST113)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST113_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST113").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property tlnkFamilyNOA_DALLAFEN_Default_ST113Reference() As EntityReference(Of FamilyNOA_DALLAFEN_Default_ST113)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST113)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST113_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST113")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_Default_ST113))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST113)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST113_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST113", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_DALLAFEN_Default_ST114_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST114")> _
    Public Property tlnkFamilyNOA_DALLAFEN_Default_ST114() As FamilyNOA_DALLAFEN_Default_ST114
        Get
            ' Single reference under the Default_ST114 association; Nothing until a row is loaded
            ' or assigned.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST114)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST114_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST114").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_Default_ST114)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST114)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST114_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST114").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property tlnkFamilyNOA_DALLAFEN_Default_ST114Reference() As EntityReference(Of FamilyNOA_DALLAFEN_Default_ST114)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST114)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST114_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST114")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_Default_ST114))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST114)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST114_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST114", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_DALLAFEN_Default_ST110_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST110")> _
    Public Property tlnkFamilyNOA_DALLAFEN_Default_ST110() As FamilyNOA_DALLAFEN_Default_ST110
        Get
            ' Default_ST110 is declared after ST111 through ST114; the file order does not affect
            ' the mapping, which depends only on the strings.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST110)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST110_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST110").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_Default_ST110)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST110)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST110_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST110").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property tlnkFamilyNOA_DALLAFEN_Default_ST110Reference() As EntityReference(Of FamilyNOA_DALLAFEN_Default_ST110)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST110)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST110_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST110")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_Default_ST110))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST110)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST110_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST110", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_DALLAFEN_Default_ST115_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST115")> _
    Public Property tlnkFamilyNOA_DALLAFEN_Default_ST115() As FamilyNOA_DALLAFEN_Default_ST115
        Get
            ' Single reference under the Default_ST115 association; Nothing until a row is loaded
            ' or assigned.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST115)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST115_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST115").Value
        End Get
        Set(value As FamilyNOA_DALLAFEN_Default_ST115)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST115)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST115_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST115").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property tlnkFamilyNOA_DALLAFEN_Default_ST115Reference() As EntityReference(Of FamilyNOA_DALLAFEN_Default_ST115)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST115)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST115_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST115")
        End Get
        Set(value As EntityReference(Of FamilyNOA_DALLAFEN_Default_ST115))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA_DALLAFEN_Default_ST115)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST115_tlnkFamilyNOA", "tlnkFamilyNOA_DALLAFEN_Default_ST115", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A collection of FamilyNOA_VALSATRO_ST106_Denied rows for this notice.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_VALSATRO_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA_VALSATRO_ST106_Denied")> _
    Public Property tlnkFamilyNOA_VALSATRO_ST106_Denied() As EntityCollection(Of FamilyNOA_VALSATRO_ST106_Denied)
        Get
            ' Returns an empty collection when nothing is related; the element type has no
            ' DALLAFEN in its name, unlike the single references above.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOA_VALSATRO_ST106_Denied)("CAREData.FK_tlnkFamilyNOA_VALSATRO_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA_VALSATRO_ST106_Denied")
        End Get
        Set(value As EntityCollection(Of FamilyNOA_VALSATRO_ST106_Denied))
            ' Nothing is ignored so the current collection stays attached.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOA_VALSATRO_ST106_Denied)("CAREData.FK_tlnkFamilyNOA_VALSATRO_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA_VALSATRO_ST106_Denied", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The association name starts with FK_tblFamilyNOAImage rather than FK_tlnkFamilyNOA..., so
    ''' searches for the usual prefix miss this one.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyNOAImage_tlnkFamilyNOA", "tlnkFamilyNOAImage")> _
    Public Property tlnkFamilyNOAImages() As EntityCollection(Of FamilyNOAImage)
        Get
            ' Returns an empty collection when no image rows are related or loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOAImage)("CAREData.FK_tblFamilyNOAImage_tlnkFamilyNOA", "tlnkFamilyNOAImage")
        End Get
        Set(value As EntityCollection(Of FamilyNOAImage))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOAImage)("CAREData.FK_tblFamilyNOAImage_tlnkFamilyNOA", "tlnkFamilyNOAImage", value)
            End If
        End Set
    End Property

#End Region
    ''' <summary>
    ''' Computed on each read from the Boolean flags; it has no EdmScalarProperty or DataMember
    ''' attribute, so it is neither stored nor serialized by the data contract serializer. No
    ''' PropertyChanged is raised for Action when a flag changes, so bound views must refresh it
    ''' themselves.
    ''' </summary>
    Public ReadOnly Property Action As String
        Get
            ' The first True flag in this chain wins and the rest are skipped; for example Denied,
            ' Recertification and Terminated all True gives "Denied", because Denied is reached
            ' first.
            If Change Then
                Return "Change"
            ElseIf Checklist Then
                ' Checked second, ahead of the status flags declared before it; reordering these
                ' branches changes the label for any record with more than one flag set.
                Return "Checklist"
            ElseIf DelinquentFee Then
                ' Returned text differs from the property name by a space; code matching on the
                ' label must use the text, not the property name.
                Return "Delinquent Fee"
            ElseIf Referral Then
                Return "Referral"
            ElseIf Denied Then
                Return "Denied"
            ElseIf Determination Then
                ' Reached only when Change, Checklist, DelinquentFee, Referral and Denied are all
                ' False.
                Return "Determination"
            ElseIf InitialApproval Then
                Return "Initial Approval"
            ElseIf Ineligibility Then
                Return "Ineligibility"
            ElseIf PaymentChange Then
                Return "Payment Change"
            ElseIf Recertification Then
                Return "Recertification"
            ElseIf ReqChange Then
                ' Label text is "Request Change", not the property name ReqChange.
                Return "Request Change"
            ElseIf ReqRcpt Then
                ' Label text is "Request Receipt", not the property name ReqRcpt.
                Return "Request Receipt"
            ElseIf Terminated Then
                ' Terminated is the last flag checked, so it appears only when the twelve flags
                ' before it are all False.
                Return "Terminated"
            Else
                ' With none of the thirteen flags set, the result is an empty string, not Nothing;
                ' flags outside this chain, such as the TypeOfChange ones, still leave it empty.
                Return ""
            End If
        End Get
    End Property
End Class
