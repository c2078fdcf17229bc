' Holds one row of user data as a serializable Entity Framework complex object: identity, logon
' and password timing, two login flags, two division memberships with admin flags, and contact and
' machine fields. A shared factory fills every non-nullable property through the setters, and the
' nullable ones stay Nothing until assigned. Each setter runs the same fixed sequence: a partial
' Changing hook, ReportPropertyChanging, validation and storage through
' StructuralObject.SetValidValue, ReportPropertyChanged, and a partial Changed hook. Because the
' class is Partial, another part can implement any hook to react to a single property change
' without touching this code.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses

<Serializable()>
<EdmComplexType(NamespaceName:="CAREData", Name:="sfrmSearch_User_Result")>
<DataContract(IsReference:=True)>
Partial Public Class sfrmSearch_User_Result
        Inherits ComplexObject

#Region "Factory Method"

        ''' <summary>
        ''' Create a new sfrmSearch_User_Result object.
        ''' </summary>
        ''' <param name="userID">Initial value of the UserID property.</param>
        ''' <param name="groupID">Initial value of the GroupID property.</param>
        ''' <param name="logon">Initial value of the Logon property.</param>
        ''' <param name="passwordDate">Initial value of the PasswordDate property.</param>
        ''' <param name="passwordExpirationDays">Initial value of the PasswordExpirationDays property.</param>
        ''' <param name="forcePasswordChange">Initial value of the ForcePasswordChange property.</param>
        ''' <param name="loggedIn">Initial value of the LoggedIn property.</param>
        ''' <param name="wLLoggedIn">Initial value of the WLLoggedIn property.</param>
        ''' <param name="divisionID">Initial value of the DivisionID property.</param>
        ''' <param name="divisionAdmin">Initial value of the DivisionAdmin property.</param>
        ''' <param name="cELDivisionID">Initial value of the CELDivisionID property.</param>
        ''' <param name="cELDivisionAdmin">Initial value of the CELDivisionAdmin property.</param>
        ''' <param name="inactive">Initial value of the Inactive property.</param>
        Public Shared Function CreatesfrmSearch_User_Result(userID As Int32, groupID As Int32, logon As String, passwordDate As Date, passwordExpirationDays As Int32, forcePasswordChange As Boolean, loggedIn As Boolean, wLLoggedIn As Boolean, divisionID As Int32, divisionAdmin As Boolean, cELDivisionID As Int32, cELDivisionAdmin As Boolean, inactive As Boolean) As sfrmSearch_User_Result
            ' The factory assigns through the public properties rather than the backing fields, so
            ' each value gets the same validation, hooks and change reports as a later assignment
            ' would. It takes only the thirteen non-nullable members. FirstName, LastName,
            ' Password, HostName, CELAgencyID, CELIPAddress, MachineKey, Email and SMSCaseloadOnly
            ' keep their default of Nothing.
            Dim sfrmSearch_User_Result As New sfrmSearch_User_Result()
            sfrmSearch_User_Result.UserID = userID
            sfrmSearch_User_Result.GroupID = groupID
            ' Logon is the only string among the parameters, and its setter rejects Nothing. If
            ' logon is passed as Nothing, the factory throws here and returns no object; the
            ' assignments above it are simply discarded.
            sfrmSearch_User_Result.Logon = logon
            ' PasswordDate is a value type, so it cannot hold null. Passing Nothing yields
            ' Date.MinValue, and the setter applies no range check.
            sfrmSearch_User_Result.PasswordDate = passwordDate
            sfrmSearch_User_Result.PasswordExpirationDays = passwordExpirationDays
            sfrmSearch_User_Result.ForcePasswordChange = forcePasswordChange
            sfrmSearch_User_Result.LoggedIn = loggedIn
            sfrmSearch_User_Result.WLLoggedIn = wLLoggedIn
            sfrmSearch_User_Result.DivisionID = divisionID
            sfrmSearch_User_Result.DivisionAdmin = divisionAdmin
            sfrmSearch_User_Result.CELDivisionID = cELDivisionID
            sfrmSearch_User_Result.CELDivisionAdmin = cELDivisionAdmin
            ' The order of these assignments has no effect, because no setter reads any other
            ' property of the object.
            sfrmSearch_User_Result.Inactive = inactive
            Return sfrmSearch_User_Result
        End Function

