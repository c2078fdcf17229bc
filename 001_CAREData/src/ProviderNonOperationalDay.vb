' Maps the ProviderNonOperationalDay entity of the CAREData model onto an Entity Framework
' EntityObject. It has scalar members backed by private fields plus three navigation pairs:
' provider, classroom and day type. Scalar setters report each write to the change tracker before
' and after it happens. The navigation members keep no field and go straight to the inherited
' relationship manager by association name and role. The day-type association is the same one that
' ProviderNonOperationalDayType exposes as a collection, so the relationship manager keeps both
' ends consistent. CreateProviderNonOperationalDay sets only the four non-nullable members.
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' IsReference on the data contract preserves object identity, so the cycle between a day, its type
''' and that type's day collection serializes without looping.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderNonOperationalDay")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class ProviderNonOperationalDay
    Inherits EntityObject

    ''' <summary>
    ''' Example: CreateProviderNonOperationalDay(10, 4, d, True) gives ID 10, ProviderID 4,
    ''' NonOperationalDate d and NonOperationalPay True. ClassroomID, TypeID, Description,
    ''' NonOperationalDayReimbursed and the update and entry fields stay Nothing.
    ''' </summary>
    Public Shared Function CreateProviderNonOperationalDay(id As Integer, providerID As Integer, nonOperationalDate As Date, nonOperationalPay As Boolean) As ProviderNonOperationalDay
        Return New ProviderNonOperationalDay() With {.ID = id, .ProviderID = providerID, .NonOperationalDate = nonOperationalDate, .NonOperationalPay = nonOperationalPay}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' The guard skips the change reports when the key is re-assigned to its current value,
            ' because the tracker refuses key changes on entities it tracks. Assigning 10 over 10
            ' is silent, while 11 over 10 is reported.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProviderID() As Integer
        Get
            Return Me._ProviderID
        End Get
        Set(value As Integer)
            ' ProviderID has no equality guard, and this class does not keep it in step with the
            ' Provider navigation; the two are assigned independently.
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NonOperationalDate() As Date
        Get
            Return Me._NonOperationalDate
        End Get
        Set(value As Date)
            ' NonOperationalDate is a non-nullable Date, so an instance built with New rather than
            ' the factory carries Date's default value until it is assigned.
            Me.ReportPropertyChanging("NonOperationalDate")
            Me._NonOperationalDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonOperationalDate")
        End Set
    End Property
    Private _NonOperationalDate As Date

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NonOperationalPay() As Boolean
        Get
            Return Me._NonOperationalPay
        End Get
        Set(value As Boolean)
            ' NonOperationalPay is a required two-state Boolean. NonOperationalDayReimbursed
            ' further down is Nullable(Of Boolean) and so also has an unset state.
            Me.ReportPropertyChanging("NonOperationalPay")
            Me._NonOperationalPay = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonOperationalPay")
        End Set
    End Property
    Private _NonOperationalPay As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateUserID() As Nullable(Of Integer)
        Get
            Return Me._UpdateUserID
        End Get
        Set(value As Nullable(Of Integer))
            ' The update and entry user and date members are nullable and never filled by this
            ' class; they hold whatever the calling code assigns.
            Me.ReportPropertyChanging("UpdateUserID")
            Me._UpdateUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateDate() As Nullable(Of Date)
        Get
            Return Me._UpdateDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryUserID() As Nullable(Of Integer)
        Get
            Return Me._EntryUserID
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("EntryUserID")
            Me._EntryUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryDate() As Nullable(Of Date)
        Get
            Return Me._EntryDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ClassroomID() As Nullable(Of Integer)
        Get
            Return Me._ClassroomID
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("ClassroomID")
            ' ClassroomID is optional. A Nothing here and a Nothing from the Classroom navigation
            ' are separate states that this class does not reconcile.
            Me._ClassroomID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClassroomID")
        End Set
    End Property
    Private _ClassroomID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Description")
            ' True lets Description be Nothing; with False, SetValidValue would throw a
            ' ConstraintException for Nothing before the field changes.
            Me._Description = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TypeID() As Nullable(Of Integer)
        Get
            Return Me._TypeID
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("TypeID")
            ' TypeID is the optional scalar counterpart of the ProviderNonOperationalDayType
            ' navigation, and it too is set independently of that navigation.
            Me._TypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TypeID")
        End Set
    End Property
    Private _TypeID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NonOperationalDayReimbursed() As Nullable(Of Boolean)
        Get
            Return Me._NonOperationalDayReimbursed
        End Get
        Set(value As Nullable(Of Boolean))
            ' Nothing, True and False are three distinct stored values; SetValidValue passes the
            ' nullable value through unchanged.
            Me.ReportPropertyChanging("NonOperationalDayReimbursed")
            Me._NonOperationalDayReimbursed = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonOperationalDayReimbursed")
        End Set
    End Property
    Private _NonOperationalDayReimbursed As Nullable(Of Boolean)

    ''' <summary>
    ''' Returns the related Provider through the provider association. XmlIgnore and SoapIgnore hide
    ''' it from XML and SOAP serializers, while DataMember keeps it in data-contract output.
    ''' Assigning Nothing removes the relationship.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderNonOperationalDays_tblProvider", "Provider")>
    Public Property Provider() As Provider
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderNonOperationalDays_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderNonOperationalDays_tblProvider", "Provider").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the EntityReference itself, for explicit loading or key access. Browsable False
    ''' keeps it out of designer property grids.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderNonOperationalDays_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            ' Nothing is ignored, so an existing reference survives. A non-null reference, such as
            ' one rebuilt by the data-contract serializer, is attached through
            ' InitializeRelatedReference.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tlnkProviderNonOperationalDays_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as Provider, on the classroom association. The value is Nothing when no
    ''' classroom is related or loaded.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderNonOperationalDays_tblClassroom", "Classroom")>
    Public Property Classroom() As Classroom
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tlnkProviderNonOperationalDays_tblClassroom", "Classroom").Value
        End Get
        Set(value As Classroom)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tlnkProviderNonOperationalDays_tblClassroom", "Classroom").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ClassroomReference() As EntityReference(Of Classroom)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tlnkProviderNonOperationalDays_tblClassroom", "Classroom")
        End Get
        Set(value As EntityReference(Of Classroom))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Classroom)("CAREData.FK_tlnkProviderNonOperationalDays_tblClassroom", "Classroom", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The target role is tlkpProviderNonOperationalDayType, not the property name.
    ''' ProviderNonOperationalDayType.ProviderNonOperationalDays uses the same association string
    ''' and names this class's end as its role, so both strings must stay identical to the model.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderNonOperationalDays_tlkpProviderNonOperationalDayType", "tlkpProviderNonOperationalDayType")>
    Public Property ProviderNonOperationalDayType() As ProviderNonOperationalDayType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderNonOperationalDayType)("CAREData.FK_tlnkProviderNonOperationalDays_tlkpProviderNonOperationalDayType", "tlkpProviderNonOperationalDayType").Value
        End Get
        Set(value As ProviderNonOperationalDayType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderNonOperationalDayType)("CAREData.FK_tlnkProviderNonOperationalDays_tlkpProviderNonOperationalDayType", "tlkpProviderNonOperationalDayType").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ProviderNonOperationalDayTypeReference() As EntityReference(Of ProviderNonOperationalDayType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderNonOperationalDayType)("CAREData.FK_tlnkProviderNonOperationalDays_tlkpProviderNonOperationalDayType", "tlkpProviderNonOperationalDayType")
        End Get
        Set(value As EntityReference(Of ProviderNonOperationalDayType))
            ' As with the other references, Nothing leaves the current type reference in place
            ' instead of clearing it.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProviderNonOperationalDayType)("CAREData.FK_tlnkProviderNonOperationalDays_tlkpProviderNonOperationalDayType", "tlkpProviderNonOperationalDayType", value)
            End If
        End Set
    End Property

End Class
