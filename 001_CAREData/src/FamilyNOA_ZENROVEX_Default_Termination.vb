' Defines an Entity Framework entity for the CAREData model type of the same name, keyed by
' FamilyNOAID alone, so the model allows only one such row per FamilyNOAID value. It holds a
' Programs string, an optional TerminationDate, eleven required Boolean flags and eight optional
' ChildName and DOB pairs numbered 1 to 8. The shared factory fills in the key and every flag, and
' all other values start as Nothing until set through their properties. Every setter brackets its
' field write with ReportPropertyChanging and ReportPropertyChanged so an attached ObjectContext
' tracks the edit. Only the key setter skips this when the value is unchanged.
Imports System
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' The Name given to EdmEntityTypeAttribute must match the conceptual model type. DataContract with
''' IsReference true serializes objects by reference id, so an instance that appears twice in a
''' graph is written once.
''' </summary>
<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_ZENROVEX_Default_Termination"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyNOA_ZENROVEX_Default_Termination
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Create a new FamilyNOA_ZENROVEX_Default_Termination object.
    '''</summary>
    '''<param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    '''<param name="notEligibleEligibilityDocumentsNotProvided">Initial value of the NotEligibleEligibilityDocumentsNotProvided property.</param>
    '''<param name="notEligibleNeedStatusDocumentsNotProvided">Initial value of the NotEligibleNeedStatusDocumentsNotProvided property.</param>
    '''<param name="notEligibleNotDocumentsProvided">Initial value of the NotEligibleNotDocumentsProvided property.</param>
    '''<param name="notEligibleFailedReportingFamilyCircumstances">Initial value of the NotEligibleFailedReportingFamilyCircumstances property.</param>
    '''<param name="notEligibleFailedComplyingContractorDelinquentFee">Initial value of the NotEligibleFailedComplyingContractorDelinquentFee property.</param>
    '''<param name="notEligibleFailedComplyingRecertificationRequirements">Initial value of the NotEligibleFailedComplyingRecertificationRequirements property.</param>
    '''<param name="notEligibleAge">Initial value of the NotEligibleAge property.</param>
    '''<param name="notEligibleFailedComplyingContractorWrittenPolicies">Initial value of the NotEligibleFailedComplyingContractorWrittenPolicies property.</param>
    '''<param name="notEligibleEligibilityNeedStatusNotVerified">Initial value of the NotEligibleEligibilityNeedStatusNotVerified property.</param>
    '''<param name="notEligibleOther">Initial value of the NotEligibleOther property.</param>
    '''<param name="other">Initial value of the Other property.</param>
    Public Shared Function CreateFamilyNOA_ZENROVEX_Default_Termination(ByVal familyNOAID As Integer, ByVal notEligibleEligibilityDocumentsNotProvided As Boolean, ByVal notEligibleNeedStatusDocumentsNotProvided As Boolean, ByVal notEligibleNotDocumentsProvided As Boolean, ByVal notEligibleFailedReportingFamilyCircumstances As Boolean, ByVal notEligibleFailedComplyingContractorDelinquentFee As Boolean, ByVal notEligibleFailedComplyingRecertificationRequirements As Boolean, ByVal notEligibleAge As Boolean, ByVal notEligibleFailedComplyingContractorWrittenPolicies As Boolean, ByVal notEligibleEligibilityNeedStatusNotVerified As Boolean, ByVal notEligibleOther As Boolean, ByVal other As Boolean) As FamilyNOA_ZENROVEX_Default_Termination
        ' The factory covers exactly the non-nullable columns: the key and the eleven Boolean
        ' flags, assigned in parameter order. Boolean fields already default to False, but passing
        ' False still goes through the setter and raises its notifications. Programs,
        ' TerminationDate and every ChildName and DOB are left Nothing. Example: passing 7, with
        ' True only for notEligibleAge, gives FamilyNOAID 7, NotEligibleAge True and the other ten
        ' flags False.
        Dim newTermination As FamilyNOA_ZENROVEX_Default_Termination = New FamilyNOA_ZENROVEX_Default_Termination()
        newTermination.FamilyNOAID = familyNOAID
        newTermination.NotEligibleEligibilityDocumentsNotProvided = notEligibleEligibilityDocumentsNotProvided
        newTermination.NotEligibleNeedStatusDocumentsNotProvided = notEligibleNeedStatusDocumentsNotProvided
        newTermination.NotEligibleNotDocumentsProvided = notEligibleNotDocumentsProvided
        newTermination.NotEligibleFailedReportingFamilyCircumstances = notEligibleFailedReportingFamilyCircumstances
        newTermination.NotEligibleFailedComplyingContractorDelinquentFee = notEligibleFailedComplyingContractorDelinquentFee
        newTermination.NotEligibleFailedComplyingRecertificationRequirements = notEligibleFailedComplyingRecertificationRequirements
        newTermination.NotEligibleAge = notEligibleAge
        newTermination.NotEligibleFailedComplyingContractorWrittenPolicies = notEligibleFailedComplyingContractorWrittenPolicies
        newTermination.NotEligibleEligibilityNeedStatusNotVerified = notEligibleEligibilityNeedStatusNotVerified
        newTermination.NotEligibleOther = notEligibleOther
        newTermination.Other = other
        Return newTermination
    End Function

    ''' <summary>
    ''' This is the only key property and is non-nullable, so it is the identity Entity Framework
    ''' uses to match this object with a tracked or stored row.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNOAID() As Integer
        Get
            Return Me._FamilyNOAID
        End Get
        Set
            ' The inequality check keeps a reassignment of the current key silent, since Entity
            ' Framework refuses a real key change on a tracked entity. This setter uses the
            ' implicit value parameter of Visual Basic, as does every setter in the class.
            ' Example: a new object holds 0, so setting 0 reports nothing, while setting 7 reports
            ' and stores 7.
            If (Me._FamilyNOAID <> value) Then
                Me.ReportPropertyChanging("FamilyNOAID")
                Me._FamilyNOAID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    Private _FamilyNOAID As Integer
    
    ''' <summary>
    ''' Programs is a nullable string, and passing True to SetValidValue allows Nothing to be stored
    ''' without raising an error.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Programs() As String
        Get
            Return Me._Programs
        End Get
        Set
            ' Programs is one string column. This class never splits or parses it, so any
            ' structure inside it is up to the callers.
            Me.ReportPropertyChanging("Programs")
            Me._Programs = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Programs")
        End Set
    End Property
    Private _Programs As String
    
    ''' <summary>
    ''' A Nothing TerminationDate is kept as Nothing, and any Date value is stored as given.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TerminationDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._TerminationDate
        End Get
        Set
            Me.ReportPropertyChanging("TerminationDate")
            ' SetValidValue on a nullable Date passes Nothing through, as well as any date, with
            ' no range check of its own.
            Me._TerminationDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TerminationDate")
        End Set
    End Property
    Private _TerminationDate As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' This is the first of the required Boolean flags. None of the flag setters compare old and
    ''' new values, so every assignment, even of the same value, raises both notifications.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NotEligibleEligibilityDocumentsNotProvided() As Boolean
        Get
            Return Me._NotEligibleEligibilityDocumentsNotProvided
        End Get
        Set
            Me.ReportPropertyChanging("NotEligibleEligibilityDocumentsNotProvided")
            ' For a Boolean, SetValidValue has nothing to validate and returns the value it was
            ' given.
            Me._NotEligibleEligibilityDocumentsNotProvided = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NotEligibleEligibilityDocumentsNotProvided")
        End Set
    End Property
    Private _NotEligibleEligibilityDocumentsNotProvided As Boolean
    
    ''' <summary>
    ''' The factory always sets this flag. No logic in this class reads it, so it only takes effect
    ''' through callers and the stored column.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NotEligibleNeedStatusDocumentsNotProvided() As Boolean
        Get
            Return Me._NotEligibleNeedStatusDocumentsNotProvided
        End Get
        Set
            Me.ReportPropertyChanging("NotEligibleNeedStatusDocumentsNotProvided")
            Me._NotEligibleNeedStatusDocumentsNotProvided = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NotEligibleNeedStatusDocumentsNotProvided")
        End Set
    End Property
    Private _NotEligibleNeedStatusDocumentsNotProvided As Boolean
    
    ''' <summary>
    ''' This flag is independent of the two document flags above, and nothing here stops any
    ''' combination of them from being True together.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NotEligibleNotDocumentsProvided() As Boolean
        Get
            Return Me._NotEligibleNotDocumentsProvided
        End Get
        Set
            Me.ReportPropertyChanging("NotEligibleNotDocumentsProvided")
            Me._NotEligibleNotDocumentsProvided = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NotEligibleNotDocumentsProvided")
        End Set
    End Property
    Private _NotEligibleNotDocumentsProvided As Boolean
    
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NotEligibleFailedReportingFamilyCircumstances() As Boolean
        Get
            Return Me._NotEligibleFailedReportingFamilyCircumstances
        End Get
        Set
            Me.ReportPropertyChanging("NotEligibleFailedReportingFamilyCircumstances")
            ' The flag is stored without looking at the other flags, so deciding which combination
            ' makes sense is left to the caller.
            Me._NotEligibleFailedReportingFamilyCircumstances = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NotEligibleFailedReportingFamilyCircumstances")
        End Set
    End Property
    Private _NotEligibleFailedReportingFamilyCircumstances As Boolean
    
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NotEligibleFailedComplyingContractorDelinquentFee() As Boolean
        Get
            Return Me._NotEligibleFailedComplyingContractorDelinquentFee
        End Get
        Set
            Me.ReportPropertyChanging("NotEligibleFailedComplyingContractorDelinquentFee")
            ' Like every flag, it is a plain non-nullable column, so a row always stores True or
            ' False here and never Nothing.
            Me._NotEligibleFailedComplyingContractorDelinquentFee = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NotEligibleFailedComplyingContractorDelinquentFee")
        End Set
    End Property
    Private _NotEligibleFailedComplyingContractorDelinquentFee As Boolean
    
    ''' <summary>
    ''' This flag defaults to False when an object is made with New instead of the factory, because
    ''' the field is never assigned there.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NotEligibleFailedComplyingRecertificationRequirements() As Boolean
        Get
            Return Me._NotEligibleFailedComplyingRecertificationRequirements
        End Get
        Set
            Me.ReportPropertyChanging("NotEligibleFailedComplyingRecertificationRequirements")
            Me._NotEligibleFailedComplyingRecertificationRequirements = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NotEligibleFailedComplyingRecertificationRequirements")
        End Set
    End Property
    Private _NotEligibleFailedComplyingRecertificationRequirements As Boolean
    
    ''' <summary>
    ''' The flag is stored exactly as given. Nothing in this class derives it from the DOB
    ''' properties.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NotEligibleAge() As Boolean
        Get
            Return Me._NotEligibleAge
        End Get
        Set
            Me.ReportPropertyChanging("NotEligibleAge")
            Me._NotEligibleAge = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NotEligibleAge")
        End Set
    End Property
    Private _NotEligibleAge As Boolean
    
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NotEligibleFailedComplyingContractorWrittenPolicies() As Boolean
        Get
            Return Me._NotEligibleFailedComplyingContractorWrittenPolicies
        End Get
        Set
            Me.ReportPropertyChanging("NotEligibleFailedComplyingContractorWrittenPolicies")
            Me._NotEligibleFailedComplyingContractorWrittenPolicies = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NotEligibleFailedComplyingContractorWrittenPolicies")
        End Set
    End Property
    Private _NotEligibleFailedComplyingContractorWrittenPolicies As Boolean
    
    ''' <summary>
    ''' This is another independent flag, set in the factory from the second-to-last Boolean
    ''' parameter.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NotEligibleEligibilityNeedStatusNotVerified() As Boolean
        Get
            Return Me._NotEligibleEligibilityNeedStatusNotVerified
        End Get
        Set
            Me.ReportPropertyChanging("NotEligibleEligibilityNeedStatusNotVerified")
            Me._NotEligibleEligibilityNeedStatusNotVerified = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NotEligibleEligibilityNeedStatusNotVerified")
        End Set
    End Property
    Private _NotEligibleEligibilityNeedStatusNotVerified As Boolean
    
    ''' <summary>
    ''' NotEligibleOther and the Other property at the end of the class are two distinct columns.
    ''' Setting one never changes the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NotEligibleOther() As Boolean
        Get
            Return Me._NotEligibleOther
        End Get
        Set
            Me.ReportPropertyChanging("NotEligibleOther")
            Me._NotEligibleOther = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NotEligibleOther")
        End Set
    End Property
    Private _NotEligibleOther As Boolean
    
    ''' <summary>
    ''' This is the first of eight ChildName and DOB pairs. They are numbered properties, not a
    ''' collection, so code must address each slot by name, and the entity holds at most eight
    ''' children.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ChildName1() As String
        Get
            Return Me._ChildName1
        End Get
        Set
            Me.ReportPropertyChanging("ChildName1")
            Me._ChildName1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ChildName1")
        End Set
    End Property
    Private _ChildName1 As String
    
    ''' <summary>
    ''' DOB1 pairs with ChildName1 only by number. Nothing links the two, so a date can be stored
    ''' without a name, and a name without a date.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DOB1() As Global.System.Nullable(Of Date)
        Get
            Return Me._DOB1
        End Get
        Set
            Me.ReportPropertyChanging("DOB1")
            Me._DOB1 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DOB1")
        End Set
    End Property
    Private _DOB1 As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ChildName2() As String
        Get
            Return Me._ChildName2
        End Get
        Set
            Me.ReportPropertyChanging("ChildName2")
            Me._ChildName2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ChildName2")
        End Set
    End Property
    Private _ChildName2 As String
    
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DOB2() As Global.System.Nullable(Of Date)
        Get
            Return Me._DOB2
        End Get
        Set
            Me.ReportPropertyChanging("DOB2")
            Me._DOB2 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DOB2")
        End Set
    End Property
    Private _DOB2 As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ChildName3() As String
        Get
            Return Me._ChildName3
        End Get
        Set
            Me.ReportPropertyChanging("ChildName3")
            Me._ChildName3 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ChildName3")
        End Set
    End Property
    Private _ChildName3 As String
    
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DOB3() As Global.System.Nullable(Of Date)
        Get
            Return Me._DOB3
        End Get
        Set
            Me.ReportPropertyChanging("DOB3")
            Me._DOB3 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DOB3")
        End Set
    End Property
    Private _DOB3 As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' Slots need not be filled in order. ChildName4 can hold a value while ChildName3 is Nothing,
    ''' because each property is set on its own.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ChildName4() As String
        Get
            Return Me._ChildName4
        End Get
        Set
            Me.ReportPropertyChanging("ChildName4")
            Me._ChildName4 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ChildName4")
        End Set
    End Property
    Private _ChildName4 As String
    
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DOB4() As Global.System.Nullable(Of Date)
        Get
            Return Me._DOB4
        End Get
        Set
            Me.ReportPropertyChanging("DOB4")
            ' The notification pair around each write is what marks DOB4 as modified on an
            ' attached entity. Writing the field directly would bypass change tracking.
            Me._DOB4 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DOB4")
        End Set
    End Property
    Private _DOB4 As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ChildName5() As String
        Get
            Return Me._ChildName5
        End Get
        Set
            Me.ReportPropertyChanging("ChildName5")
            Me._ChildName5 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ChildName5")
        End Set
    End Property
    Private _ChildName5 As String
    
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DOB5() As Global.System.Nullable(Of Date)
        Get
            Return Me._DOB5
        End Get
        Set
            Me.ReportPropertyChanging("DOB5")
            Me._DOB5 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DOB5")
        End Set
    End Property
    Private _DOB5 As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ChildName6() As String
        Get
            Return Me._ChildName6
        End Get
        Set
            Me.ReportPropertyChanging("ChildName6")
            Me._ChildName6 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ChildName6")
        End Set
    End Property
    Private _ChildName6 As String
    
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DOB6() As Global.System.Nullable(Of Date)
        Get
            Return Me._DOB6
        End Get
        Set
            Me.ReportPropertyChanging("DOB6")
            Me._DOB6 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DOB6")
        End Set
    End Property
    Private _DOB6 As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ChildName7() As String
        Get
            Return Me._ChildName7
        End Get
        Set
            Me.ReportPropertyChanging("ChildName7")
            Me._ChildName7 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ChildName7")
        End Set
    End Property
    Private _ChildName7 As String
    
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DOB7() As Global.System.Nullable(Of Date)
        Get
            Return Me._DOB7
        End Get
        Set
            Me.ReportPropertyChanging("DOB7")
            Me._DOB7 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DOB7")
        End Set
    End Property
    Private _DOB7 As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' ChildName8 and DOB8 form the last slot.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ChildName8() As String
        Get
            Return Me._ChildName8
        End Get
        Set
            Me.ReportPropertyChanging("ChildName8")
            Me._ChildName8 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ChildName8")
        End Set
    End Property
    Private _ChildName8 As String
    
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DOB8() As Global.System.Nullable(Of Date)
        Get
            Return Me._DOB8
        End Get
        Set
            Me.ReportPropertyChanging("DOB8")
            ' Adding a ninth slot would need a new property and field, each with an
            ' EdmScalarPropertyAttribute and a matching model property, as the existing pairs
            ' have.
            Me._DOB8 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DOB8")
        End Set
    End Property
    Private _DOB8 As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' Other is a required Boolean that the factory sets from its last parameter. It is a separate
    ''' column from NotEligibleOther.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false),  _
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
    
End Class