#End Region

#Region "Simple Properties"

        ''' <summary>
        ''' A complex type has no key of its own, so EntityKeyProperty is False. IsNullable False
        ''' agrees with the Int32 type, where assigning Nothing gives 0 rather than null.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember()>
        Public Property UserID() As Int32
            Get
                Return Me._UserID
            End Get
            Set(value As Int32)
                ' The Changing hook runs first, so an implementation elsewhere in the partial
                ' class sees the incoming value while _UserID still holds the old one. If no part
                ' implements the hook, the call does nothing.
                Me.OnUserIDChanging(value)
                ' ReportPropertyChanging and ReportPropertyChanged must bracket the field write.
                ' Together they raise PropertyChanging and PropertyChanged and let a tracking
                ' parent entity record that this member changed.
                Me.ReportPropertyChanging("UserID")
                ' For Int32, SetValidValue returns the value unchanged. The call keeps this setter
                ' shaped like the string setters, which do validate.
                Me._UserID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("UserID")
                ' The Changed hook runs only after the new value is stored and reported, so it can
                ' read UserID back and get the new value.
                Me.OnUserIDChanged()
            End Set
        End Property
        ''' <summary>
        ''' Code should write through the property, not this field directly, because a direct write
        ''' skips both hooks and all change notification.
        ''' </summary>
        Private _UserID As Int32
        Partial Private Sub OnUserIDChanging(value As Int32)
        End Sub
        Partial Private Sub OnUserIDChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember()>
        Public Property GroupID() As Int32
            Get
                Return Me._GroupID
            End Get
            Set(value As Int32)
                Me.OnGroupIDChanging(value)
                Me.ReportPropertyChanging("GroupID")
                ' GroupID accepts any Int32, including zero or negative values; no lookup or range
                ' is enforced here.
                Me._GroupID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("GroupID")
                Me.OnGroupIDChanged()
            End Set
        End Property
        Private _GroupID As Int32
        Partial Private Sub OnGroupIDChanging(value As Int32)
        End Sub
        Partial Private Sub OnGroupIDChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <DataMember()>
        Public Property FirstName() As String
            Get
                Return Me._FirstName
            End Get
            Set(value As String)
                Me.OnFirstNameChanging(value)
                Me.ReportPropertyChanging("FirstName")
                ' Passing True to SetValidValue lets Nothing through, matching IsNullable True on
                ' the attribute. An empty string is stored unchanged.
                Me._FirstName = StructuralObject.SetValidValue(value, True)
                Me.ReportPropertyChanged("FirstName")
                Me.OnFirstNameChanged()
            End Set
        End Property
        Private _FirstName As String
        Partial Private Sub OnFirstNameChanging(value As String)
        End Sub
        Partial Private Sub OnFirstNameChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <DataMember()>
        Public Property LastName() As String
            Get
                Return Me._LastName
            End Get
            Set(value As String)
                Me.OnLastNameChanging(value)
                Me.ReportPropertyChanging("LastName")
                ' LastName behaves exactly like FirstName: Nothing and empty strings are both kept
                ' as given.
                Me._LastName = StructuralObject.SetValidValue(value, True)
                Me.ReportPropertyChanged("LastName")
                Me.OnLastNameChanged()
            End Set
        End Property
        Private _LastName As String
        Partial Private Sub OnLastNameChanging(value As String)
        End Sub
        Partial Private Sub OnLastNameChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember()>
        Public Property Logon() As String
            Get
                Return Me._Logon
            End Get
            Set(value As String)
                Me.OnLogonChanging(value)
                Me.ReportPropertyChanging("Logon")
                ' Passing False makes SetValidValue throw a ConstraintException when value is
                ' Nothing. That happens after OnLogonChanging and ReportPropertyChanging have
                ' already run but before the field write, so _Logon keeps its previous value.
                Me._Logon = StructuralObject.SetValidValue(value, False)
                Me.ReportPropertyChanged("Logon")
                Me.OnLogonChanged()
            End Set
        End Property
        Private _Logon As String
        Partial Private Sub OnLogonChanging(value As String)
        End Sub
        Partial Private Sub OnLogonChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <DataMember()>
        Public Property Password() As String
            Get
                Return Me._Password
            End Get
            Set(value As String)
                Me.OnPasswordChanging(value)
                Me.ReportPropertyChanging("Password")
                ' The setter applies only the null allowance, with no transformation. The value is
                ' stored and, through DataMember, serialized exactly as passed.
                Me._Password = StructuralObject.SetValidValue(value, True)
                Me.ReportPropertyChanged("Password")
                Me.OnPasswordChanged()
            End Set
        End Property
        Private _Password As String
        Partial Private Sub OnPasswordChanging(value As String)
        End Sub
        Partial Private Sub OnPasswordChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember()>
        Public Property PasswordDate() As Date
            Get
                Return Me._PasswordDate
            End Get
            Set(value As Date)
                Me.OnPasswordDateChanging(value)
                Me.ReportPropertyChanging("PasswordDate")
                ' The Date overload of SetValidValue passes the value through unchanged. An
                ' instance that was never set holds Date.MinValue.
                Me._PasswordDate = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("PasswordDate")
                Me.OnPasswordDateChanged()
            End Set
        End Property
        Private _PasswordDate As Date
        Partial Private Sub OnPasswordDateChanging(value As Date)
        End Sub
        Partial Private Sub OnPasswordDateChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember()>
        Public Property PasswordExpirationDays() As Int32
            Get
                Return Me._PasswordExpirationDays
            End Get
            Set(value As Int32)
                Me.OnPasswordExpirationDaysChanging(value)
                Me.ReportPropertyChanging("PasswordExpirationDays")
                ' Any Int32 is stored, including 0 and negative numbers; nothing here ties the
                ' value to PasswordDate.
                Me._PasswordExpirationDays = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("PasswordExpirationDays")
                Me.OnPasswordExpirationDaysChanged()
            End Set
        End Property
        Private _PasswordExpirationDays As Int32
        Partial Private Sub OnPasswordExpirationDaysChanging(value As Int32)
        End Sub
        Partial Private Sub OnPasswordExpirationDaysChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember()>
        Public Property ForcePasswordChange() As Boolean
            Get
                Return Me._ForcePasswordChange
            End Get
            Set(value As Boolean)
                Me.OnForcePasswordChangeChanging(value)
                Me.ReportPropertyChanging("ForcePasswordChange")
                ' A new instance starts with False, and only the factory or an explicit assignment
                ' makes it True.
                Me._ForcePasswordChange = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ForcePasswordChange")
                Me.OnForcePasswordChangeChanged()
            End Set
        End Property
        Private _ForcePasswordChange As Boolean
        Partial Private Sub OnForcePasswordChangeChanging(value As Boolean)
        End Sub
        Partial Private Sub OnForcePasswordChangeChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember()>
        Public Property LoggedIn() As Boolean
            Get
                Return Me._LoggedIn
            End Get
            Set(value As Boolean)
                Me.OnLoggedInChanging(value)
                Me.ReportPropertyChanging("LoggedIn")
                ' LoggedIn and WLLoggedIn are independent flags, and setting one never changes the
                ' other.
                Me._LoggedIn = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("LoggedIn")
                Me.OnLoggedInChanged()
            End Set
        End Property
        Private _LoggedIn As Boolean
        Partial Private Sub OnLoggedInChanging(value As Boolean)
        End Sub
        Partial Private Sub OnLoggedInChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember()>
        Public Property WLLoggedIn() As Boolean
            Get
                Return Me._WLLoggedIn
            End Get
            Set(value As Boolean)
                Me.OnWLLoggedInChanging(value)
                Me.ReportPropertyChanging("WLLoggedIn")
                ' WLLoggedIn has its own change notification, so listeners can tell it apart from
                ' LoggedIn by the property name reported.
                Me._WLLoggedIn = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("WLLoggedIn")
                Me.OnWLLoggedInChanged()
            End Set
        End Property
        Private _WLLoggedIn As Boolean
        Partial Private Sub OnWLLoggedInChanging(value As Boolean)
        End Sub
        Partial Private Sub OnWLLoggedInChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <DataMember()>
        Public Property HostName() As String
            Get
                Return Me._HostName
            End Get
            Set(value As String)
                Me.OnHostNameChanging(value)
                Me.ReportPropertyChanging("HostName")
                ' HostName is nullable text and is stored without any format check.
                Me._HostName = StructuralObject.SetValidValue(value, True)
                Me.ReportPropertyChanged("HostName")
                Me.OnHostNameChanged()
            End Set
        End Property
        Private _HostName As String
        Partial Private Sub OnHostNameChanging(value As String)
        End Sub
        Partial Private Sub OnHostNameChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember()>
        Public Property DivisionID() As Int32
            Get
                Return Me._DivisionID
            End Get
            Set(value As Int32)
                Me.OnDivisionIDChanging(value)
                Me.ReportPropertyChanging("DivisionID")
                ' DivisionID and DivisionAdmin have no link to CELDivisionID and CELDivisionAdmin;
                ' each of the four is set and reported on its own.
                Me._DivisionID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DivisionID")
                Me.OnDivisionIDChanged()
            End Set
        End Property
        Private _DivisionID As Int32
        Partial Private Sub OnDivisionIDChanging(value As Int32)
        End Sub
        Partial Private Sub OnDivisionIDChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember()>
        Public Property DivisionAdmin() As Boolean
            Get
                Return Me._DivisionAdmin
            End Get
            Set(value As Boolean)
                Me.OnDivisionAdminChanging(value)
                Me.ReportPropertyChanging("DivisionAdmin")
                Me._DivisionAdmin = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DivisionAdmin")
                Me.OnDivisionAdminChanged()
            End Set
        End Property
        Private _DivisionAdmin As Boolean
        Partial Private Sub OnDivisionAdminChanging(value As Boolean)
        End Sub
        Partial Private Sub OnDivisionAdminChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember()>
        Public Property CELDivisionID() As Int32
            Get
                Return Me._CELDivisionID
            End Get
            Set(value As Int32)
                Me.OnCELDivisionIDChanging(value)
                Me.ReportPropertyChanging("CELDivisionID")
                ' CELDivisionID is non-nullable like DivisionID, so an unset instance reads 0.
                Me._CELDivisionID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CELDivisionID")
                Me.OnCELDivisionIDChanged()
            End Set
        End Property
        Private _CELDivisionID As Int32
        Partial Private Sub OnCELDivisionIDChanging(value As Int32)
        End Sub
        Partial Private Sub OnCELDivisionIDChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember()>
        Public Property CELDivisionAdmin() As Boolean
            Get
                Return Me._CELDivisionAdmin
            End Get
            Set(value As Boolean)
                Me.OnCELDivisionAdminChanging(value)
                Me.ReportPropertyChanging("CELDivisionAdmin")
                Me._CELDivisionAdmin = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CELDivisionAdmin")
                Me.OnCELDivisionAdminChanged()
            End Set
        End Property
        Private _CELDivisionAdmin As Boolean
        Partial Private Sub OnCELDivisionAdminChanging(value As Boolean)
        End Sub
        Partial Private Sub OnCELDivisionAdminChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <DataMember()>
        Public Property CELAgencyID() As System.Nullable(Of Int32)
            Get
                Return Me._CELAgencyID
            End Get
            Set(value As System.Nullable(Of Int32))
                Me.OnCELAgencyIDChanging(value)
                Me.ReportPropertyChanging("CELAgencyID")
                ' The Nullable(Of Int32) overload keeps Nothing as a missing value instead of
                ' turning it into 0. This lets CELAgencyID distinguish "no agency" from agency 0,
                ' which the Int32 IDs above cannot do.
                Me._CELAgencyID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CELAgencyID")
                Me.OnCELAgencyIDChanged()
            End Set
        End Property
        Private _CELAgencyID As System.Nullable(Of Int32)
        Partial Private Sub OnCELAgencyIDChanging(value As System.Nullable(Of Int32))
        End Sub
        Partial Private Sub OnCELAgencyIDChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <DataMember()>
        Public Property CELIPAddress() As String
            Get
                Return Me._CELIPAddress
            End Get
            Set(value As String)
                Me.OnCELIPAddressChanging(value)
                Me.ReportPropertyChanging("CELIPAddress")
                ' The address is kept as plain text with no format check; Nothing is allowed.
                Me._CELIPAddress = StructuralObject.SetValidValue(value, True)
                Me.ReportPropertyChanged("CELIPAddress")
                Me.OnCELIPAddressChanged()
            End Set
        End Property
        Private _CELIPAddress As String
        Partial Private Sub OnCELIPAddressChanging(value As String)
        End Sub
        Partial Private Sub OnCELIPAddressChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember()>
        Public Property Inactive() As Boolean
            Get
                Return Me._Inactive
            End Get
            Set(value As Boolean)
                Me.OnInactiveChanging(value)
                Me.ReportPropertyChanging("Inactive")
                ' Inactive is a plain Boolean here, so an instance that was never set reads as
                ' False.
                Me._Inactive = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Inactive")
                Me.OnInactiveChanged()
            End Set
        End Property
        Private _Inactive As Boolean
        Partial Private Sub OnInactiveChanging(value As Boolean)
        End Sub
        Partial Private Sub OnInactiveChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <DataMember()>
        Public Property MachineKey() As String
            Get
                Return Me._MachineKey
            End Get
            Set(value As String)
                Me.OnMachineKeyChanging(value)
                Me.ReportPropertyChanging("MachineKey")
                ' MachineKey is nullable text and is stored exactly as given.
                Me._MachineKey = StructuralObject.SetValidValue(value, True)
                Me.ReportPropertyChanged("MachineKey")
                Me.OnMachineKeyChanged()
            End Set
        End Property
        Private _MachineKey As String
        Partial Private Sub OnMachineKeyChanging(value As String)
        End Sub
        Partial Private Sub OnMachineKeyChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <DataMember()>
        Public Property Email() As String
            Get
                Return Me._Email
            End Get
            Set(value As String)
                Me.OnEmailChanging(value)
                Me.ReportPropertyChanging("Email")
                ' No email format validation happens here; any string or Nothing is accepted.
                Me._Email = StructuralObject.SetValidValue(value, True)
                Me.ReportPropertyChanged("Email")
                Me.OnEmailChanged()
            End Set
        End Property
        Private _Email As String
        Partial Private Sub OnEmailChanging(value As String)
        End Sub
        Partial Private Sub OnEmailChanged()
        End Sub

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <DataMember()>
        Public Property SMSCaseloadOnly() As System.Nullable(Of Boolean)
            Get
                Return Me._SMSCaseloadOnly
            End Get
            Set(value As System.Nullable(Of Boolean))
                Me.OnSMSCaseloadOnlyChanging(value)
                Me.ReportPropertyChanging("SMSCaseloadOnly")
                ' Nullable(Of Boolean) has three states: Nothing, True and False. Nothing is kept
                ' distinct from False, so callers must handle the unset case themselves.
                Me._SMSCaseloadOnly = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("SMSCaseloadOnly")
                Me.OnSMSCaseloadOnlyChanged()
            End Set
        End Property
        Private _SMSCaseloadOnly As System.Nullable(Of Boolean)
        Partial Private Sub OnSMSCaseloadOnlyChanging(value As System.Nullable(Of Boolean))
        End Sub
        Partial Private Sub OnSMSCaseloadOnlyChanged()
        End Sub

#End Region

    End Class
