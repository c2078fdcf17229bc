Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' There are no comments for CAREData.Holiday in the schema.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Holiday")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class Holiday
    Inherits EntityObject
    '''<summary>
    ''' Create a new Holiday object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="federal">Initial value of the Federal property.</param>
    Public Shared Function CreateHoliday(id As Integer, federal As Boolean) As Holiday
        Dim newHoliday As New Holiday()
        newHoliday.ID = id
        newHoliday.Federal = federal
        Return newHoliday
    End Function

    '''<summary>
    ''' There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    '''<summary>
    ''' There are no comments for Property Date in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property [Date]() As Global.System.Nullable(Of Date)
        Get
            Return Me._Date
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("Date")
            Me._Date = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Date")
        End Set
    End Property
    Private _Date As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property Name in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    '''<summary>
    ''' There are no comments for Property Federal in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Federal() As Boolean
        Get
            Return Me._Federal
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Federal")
            Me._Federal = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Federal")
        End Set
    End Property
    Private _Federal As Boolean

End Class

''' <summary>
''' There are no comments for CAREData.Immunization in the schema.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Immunization")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class Immunization
    Inherits EntityObject
    '''<summary>
    ''' Create a new Immunization object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="code">Initial value of the Code property.</param>
    Public Shared Function CreateImmunization(id As Integer, code As String) As Immunization
        Dim newImmunization As New Immunization()
        newImmunization.ID = id
        newImmunization.Code = code
        Return newImmunization
    End Function

    '''<summary>
    ''' There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    '''<summary>
    ''' There are no comments for Property Code in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Code")
            Me._Code = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

    '''<summary>
    ''' There are no comments for Property Name in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    '''<summary>
    ''' There are no comments for ChildImmunizations in the schema.
    '''</summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildImmunization_tlkpImmunization", "tlnkChildImmunization")>
    Public Property ChildImmunizations() As EntityCollection(Of ChildImmunization)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildImmunization)("CAREData.FK_tlnkChildImmunization_tlkpImmunization", "tlnkChildImmunization")
        End Get
        Set(value As EntityCollection(Of ChildImmunization))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildImmunization)("CAREData.FK_tlnkChildImmunization_tlkpImmunization", "tlnkChildImmunization", value)
            End If
        End Set
    End Property

End Class

''' <summary>
''' There are no comments for CAREData.ImportAttendanceHistory in the schema.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportAttendanceHistory")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class ImportAttendanceHistory
    Inherits EntityObject
    '''<summary>
    ''' Create a new ImportAttendanceHistory object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="childUniqueID">Initial value of the ChildUniqueID property.</param>
    '''<param name="providerID">Initial value of the ProviderID property.</param>
    '''<param name="attendanceDate">Initial value of the AttendanceDate property.</param>
    Public Shared Function CreateImportAttendanceHistory(id As Integer, childUniqueID As String, providerID As Integer, attendanceDate As Date) As ImportAttendanceHistory
        Dim newImportAttendanceHistory As New ImportAttendanceHistory()
        newImportAttendanceHistory.ID = id
        newImportAttendanceHistory.ChildUniqueID = childUniqueID
        newImportAttendanceHistory.ProviderID = providerID
        newImportAttendanceHistory.AttendanceDate = attendanceDate
        Return newImportAttendanceHistory
    End Function

    '''<summary>
    ''' There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    '''<summary>
    ''' There are no comments for Property ChildUniqueID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChildUniqueID() As String
        Get
            Return Me._ChildUniqueID
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ChildUniqueID")
            Me._ChildUniqueID = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("ChildUniqueID")
        End Set
    End Property
    Private _ChildUniqueID As String

    '''<summary>
    ''' There are no comments for Property ProviderID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProviderID() As Integer
        Get
            Return Me._ProviderID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Integer

    '''<summary>
    ''' There are no comments for Property ClassroomID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ClassroomID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ClassroomID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("ClassroomID")
            Me._ClassroomID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClassroomID")
        End Set
    End Property
    Private _ClassroomID As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' There are no comments for Property AttendanceDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AttendanceDate() As Date
        Get
            Return Me._AttendanceDate
        End Get
        Set(value As Date)
            Me.ReportPropertyChanging("AttendanceDate")
            Me._AttendanceDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AttendanceDate")
        End Set
    End Property
    Private _AttendanceDate As Date

    '''<summary>
    ''' There are no comments for Property TotalHours in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TotalHours() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._TotalHours
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("TotalHours")
            Me._TotalHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotalHours")
        End Set
    End Property
    Private _TotalHours As Global.System.Nullable(Of Decimal)

    '''<summary>
    ''' There are no comments for Property Breakfast in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Breakfast() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._Breakfast
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            Me.ReportPropertyChanging("Breakfast")
            Me._Breakfast = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Breakfast")
        End Set
    End Property
    Private _Breakfast As Global.System.Nullable(Of Boolean)

    '''<summary>
    ''' There are no comments for Property Lunch in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Lunch() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._Lunch
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            Me.ReportPropertyChanging("Lunch")
            Me._Lunch = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Lunch")
        End Set
    End Property
    Private _Lunch As Global.System.Nullable(Of Boolean)

    '''<summary>
    ''' There are no comments for Property Snack in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Snack() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._Snack
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            Me.ReportPropertyChanging("Snack")
            Me._Snack = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Snack")
        End Set
    End Property
    Private _Snack As Global.System.Nullable(Of Boolean)

    '''<summary>
    ''' There are no comments for Property Dinner in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Dinner() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._Dinner
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            Me.ReportPropertyChanging("Dinner")
            Me._Dinner = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Dinner")
        End Set
    End Property
    Private _Dinner As Global.System.Nullable(Of Boolean)

    '''<summary>
    ''' There are no comments for Property TimeIn in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TimeIn() As Global.System.Nullable(Of Date)
        Get
            Return Me._TimeIn
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("TimeIn")
            Me._TimeIn = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TimeIn")
        End Set
    End Property
    Private _TimeIn As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property TimeOut in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TimeOut() As Global.System.Nullable(Of Date)
        Get
            Return Me._TimeOut
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("TimeOut")
            Me._TimeOut = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TimeOut")
        End Set
    End Property
    Private _TimeOut As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property Hours in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Hours() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._Hours
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("Hours")
            Me._Hours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Hours")
        End Set
    End Property
    Private _Hours As Global.System.Nullable(Of Decimal)

    '''<summary>
    ''' There are no comments for Property ManualEntry in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ManualEntry() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._ManualEntry
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            Me.ReportPropertyChanging("ManualEntry")
            Me._ManualEntry = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ManualEntry")
        End Set
    End Property
    Private _ManualEntry As Global.System.Nullable(Of Boolean)

    '''<summary>
    ''' There are no comments for Property LatchKey in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LatchKey() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._LatchKey
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            Me.ReportPropertyChanging("LatchKey")
            Me._LatchKey = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LatchKey")
        End Set
    End Property
    Private _LatchKey As Global.System.Nullable(Of Boolean)

    '''<summary>
    ''' There are no comments for Property Classname in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Classname() As String
        Get
            Return Me._Classname
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Classname")
            Me._Classname = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Classname")
        End Set
    End Property
    Private _Classname As String

    '''<summary>
    ''' There are no comments for Property RoomNumber in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RoomNumber() As Global.System.Nullable(Of Integer)
        Get
            Return Me._RoomNumber
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("RoomNumber")
            Me._RoomNumber = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoomNumber")
        End Set
    End Property
    Private _RoomNumber As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' There are no comments for Property ProgramID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProgramID() As String
        Get
            Return Me._ProgramID
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As String

    '''<summary>
    ''' There are no comments for Property Department in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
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

    '''<summary>
    ''' There are no comments for Property AttendanceRangeStart in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AttendanceRangeStart() As Global.System.Nullable(Of Date)
        Get
            Return Me._AttendanceRangeStart
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("AttendanceRangeStart")
            Me._AttendanceRangeStart = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AttendanceRangeStart")
        End Set
    End Property
    Private _AttendanceRangeStart As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property AttendanceRangeStop in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AttendanceRangeStop() As Global.System.Nullable(Of Date)
        Get
            Return Me._AttendanceRangeStop
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("AttendanceRangeStop")
            Me._AttendanceRangeStop = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AttendanceRangeStop")
        End Set
    End Property
    Private _AttendanceRangeStop As Global.System.Nullable(Of Date)

End Class

''' <summary>
''' There are no comments for CAREData.ImportChild in the schema.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportChild")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class ImportChild
    Inherits EntityObject
    '''<summary>
    ''' Create a new ImportChild object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyUniqueID">Initial value of the FamilyUniqueID property.</param>
    '''<param name="childUniqueID">Initial value of the ChildUniqueID property.</param>
    '''<param name="concurrentCare">Initial value of the ConcurrentCare property.</param>
    '''<param name="fosterChild">Initial value of the FosterChild property.</param>
    '''<param name="exclude9600">Initial value of the Exclude9600 property.</param>
    Public Shared Function CreateImportChild(id As Integer, familyUniqueID As String, childUniqueID As String, concurrentCare As Boolean, fosterChild As Boolean, exclude9600 As Boolean) As ImportChild
        Dim newImportChild As New ImportChild()
        newImportChild.ID = id
        newImportChild.FamilyUniqueID = familyUniqueID
        newImportChild.ChildUniqueID = childUniqueID
        newImportChild.ConcurrentCare = concurrentCare
        newImportChild.FosterChild = fosterChild
        newImportChild.Exclude9600 = exclude9600
        Return newImportChild
    End Function

    '''<summary>
    ''' There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    '''<summary>
    ''' There are no comments for Property FamilyUniqueID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyUniqueID() As String
        Get
            Return Me._FamilyUniqueID
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("FamilyUniqueID")
            Me._FamilyUniqueID = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("FamilyUniqueID")
        End Set
    End Property
    Private _FamilyUniqueID As String

    '''<summary>
    ''' There are no comments for Property ChildUniqueID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChildUniqueID() As String
        Get
            Return Me._ChildUniqueID
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ChildUniqueID")
            Me._ChildUniqueID = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("ChildUniqueID")
        End Set
    End Property
    Private _ChildUniqueID As String

    '''<summary>
    ''' There are no comments for Property CaseNumber in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CaseNumber() As String
        Get
            Return Me._CaseNumber
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("CaseNumber")
            Me._CaseNumber = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CaseNumber")
        End Set
    End Property
    Private _CaseNumber As String

    '''<summary>
    ''' There are no comments for Property FirstName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FirstName() As String
        Get
            Return Me._FirstName
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("FirstName")
            Me._FirstName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("FirstName")
        End Set
    End Property
    Private _FirstName As String

    '''<summary>
    ''' There are no comments for Property LastName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LastName() As String
        Get
            Return Me._LastName
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("LastName")
            Me._LastName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("LastName")
        End Set
    End Property
    Private _LastName As String

    '''<summary>
    ''' There are no comments for Property BirthDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property BirthDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._BirthDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("BirthDate")
            Me._BirthDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("BirthDate")
        End Set
    End Property
    Private _BirthDate As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property GenderID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property GenderID() As Global.System.Nullable(Of Byte)
        Get
            Return Me._GenderID
        End Get
        Set(value As Global.System.Nullable(Of Byte))
            Me.ReportPropertyChanging("GenderID")
            Me._GenderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("GenderID")
        End Set
    End Property
    Private _GenderID As Global.System.Nullable(Of Byte)

    '''<summary>
    ''' There are no comments for Property EthnicityID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EthnicityID() As Global.System.Nullable(Of Byte)
        Get
            Return Me._EthnicityID
        End Get
        Set(value As Global.System.Nullable(Of Byte))
            Me.ReportPropertyChanging("EthnicityID")
            Me._EthnicityID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EthnicityID")
        End Set
    End Property
    Private _EthnicityID As Global.System.Nullable(Of Byte)

    '''<summary>
    ''' There are no comments for Property NativeLanguageID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NativeLanguageID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._NativeLanguageID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("NativeLanguageID")
            Me._NativeLanguageID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NativeLanguageID")
        End Set
    End Property
    Private _NativeLanguageID As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' There are no comments for Property ConcurrentCare in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ConcurrentCare() As Boolean
        Get
            Return Me._ConcurrentCare
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("ConcurrentCare")
            Me._ConcurrentCare = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ConcurrentCare")
        End Set
    End Property
    Private _ConcurrentCare As Boolean

    '''<summary>
    ''' There are no comments for Property FirstEnrolled in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FirstEnrolled() As Global.System.Nullable(Of Date)
        Get
            Return Me._FirstEnrolled
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("FirstEnrolled")
            Me._FirstEnrolled = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FirstEnrolled")
        End Set
    End Property
    Private _FirstEnrolled As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property TermDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TermDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._TermDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("TermDate")
            Me._TermDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TermDate")
        End Set
    End Property
    Private _TermDate As Global.System.Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property SSN in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SSN() As String
        Get
            Return Me._SSN
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("SSN")
            Me._SSN = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("SSN")
        End Set
    End Property
    Private _SSN As String

    '''<summary>
    ''' There are no comments for Property RaceID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RaceID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._RaceID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("RaceID")
            Me._RaceID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RaceID")
        End Set
    End Property
    Private _RaceID As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' There are no comments for Property FosterChild in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FosterChild() As Boolean
        Get
            Return Me._FosterChild
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("FosterChild")
            Me._FosterChild = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FosterChild")
        End Set
    End Property
    Private _FosterChild As Boolean

    '''<summary>
    ''' There are no comments for Property Exclude9600 in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Exclude9600() As Boolean
        Get
            Return Me._Exclude9600
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Exclude9600")
            Me._Exclude9600 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Exclude9600")
        End Set
    End Property
    Private _Exclude9600 As Boolean

    '''<summary>
    ''' There are no comments for Property DefaultProgramID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DefaultProgramID() As String
        Get
            Return Me._DefaultProgramID
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("DefaultProgramID")
            Me._DefaultProgramID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("DefaultProgramID")
        End Set
    End Property
    Private _DefaultProgramID As String

    '''<summary>
    ''' There are no comments for Property Department in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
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

    '''<summary>
    ''' There are no comments for Property TerminationReasonID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TerminationReasonID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._TerminationReasonID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("TerminationReasonID")
            Me._TerminationReasonID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TerminationReasonID")
        End Set
    End Property
    Private _TerminationReasonID As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' There are no comments for Property LivesWithGuardian in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LivesWithGuardian() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._LivesWithGuardian
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            Me.ReportPropertyChanging("LivesWithGuardian")
            Me._LivesWithGuardian = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LivesWithGuardian")
        End Set
    End Property
    Private _LivesWithGuardian As Global.System.Nullable(Of Boolean)

End Class
