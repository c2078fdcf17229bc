' Holds one queued family payment-plan record as an Entity Framework EntityObject. It carries the
' same core columns as FamilyPaymentPlan plus a string of invoice IDs and an entry date. Every
' scalar write goes through ReportPropertyChanging and ReportPropertyChanged around a backing
' field, so the ObjectContext tracks edits. The shared factory fills only the columns that cannot
' be null. The related Family is reached through the RelationshipManager under
' FK_tblFamilyPaymentPlanQueue_tblFamily, both as the entity itself and as its EntityReference.
Option Strict On

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyPaymentPlanQueue"),
 Serializable(),
 DataContract(IsReference:=True)>
Public Class FamilyPaymentPlanQueue
    Inherits EntityObject

    ''' <summary>
    ''' Builds a detached instance with ID, FamilyID, NumberOfPayments and Void, the four columns
    ''' declared IsNullable:=False. CreationDate, EffectiveDate, Description, TotalAmount,
    ''' InvoiceIDs and EntryDate are left Nothing for the caller to fill.
    ''' </summary>
    Public Shared Function CreateFamilyPaymentPlanQueue(id As Integer, familyID As Integer, numberOfPayments As Integer, [void] As Boolean) As FamilyPaymentPlanQueue
        Dim familyPaymentPlanQueue As New FamilyPaymentPlanQueue With {.ID = id, .FamilyID = familyID, .NumberOfPayments = numberOfPayments, .Void = [void]}
        Return familyPaymentPlanQueue
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' Because of the equality guard, repeating the current key sends no notification. A
            ' different value is reported as a key change, which Entity Framework accepts only on
            ' an entity that is detached or in the Added state.
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property FamilyID() As Integer
        Get
            Return Me._FamilyID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("FamilyID")
            Me._FamilyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property CreationDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._CreationDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("CreationDate")
            Me._CreationDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreationDate")
        End Set
    End Property
    Private _CreationDate As Global.System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property EffectiveDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._EffectiveDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ' Nullable, so Nothing is a legal stored value. Each assignment, including a repeated
            ' one, is reported to the change tracker.
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Global.System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Description")
            ' Passing True as isNullable lets Nothing through. An empty string and Nothing are
            ' kept as distinct values.
            Me._Description = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property TotalAmount() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._TotalAmount
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ' Nothing means no total is recorded. SetValidValue returns the Decimal unchanged,
            ' with no rounding or sign check.
            Me.ReportPropertyChanging("TotalAmount")
            Me._TotalAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotalAmount")
        End Set
    End Property
    Private _TotalAmount As Global.System.Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property NumberOfPayments() As Integer
        Get
            Return Me._NumberOfPayments
        End Get
        Set(value As Integer)
            ' Non-nullable Integer, so a plain New leaves it at 0. SetValidValue does no range
            ' check, so zero or negative counts are stored as given.
            Me.ReportPropertyChanging("NumberOfPayments")
            Me._NumberOfPayments = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NumberOfPayments")
        End Set
    End Property
    Private _NumberOfPayments As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property [Void]() As Boolean
        Get
            Return Me._Void
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Void")
            Me._Void = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Void")
        End Set
    End Property
    Private _Void As Boolean

    ''' <summary>
    ''' Kept as a single nullable string rather than a collection. This class stores the text
    ''' unchanged and never parses or validates it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property InvoiceIDs() As String
        Get
            Return Me._InvoiceIDs
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("InvoiceIDs")
            Me._InvoiceIDs = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("InvoiceIDs")
        End Set
    End Property
    Private _InvoiceIDs As String

    ''' <summary>
    ''' EntryDate appears on the queue but not on FamilyPaymentPlan. The factory leaves it Nothing
    ''' until a caller sets it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property EntryDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._EntryDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' Navigation to the owning Family under the queue's own association name, which differs from
    ''' the payment-plan association. Copying the string from FamilyPaymentPlan would point at the
    ''' wrong relationship. The getter returns Nothing when the Family is not loaded.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyPaymentPlanQueue_tblFamily", "Family")>
    Public Property tblFamily() As Family
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyPaymentPlanQueue_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyPaymentPlanQueue_tblFamily", "Family").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property tblFamilyReference() As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyPaymentPlanQueue_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            ' Nothing is ignored and leaves the current reference in place. A non-null reference
            ' is bound into the RelationshipManager, as happens when the serializer assigns this
            ' DataMember.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblFamilyPaymentPlanQueue_tblFamily", "Family", value)
            End If
        End Set
    End Property
End Class
