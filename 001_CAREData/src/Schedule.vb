' Adds read-only properties to a Schedule that copy fields from its linked Child and Provider into
' plain values, plus settable rate and name properties with defaults. Each getter starts from ""
' or a default date. It reads the linked object only when the reference has an entity key and the
' navigation property is not Nothing, so a missing link gives the default instead of throwing.
Partial Public Class Schedule
    Public Sub New()
        ' Sets EntryDate to the current local date and time when the object is constructed.
        EntryDate = Now
    End Sub
    Public ReadOnly Property ChildFirstName() As String
        Get
            ChildFirstName = ""
            If Not ChildReference.EntityKey Is Nothing Then
                If Not Child Is Nothing Then
                    ChildFirstName = Child.FirstName
                End If
            End If
        End Get
    End Property
    Public ReadOnly Property ChildLastName() As String
        Get
            ChildLastName = ""
            If Not ChildReference.EntityKey Is Nothing Then
                If Not Child Is Nothing Then
                    ChildLastName = Child.LastName
                End If
            End If
        End Get
    End Property
    Public ReadOnly Property ChildBirthDate() As Date
        Get
            ' Nothing on a Date gives DateTime.MinValue, and GetValueOrDefault turns a null
            ' BirthDate into the same value, so callers cannot tell a missing child from a missing
            ' birth date.
            ChildBirthDate = Nothing
            If Not ChildReference.EntityKey Is Nothing Then
                If Not Child Is Nothing Then
                    ChildBirthDate = Child.BirthDate.GetValueOrDefault()
                End If
            End If
        End Get
    End Property
    Public ReadOnly Property ProviderPhone() As String
        Get
            ProviderPhone = ""
            If Not ProviderReference.EntityKey Is Nothing Then
                If Not Provider Is Nothing Then
                    ProviderPhone = Provider.Phone
                End If
            End If
        End Get
    End Property
    Public ReadOnly Property ProviderType() As String
        Get
            ProviderType = ""
            If Not ProviderReference.EntityKey Is Nothing Then
                If Not Provider Is Nothing Then
                    ' The provider's own ProviderType link is checked the same way, so a provider
                    ' with no type still gives "".
                    If Not Provider.ProviderTypeReference.EntityKey Is Nothing Then
                        If Not Provider.ProviderType Is Nothing Then
                            ProviderType = Provider.ProviderType.Name
                        End If
                    End If
                End If
            End If
        End Get
    End Property
    Public ReadOnly Property ProviderNativeLanguage() As String
        Get
            ProviderNativeLanguage = ""
            If Not ProviderReference.EntityKey Is Nothing Then
                If Not Provider Is Nothing Then
                    If Not Provider.NativeLanguageReference.EntityKey Is Nothing Then
                        If Not Provider.NativeLanguage Is Nothing Then
                            ProviderNativeLanguage = Provider.NativeLanguage.Name
                        End If
                    End If
                End If
            End If
        End Get
    End Property
    ''' <summary>
    ''' These auto-properties are not filled from the linked entities; they keep "" or 0 until
    ''' something assigns them.
    ''' </summary>
    Public Property RateType As String = ""
    Public Property ProviderName As String = ""
    Public Property FullTimeRate As Decimal = 0
    Public Property PartTimeRate As Decimal = 0
    Public Property FullFeeRate As Decimal = 0
End Class
