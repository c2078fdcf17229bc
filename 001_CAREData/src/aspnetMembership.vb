' Entity for aspnet_Membership (membership record of an aspnetUsers row, ID = UserId); columns as the mapping views give them.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Mapped to the CAREData.aspnetMembership entity type. The data contract's IsReference keeps a
''' membership that appears twice in one serialized graph as a single object.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="aspnetMembership"),  _
 DataContract(IsReference:=true)>  _
Public Class aspnetMembership
    Inherits EntityObject
    
    ''' <summary>
    ''' ApplicationId is not part of the key. Its setter has no equality guard, so each assignment
    ''' is reported to change tracking, and it may change on an attached entity.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ApplicationId() As Guid
        Get
            Return Me._ApplicationId
        End Get
        Set
            Me.ReportPropertyChanging("ApplicationId")
            Me._ApplicationId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ApplicationId")
        End Set
    End Property
    Private _ApplicationId As Guid
    
    ''' <summary>
    ''' ID alone is the key. Because of the guard, reassigning the current value reports nothing,
    ''' while assigning a different Guid to an entity the context tracks throws. A new key must
    ''' therefore be set before the entity is attached or added.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Guid
        Get
            Return Me._ID
        End Get
        Set
            ' Guids compare by value here, so an equal Guid obtained from elsewhere counts as
            ' unchanged and raises no notifications.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Guid
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Password() As String
        Get
            Return Me._Password
        End Get
        Set
            Me.ReportPropertyChanging("Password")
            ' With false, SetValidValue throws a ConstraintException for Nothing, so Password must
            ' be given a string, possibly empty. The value is stored exactly as assigned, with no
            ' hashing or encoding in this class.
            Me._Password = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Password")
        End Set
    End Property
    Private _Password As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PasswordFormat() As Integer
        Get
            Return Me._PasswordFormat
        End Get
        Set
            Me.ReportPropertyChanging("PasswordFormat")
            ' PasswordFormat is stored as a bare Integer. This class gives its values no meaning
            ' and does not check Password against it.
            Me._PasswordFormat = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PasswordFormat")
        End Set
    End Property
    Private _PasswordFormat As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PasswordSalt() As String
        Get
            Return Me._PasswordSalt
        End Get
        Set
            Me.ReportPropertyChanging("PasswordSalt")
            ' Same non-null rule as Password. Because ReportPropertyChanging runs before
            ' SetValidValue, assigning Nothing reports a change as starting, then throws before
            ' the field or the changed notice is reached, so the old salt stays.
            Me._PasswordSalt = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PasswordSalt")
        End Set
    End Property
    Private _PasswordSalt As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MobilePIN() As String
        Get
            Return Me._MobilePIN
        End Get
        Set
            Me.ReportPropertyChanging("MobilePIN")
            ' Nullable: Nothing is accepted and stored, and no length or content check is made
            ' here.
            Me._MobilePIN = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MobilePIN")
        End Set
    End Property
    Private _MobilePIN As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Email() As String
        Get
            Return Me._Email
        End Get
        Set
            Me.ReportPropertyChanging("Email")
            ' Email is nullable and stored as given, with no format check and no lowering.
            Me._Email = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Email")
        End Set
    End Property
    Private _Email As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LoweredEmail() As String
        Get
            Return Me._LoweredEmail
        End Get
        Set
            Me.ReportPropertyChanging("LoweredEmail")
            ' LoweredEmail holds exactly what is assigned. This class never derives it from Email,
            ' so setting Email leaves this field as it was.
            Me._LoweredEmail = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LoweredEmail")
        End Set
    End Property
    Private _LoweredEmail As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PasswordQuestion() As String
        Get
            Return Me._PasswordQuestion
        End Get
        Set
            Me.ReportPropertyChanging("PasswordQuestion")
            ' PasswordQuestion and PasswordAnswer may each be Nothing independently; nothing here
            ' requires an answer when a question is set.
            Me._PasswordQuestion = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PasswordQuestion")
        End Set
    End Property
    Private _PasswordQuestion As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PasswordAnswer() As String
        Get
            Return Me._PasswordAnswer
        End Get
        Set
            Me.ReportPropertyChanging("PasswordAnswer")
            ' Setting PasswordAnswer does not touch FailedPasswordAnswerAttemptCount or its window
            ' start.
            Me._PasswordAnswer = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PasswordAnswer")
        End Set
    End Property
    Private _PasswordAnswer As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IsApproved() As Boolean
        Get
            Return Me._IsApproved
        End Get
        Set
            Me.ReportPropertyChanging("IsApproved")
            ' IsApproved and IsLockedOut are plain non-nullable flags. A new entity holds False
            ' for both until they are assigned.
            Me._IsApproved = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IsApproved")
        End Set
    End Property
    Private _IsApproved As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IsLockedOut() As Boolean
        Get
            Return Me._IsLockedOut
        End Get
        Set
            Me.ReportPropertyChanging("IsLockedOut")
            Me._IsLockedOut = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IsLockedOut")
        End Set
    End Property
    Private _IsLockedOut As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CreateDate() As Date
        Get
            Return Me._CreateDate
        End Get
        Set
            Me.ReportPropertyChanging("CreateDate")
            ' Every Date column in this class is non-nullable. A new entity that never sets one
            ' keeps Date.MinValue, midnight on 1 January of year 1, since a Date cannot hold
            ' Nothing.
            Me._CreateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreateDate")
        End Set
    End Property
    Private _CreateDate As Date
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastLoginDate() As Date
        Get
            Return Me._LastLoginDate
        End Get
        Set
            Me.ReportPropertyChanging("LastLoginDate")
            ' No code in this class updates LastLoginDate; it changes only when assigned.
            Me._LastLoginDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastLoginDate")
        End Set
    End Property
    Private _LastLoginDate As Date
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastPasswordChangedDate() As Date
        Get
            Return Me._LastPasswordChangedDate
        End Get
        Set
            Me.ReportPropertyChanging("LastPasswordChangedDate")
            Me._LastPasswordChangedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastPasswordChangedDate")
        End Set
    End Property
    Private _LastPasswordChangedDate As Date
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastLockoutDate() As Date
        Get
            Return Me._LastLockoutDate
        End Get
        Set
            Me.ReportPropertyChanging("LastLockoutDate")
            ' LastLockoutDate is separate from IsLockedOut. Setting the flag does not stamp this
            ' date, and setting this date does not set the flag.
            Me._LastLockoutDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastLockoutDate")
        End Set
    End Property
    Private _LastLockoutDate As Date
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FailedPasswordAttemptCount() As Integer
        Get
            Return Me._FailedPasswordAttemptCount
        End Get
        Set
            Me.ReportPropertyChanging("FailedPasswordAttemptCount")
            ' The attempt counters and their window starts are separate columns. No setter here
            ' increments a count or resets it when its window date changes, so each value changes
            ' only through its own assignment.
            Me._FailedPasswordAttemptCount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FailedPasswordAttemptCount")
        End Set
    End Property
    Private _FailedPasswordAttemptCount As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FailedPasswordAttemptWindowStart() As Date
        Get
            Return Me._FailedPasswordAttemptWindowStart
        End Get
        Set
            Me.ReportPropertyChanging("FailedPasswordAttemptWindowStart")
            Me._FailedPasswordAttemptWindowStart = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FailedPasswordAttemptWindowStart")
        End Set
    End Property
    Private _FailedPasswordAttemptWindowStart As Date
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FailedPasswordAnswerAttemptCount() As Integer
        Get
            Return Me._FailedPasswordAnswerAttemptCount
        End Get
        Set
            Me.ReportPropertyChanging("FailedPasswordAnswerAttemptCount")
            ' FailedPasswordAnswerAttemptCount is independent of FailedPasswordAttemptCount;
            ' resetting one leaves the other as it was.
            Me._FailedPasswordAnswerAttemptCount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FailedPasswordAnswerAttemptCount")
        End Set
    End Property
    Private _FailedPasswordAnswerAttemptCount As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FailedPasswordAnswerAttemptWindowStart() As Date
        Get
            Return Me._FailedPasswordAnswerAttemptWindowStart
        End Get
        Set
            Me.ReportPropertyChanging("FailedPasswordAnswerAttemptWindowStart")
            Me._FailedPasswordAnswerAttemptWindowStart = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FailedPasswordAnswerAttemptWindowStart")
        End Set
    End Property
    Private _FailedPasswordAnswerAttemptWindowStart As Date
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Comment() As String
        Get
            Return Me._Comment
        End Get
        Set
            Me.ReportPropertyChanging("Comment")
            ' Comment accepts Nothing. Like every setter in this class, it reports changing,
            ' stores the value, then reports changed, in that order.
            Me._Comment = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Comment")
        End Set
    End Property
    Private _Comment As String
End Class
