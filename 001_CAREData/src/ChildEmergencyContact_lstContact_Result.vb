' Holds one emergency contact row as a complex type of the CAREData model. The row has an ID, a
' name, two type codes, and home, work and cell numbers, each number with a Byte flag beside it.
' Query mapping or a caller fills it through the properties, and each property writes its field
' between ReportPropertyChanging and ReportPropertyChanged so the owner sees the change. The
' shared factory sets the two Int32 members. Every String member here is declared nullable, so no
' String setter in this class rejects Nothing.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' The underscores and mixed case in the model type name must be kept as written, because the
''' framework matches that string against the model.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ChildEmergencyContact_lstContact_Result")>
<DataContractAttribute(IsReference:=True)>
Public Class ChildEmergencyContact_lstContact_Result
    Inherits ComplexObject

    ''' <summary>
    ''' _ID and _ContactInfoTypeID are plain Int32 fields, so an instance made with New rather than
    ''' the factory reads 0 for both, which cannot be told apart from a real 0.
    ''' </summary>
    Private _ID As Global.System.Int32
    Private _Name As Global.System.String
    ''' <summary>
    ''' ContactTypeID is a nullable Byte, so it only holds 0 to 255 or Nothing.
    ''' </summary>
    Private _ContactTypeID As Nullable(Of Global.System.Byte)
    Private _ContactInfoTypeID As Global.System.Int32
    Private _HomePhoneNumber As Global.System.String
    ''' <summary>
    ''' The three AddSMS members are nullable Bytes, each set independently of whether its matching
    ''' number is present.
    ''' </summary>
    Private _HomePhoneAddSMS As Nullable(Of Global.System.Byte)
    Private _WorkPhoneNumber As Global.System.String
    ''' <summary>
    ''' Extension is stored apart from WorkPhoneNumber and may be set while the number is Nothing.
    ''' </summary>
    Private _Extension As Global.System.String
    Private _WorkPhoneAddSMS As Nullable(Of Global.System.Byte)
    ''' <summary>
    ''' The field and property keep the capital H in CellPHoneNumber. The string given to
    ''' ReportPropertyChanging must match that spelling, not CellPhoneNumber.
    ''' </summary>
    Private _CellPHoneNumber As Global.System.String
    Private _CellPhoneAddSMS As Nullable(Of Global.System.Byte)

    ''' <summary>
    ''' Only ID and ContactInfoTypeID are required, and the name, numbers and flags stay Nothing
    ''' until set.
    ''' </summary>
    Public Shared Function CreateChildEmergencyContact_lstContact_Result(id As Global.System.Int32, contactInfoTypeID As Global.System.Int32) As ChildEmergencyContact_lstContact_Result
        ' Each of the two assignments raises its own Changing and Changed pair, even though the
        ' object is brand new.
        Dim item As New ChildEmergencyContact_lstContact_Result()
        item.ID = id
        item.ContactInfoTypeID = contactInfoTypeID
        Return item
    End Function

    ''' <summary>
    ''' IsNullable:=False here matches the Int32 type, unlike the nullable members that follow.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Global.System.Int32
        Get
            Return _ID
        End Get
        Set(value As Global.System.Int32)
            ReportPropertyChanging("ID")
            _ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Name As Global.System.String
        Get
            Return _Name
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("Name")
            ' The True argument marks the string as nullable, so SetValidValue returns both
            ' Nothing and any text unchanged instead of throwing.
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ContactTypeID As Nullable(Of Global.System.Byte)
        Get
            Return _ContactTypeID
        End Get
        Set(value As Nullable(Of Global.System.Byte))
            ReportPropertyChanging("ContactTypeID")
            ' The Nullable(Of Byte) overload accepts Nothing. A caller's Integer above 255 fails
            ' when it is converted to Byte, before this setter runs.
            _ContactTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ContactTypeID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ContactInfoTypeID As Global.System.Int32
        Get
            Return _ContactInfoTypeID
        End Get
        Set(value As Global.System.Int32)
            ReportPropertyChanging("ContactInfoTypeID")
            ' ContactInfoTypeID is an Int32 and ContactTypeID is a Byte, so their ranges differ,
            ' and nothing here ties one value to the other.
            _ContactInfoTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ContactInfoTypeID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HomePhoneNumber As Global.System.String
        Get
            Return _HomePhoneNumber
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("HomePhoneNumber")
            ' A phone number is stored as the raw string with no format, digit or length check, so
            ' spaces and punctuation are kept.
            _HomePhoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("HomePhoneNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HomePhoneAddSMS As Nullable(Of Global.System.Byte)
        Get
            Return _HomePhoneAddSMS
        End Get
        Set(value As Nullable(Of Global.System.Byte))
            ReportPropertyChanging("HomePhoneAddSMS")
            ' The flag is stored as a number rather than a Boolean, so a value such as 2 is
            ' accepted as readily as 0 or 1.
            _HomePhoneAddSMS = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("HomePhoneAddSMS")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property WorkPhoneNumber As Global.System.String
        Get
            Return _WorkPhoneNumber
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("WorkPhoneNumber")
            ' Setting WorkPhoneNumber to Nothing does not clear Extension or WorkPhoneAddSMS, so
            ' each must be set on its own.
            _WorkPhoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("WorkPhoneNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Extension As Global.System.String
        Get
            Return _Extension
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("Extension")
            _Extension = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Extension")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property WorkPhoneAddSMS As Nullable(Of Global.System.Byte)
        Get
            Return _WorkPhoneAddSMS
        End Get
        Set(value As Nullable(Of Global.System.Byte))
            ReportPropertyChanging("WorkPhoneAddSMS")
            ' The same Nullable(Of Byte) handling as HomePhoneAddSMS applies: Nothing is stored
            ' and raises both notifications.
            _WorkPhoneAddSMS = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WorkPhoneAddSMS")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CellPHoneNumber As Global.System.String
        Get
            Return _CellPHoneNumber
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("CellPHoneNumber")
            _CellPHoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CellPHoneNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CellPhoneAddSMS As Nullable(Of Global.System.Byte)
        Get
            Return _CellPhoneAddSMS
        End Get
        Set(value As Nullable(Of Global.System.Byte))
            ReportPropertyChanging("CellPhoneAddSMS")
            ' This member is spelled with a lower-case h, CellPhoneAddSMS, so the cell number and
            ' its flag differ in spelling, and each string literal must follow its own property
            ' name.
            _CellPhoneAddSMS = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CellPhoneAddSMS")
        End Set
    End Property
End Class
