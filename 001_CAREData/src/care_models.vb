' Declares two serializable Entity Framework complex objects, each holding one row of a result.
' The first carries program setup data: codes, names, cost and fee text, and optional specialist,
' fee schedule and RMR references. The second pairs a text item with a locked flag and a user ID.
' Each class has a shared factory that sets its non-nullable members through the property setters.
' Every setter wraps the validated write in ReportPropertyChanging and ReportPropertyChanged, with
' no partial hooks, so outside code observes changes through the PropertyChanging and
' PropertyChanged events.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' IsReference True makes the data contract serializer write each instance once and refer back to
''' it afterwards. A row reached twice in one object graph is therefore not duplicated.
''' </summary>
<Serializable()>
<EdmComplexType(NamespaceName:="CAREData", Name:="sfrmSetupProgram_lstProgram_Result")>
<DataContract(IsReference:=True)>
Public Class sfrmSetupProgram_lstProgram_Result
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new sfrmSetupProgram_lstProgram_Result object.
    ''' </summary>
    ''' <param name="programID">Initial value of the ProgramID property.</param>
    ''' <param name="useProviderRMR">Initial value of the UseProviderRMR property.</param>
    ''' <param name="useProviderRMRDisplay">Initial value of the UseProviderRMRDisplay property.</param>
    ''' <param name="inactive">Initial value of the Inactive property.</param>
    Public Shared Function CreatesfrmSetupProgram_lstProgram_Result(programID As Int32, useProviderRMR As Boolean, useProviderRMRDisplay As String, inactive As String) As sfrmSetupProgram_lstProgram_Result
        ' Four members are required: ProgramID, UseProviderRMR, UseProviderRMRDisplay and
        ' Inactive. The two string parameters throw if given Nothing, because their setters
        ' disallow null. The other thirteen properties stay Nothing until assigned.
        Dim sfrmSetupProgram_lstProgram_Result As New sfrmSetupProgram_lstProgram_Result()
        sfrmSetupProgram_lstProgram_Result.ProgramID = programID
        sfrmSetupProgram_lstProgram_Result.UseProviderRMR = useProviderRMR
        sfrmSetupProgram_lstProgram_Result.UseProviderRMRDisplay = useProviderRMRDisplay
        sfrmSetupProgram_lstProgram_Result.Inactive = inactive
        Return sfrmSetupProgram_lstProgram_Result
    End Function

#End Region

#Region "Simple Properties"

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ProgramID() As Int32
        Get
            Return Me._ProgramID
        End Get
        Set(value As Int32)
            ' This setter has no hooks, so the change reports are the only notification.
            ' ReportPropertyChanging must come before the write so that a tracking parent can
            ' capture the old value.
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Int32

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProgramCode() As String
        Get
            Return Me._ProgramCode
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ProgramCode")
            ' ProgramCode allows Nothing, so a program row may have no code at all.
            Me._ProgramCode = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ProgramCode")
        End Set
    End Property
    Private _ProgramCode As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProgramName() As String
        Get
            Return Me._ProgramName
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ProgramName")
            Me._ProgramName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ProgramName")
        End Set
    End Property
    Private _ProgramName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Department() As String
        Get
            Return Me._Department
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Department")
            Me._Department = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Department")
        End Set
    End Property
    Private _Department As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CostCenter() As String
        Get
            Return Me._CostCenter
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("CostCenter")
            ' CostCenter is free text, and the setter neither trims nor checks it.
            Me._CostCenter = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CostCenter")
        End Set
    End Property
    Private _CostCenter As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property MaxAgeLimit() As String
        Get
            Return Me._MaxAgeLimit
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("MaxAgeLimit")
            ' MaxAgeLimit, TotalEncumb and ReimbursementRate are held as strings, not numbers. No
            ' parsing happens here, so callers must convert the text themselves and handle
            ' Nothing.
            Me._MaxAgeLimit = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("MaxAgeLimit")
        End Set
    End Property
    Private _MaxAgeLimit As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property TotalEncumb() As String
        Get
            Return Me._TotalEncumb
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("TotalEncumb")
            Me._TotalEncumb = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("TotalEncumb")
        End Set
    End Property
    Private _TotalEncumb As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ReimbursementRate() As String
        Get
            Return Me._ReimbursementRate
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ReimbursementRate")
            Me._ReimbursementRate = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ReimbursementRate")
        End Set
    End Property
    Private _ReimbursementRate As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SpecialistID() As System.Nullable(Of Int32)
        Get
            Return Me._SpecialistID
        End Get
        Set(value As System.Nullable(Of Int32))
            Me.ReportPropertyChanging("SpecialistID")
            ' SpecialistID and SpecialistName are set independently, and nothing keeps the name
            ' consistent with the ID. Either one can be Nothing while the other has a value.
            Me._SpecialistID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SpecialistID")
        End Set
    End Property
    Private _SpecialistID As System.Nullable(Of Int32)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SpecialistName() As String
        Get
            Return Me._SpecialistName
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("SpecialistName")
            Me._SpecialistName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("SpecialistName")
        End Set
    End Property
    Private _SpecialistName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FamilyFeeSchedule() As System.Nullable(Of Int32)
        Get
            Return Me._FamilyFeeSchedule
        End Get
        Set(value As System.Nullable(Of Int32))
            Me.ReportPropertyChanging("FamilyFeeSchedule")
            ' FamilyFeeSchedule uses Nothing to mean no schedule, which is separate from schedule
            ' 0. FamilyFeeDescription is not tied to it.
            Me._FamilyFeeSchedule = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyFeeSchedule")
        End Set
    End Property
    Private _FamilyFeeSchedule As System.Nullable(Of Int32)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FamilyFeeDescription() As String
        Get
            Return Me._FamilyFeeDescription
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("FamilyFeeDescription")
            Me._FamilyFeeDescription = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("FamilyFeeDescription")
        End Set
    End Property
    Private _FamilyFeeDescription As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property UseProviderRMR() As Boolean
        Get
            Return Me._UseProviderRMR
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("UseProviderRMR")
            ' UseProviderRMR and UseProviderRMRDisplay are separate fields, and changing the
            ' Boolean does not update the display text.
            Me._UseProviderRMR = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UseProviderRMR")
        End Set
    End Property
    Private _UseProviderRMR As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property UseProviderRMRDisplay() As String
        Get
            Return Me._UseProviderRMRDisplay
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("UseProviderRMRDisplay")
            ' False makes this setter throw on Nothing, although an empty string is accepted.
            Me._UseProviderRMRDisplay = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("UseProviderRMRDisplay")
        End Set
    End Property
    Private _UseProviderRMRDisplay As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RMRDescriptionID() As System.Nullable(Of Int32)
        Get
            Return Me._RMRDescriptionID
        End Get
        Set(value As System.Nullable(Of Int32))
            Me.ReportPropertyChanging("RMRDescriptionID")
            ' RMRDescriptionID and RMRDescription are paired only by name, and each accepts
            ' Nothing independently of the other.
            Me._RMRDescriptionID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RMRDescriptionID")
        End Set
    End Property
    Private _RMRDescriptionID As System.Nullable(Of Int32)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RMRDescription() As String
        Get
            Return Me._RMRDescription
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("RMRDescription")
            Me._RMRDescription = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("RMRDescription")
        End Set
    End Property
    Private _RMRDescription As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Inactive() As String
        Get
            Return Me._Inactive
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Inactive")
            ' In this class Inactive is non-nullable text, not a Boolean. Nothing throws a
            ' ConstraintException, while any string, including an empty one, is stored.
            Me._Inactive = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("Inactive")
        End Set
    End Property
    Private _Inactive As String

#End Region

End Class

''' <summary>
''' All three members of this class are non-nullable, so its factory sets every property and no
''' member starts as Nothing.
''' </summary>
<Serializable()>
<EdmComplexType(NamespaceName:="CAREData", Name:="sfrmSecurityUser_lstLocked_Result")>
<DataContract(IsReference:=True)>
Public Class sfrmSecurityUser_lstLocked_Result
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new sfrmSecurityUser_lstLocked_Result object.
    ''' </summary>
    ''' <param name="item">Initial value of the Item property.</param>
    ''' <param name="locked">Initial value of the Locked property.</param>
    ''' <param name="userID">Initial value of the UserID property.</param>
    Public Shared Function CreatesfrmSecurityUser_lstLocked_Result(item As String, locked As Boolean, userID As Int32) As sfrmSecurityUser_lstLocked_Result
        Dim sfrmSecurityUser_lstLocked_Result As New sfrmSecurityUser_lstLocked_Result()
        ' If item is Nothing, the factory throws here before Locked and UserID are assigned, and
        ' the partly built object never leaves the method.
        sfrmSecurityUser_lstLocked_Result.Item = item
        sfrmSecurityUser_lstLocked_Result.Locked = locked
        sfrmSecurityUser_lstLocked_Result.UserID = userID
        Return sfrmSecurityUser_lstLocked_Result
    End Function

#End Region

#Region "Simple Properties"

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Item() As String
        Get
            Return Me._Item
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Item")
            ' False rejects Nothing, and the exception occurs after ReportPropertyChanging has run
            ' but before _Item changes.
            Me._Item = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("Item")
        End Set
    End Property
    Private _Item As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Locked() As Boolean
        Get
            Return Me._Locked
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Locked")
            ' Locked is a plain Boolean, so an instance that was never set reads False.
            Me._Locked = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Locked")
        End Set
    End Property
    Private _Locked As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property UserID() As Int32
        Get
            Return Me._UserID
        End Get
        Set(value As Int32)
            Me.ReportPropertyChanging("UserID")
            ' UserID accepts any Int32, and the row keeps no reference to a user object beyond
            ' this number.
            Me._UserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserID")
        End Set
    End Property
    Private _UserID As Int32

#End Region

End Class
