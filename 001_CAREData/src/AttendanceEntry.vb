' Maps one attendance record, a child's care on a given date with hours and meal flags, to an
' Entity Framework object-layer entity. Each mapped scalar property keeps its value in a private
' field and reports changes to the change tracker. The related child, provider, care time and
' payment type are each reached through a RelationshipManager reference, and detail rows through a
' collection. Unmapped helper properties on top of those references expose the foreign-key IDs and
' display names, so callers can set a link by ID without loading the related entity.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AttendanceEntry")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class AttendanceEntry
    Inherits EntityObject

    ''' <summary>
    ''' Backing fields for the mapped scalars; code should write them only through the property
    ''' setters, or the change tracker never hears of the change.
    ''' </summary>
    Private _ID As Integer
    Private _AttendanceDate As Date
    Private _TotalHours As Nullable(Of Decimal)
    Private _Breakfast As Boolean
    Private _Lunch As Boolean
    Private _Snack As Boolean
    Private _Dinner As Boolean
    Private _ClassroomID As Nullable(Of Integer)
    ''' <summary>
    ''' These public fields and IsEnrolledDay carry neither EDM nor DataMember attributes, so the
    ''' entity mapping does not persist them, and with DataContract applied the data-contract
    ''' serializer leaves them out.
    ''' </summary>
    Public _ChildFirstName As String
    Public _ChildLastName As String
    Public IsEnrolledDay As Boolean

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets only the non-nullable scalars; TotalHours and ClassroomID stay Nothing and no
    ''' relationship is linked. For example, CreateAttendanceEntry(5, d, True, False, True, False)
    ''' gives ID 5 with breakfast and snack marked.
    ''' </summary>
    Public Shared Function CreateAttendanceEntry(id As Integer, attendanceDate As Date, breakfast As Boolean, lunch As Boolean, snack As Boolean, dinner As Boolean) As AttendanceEntry
        Return New AttendanceEntry With {.ID = id, .AttendanceDate = attendanceDate, .Breakfast = breakfast, .Lunch = lunch, .Snack = snack, .Dinner = dinner}
    End Function

    ''' <summary>
    ''' Entity key property; together with the entity set it identifies the row, so changing it on
    ''' an attached entity alters the entity's identity.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Reports only a real change of the key, so assigning the current ID again raises no
            ' change notification; the other setters have no such check.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AttendanceDate As Date
        Get
            Return _AttendanceDate
        End Get
        Set(value As Date)
            ' This setter and the other non-key setters report changing and changed on every
            ' assignment, even when the value is the same as before.
            ReportPropertyChanging("AttendanceDate")
            _AttendanceDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AttendanceDate")
        End Set
    End Property

    ''' <summary>
    ''' Nullable in the model, so Nothing is a legal value for hours not yet recorded.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TotalHours As Nullable(Of Decimal)
        Get
            Return _TotalHours
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("TotalHours")
            _TotalHours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalHours")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Breakfast As Boolean
        Get
            Return _Breakfast
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Breakfast")
            _Breakfast = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Breakfast")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Lunch As Boolean
        Get
            Return _Lunch
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Lunch")
            _Lunch = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Lunch")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Snack As Boolean
        Get
            Return _Snack
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Snack")
            _Snack = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Snack")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Dinner As Boolean
        Get
            Return _Dinner
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Dinner")
            _Dinner = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Dinner")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ClassroomID As Nullable(Of Integer)
        Get
            Return _ClassroomID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ClassroomID")
            _ClassroomID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClassroomID")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep XML and SOAP serialization from following the relationship,
    ''' while DataMember still includes it for the data-contract serializer. IsReference on the
    ''' class preserves shared references and cycles there.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendance_tblChild", "Child")>
    Public Property Child As Child
        Get
            ' Returns the related Child held by the reference. It is Nothing when the child is not
            ' loaded or attached, even if the reference already has a key.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblAttendance_tblChild", "Child").Value
        End Get
        Set(value As Child)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblAttendance_tblChild", "Child").Value = value
        End Set
    End Property

    ''' <summary>
    ''' The relationship name and role given here must match those in the Child property and the
    ''' model attribute, or the manager resolves a different end.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ChildReference As EntityReference(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblAttendance_tblChild", "Child")
        End Get
        Set(value As EntityReference(Of Child))
            ' Assigning Nothing is ignored, so the existing reference stays in place. The same
            ' guard appears in each Reference and collection setter below.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblAttendance_tblChild", "Child", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendance_tblProvider", "Provider")>
    Public Property Provider As Provider
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblAttendance_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblAttendance_tblProvider", "Provider").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ProviderReference As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblAttendance_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblAttendance_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendance_tlkpCareTime", "CareTime")>
    Public Property CareTime As CareTime
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblAttendance_tlkpCareTime", "CareTime").Value
        End Get
        Set(value As CareTime)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblAttendance_tlkpCareTime", "CareTime").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property CareTimeReference As EntityReference(Of CareTime)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblAttendance_tlkpCareTime", "CareTime")
        End Get
        Set(value As EntityReference(Of CareTime))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CareTime)("CAREData.FK_tblAttendance_tlkpCareTime", "CareTime", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendance_tlkpPaymentType", "PaymentType")>
    Public Property PaymentType As PaymentType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblAttendance_tlkpPaymentType", "PaymentType").Value
        End Get
        Set(value As PaymentType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblAttendance_tlkpPaymentType", "PaymentType").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property PaymentTypeReference As EntityReference(Of PaymentType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblAttendance_tlkpPaymentType", "PaymentType")
        End Get
        Set(value As EntityReference(Of PaymentType))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentType)("CAREData.FK_tblAttendance_tlkpPaymentType", "PaymentType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' One attendance entry has many detail rows; the association is keyed by the role name
    ''' tblAttendanceDetail and not by the property name.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceDetail_tblAttendance", "tblAttendanceDetail")>
    Public Property AttendanceEntryDetails As EntityCollection(Of AttendanceEntryDetail)
        Get
            ' The relationship manager supplies the collection for this role, so callers add and
            ' remove details through it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceEntryDetail)("CAREData.FK_tblAttendanceDetail_tblAttendance", "tblAttendanceDetail")
        End Get
        Set(value As EntityCollection(Of AttendanceEntryDetail))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceEntryDetail)("CAREData.FK_tblAttendanceDetail_tblAttendance", "tblAttendanceDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Exposes the child foreign key read from the reference's EntityKey, so it works before the
    ''' Child entity is loaded.
    ''' </summary>
    Public Property ChildID As Integer
        Get
            If Me.ChildReference.EntityKey Is Nothing Then
                ' In an Integer property, Return Nothing yields 0, so "no child linked" cannot be
                ' told apart from a key value of 0.
                Return Nothing
            Else
                ' Takes the first key value, which holds because the key has a single ID member; a
                ' key of ID 42 returns 42.
                Return CType(ChildReference.EntityKey.EntityKeyValues(0).Value, Integer)
            End If

        End Get
        Set(value As Integer)
            ' Replaces the reference key with one built for entity set CAREEntities.Children. It
            ' does not load the child, so Child stays Nothing until it is fetched.
            Me.ChildReference.EntityKey = New System.Data.Entity.Core.EntityKey("CAREEntities.Children", "ID", value)
        End Set
    End Property
    ''' <summary>
    ''' Reads the name from the related Child, not from the _ChildFirstName field written by the
    ''' setter.
    ''' </summary>
    Public Property ChildFirstName As String
        Get
            If Me.ChildReference.EntityKey Is Nothing Then
                Return ""
            Else
                ' A key can be present while the child is not loaded, for example just after
                ' ChildID is set. This branch returns an empty string in that case instead of
                ' failing on Nothing.
                If Me.Child Is Nothing Then
                    Return ""
                Else
                    Return Me.Child.FirstName
                End If
            End If
        End Get
        Set(value As String)
            _ChildFirstName = value
        End Set
    End Property
    Public Property ChildLastName As String
        Get
            If Me.ChildReference.EntityKey Is Nothing Then
                Return ""
            Else
                If Me.Child Is Nothing Then
                    Return ""
                Else
                    Return Me.Child.LastName
                End If
            End If
        End Get
        Set(value As String)
            _ChildLastName = value
        End Set
    End Property
    ''' <summary>
    ''' Works like ChildID. Without a provider key it returns 0; a key built from the value 7
    ''' returns 7.
    ''' </summary>
    Public Property ProviderID As Integer
        Get
            If Me.ProviderReference.EntityKey Is Nothing Then
                Return Nothing
            Else
                Return CType(ProviderReference.EntityKey.EntityKeyValues(0).Value, Integer)
            End If

        End Get
        Set(value As Integer)
            Me.ProviderReference.EntityKey = New System.Data.Entity.Core.EntityKey("CAREEntities.Providers", "ID", value)
        End Set
    End Property
    ''' <summary>
    ''' Reports an empty string both when no provider is linked and when the linked provider is not
    ''' loaded.
    ''' </summary>
    Public ReadOnly Property ProviderName As String
        Get
            If Me.ProviderReference.EntityKey Is Nothing Then
                Return ""
            Else
                If Me.Provider Is Nothing Then
                    Return ""
                Else
                    Return Me.Provider.Name
                End If
            End If
        End Get
    End Property
    ''' <summary>
    ''' Byte-typed because the payment type key is read back with CType to Byte. Return Nothing in
    ''' the getter yields 0.
    ''' </summary>
    Public Property PaymentTypeID As Byte
        Get
            If Me.PaymentTypeReference.EntityKey Is Nothing Then
                Return Nothing
            Else
                Return CType(PaymentTypeReference.EntityKey.EntityKeyValues(0).Value, Byte)
            End If

        End Get
        Set(value As Byte)
            ' The key value is boxed as a Byte, so its type matches the Byte that the getter
            ' converts back.
            Me.PaymentTypeReference.EntityKey = New System.Data.Entity.Core.EntityKey("CAREEntities.PaymentTypes", "ID", value)
        End Set
    End Property
    Public ReadOnly Property PaymentTypeName As String
        Get
            If Me.PaymentTypeReference.EntityKey Is Nothing Then
                Return ""
            Else
                If Me.PaymentType Is Nothing Then
                    Return ""
                Else
                    Return Me.PaymentType.Name
                End If
            End If
        End Get
    End Property
    ''' <summary>
    ''' Same pattern as ChildID against entity set CAREEntities.CareTimes, returning 0 when no key
    ''' is set.
    ''' </summary>
    Public Property CareTimeID As Integer
        Get
            If Me.CareTimeReference.EntityKey Is Nothing Then
                Return Nothing
            Else
                Return CType(CareTimeReference.EntityKey.EntityKeyValues(0).Value, Integer)
            End If

        End Get
        Set(value As Integer)
            Me.CareTimeReference.EntityKey = New System.Data.Entity.Core.EntityKey("CAREEntities.CareTimes", "ID", value)
        End Set
    End Property
    ''' <summary>
    ''' Returns the care time's Name only when both the key and the loaded entity exist; otherwise
    ''' it returns an empty string.
    ''' </summary>
    Public ReadOnly Property CareTimeName As String
        Get
            If Me.CareTimeReference.EntityKey Is Nothing Then
                Return ""
            Else
                If Me.CareTime Is Nothing Then
                    Return ""
                Else
                    Return Me.CareTime.Name
                End If
            End If
        End Get
    End Property
    Public Property ProgramID As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property
    Public ReadOnly Property ProgramName As String
        Get
            Return ""
        End Get
    End Property
End Class
