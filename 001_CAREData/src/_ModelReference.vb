' Maps two database tables as Entity Framework object-context entities: a family's stored
' documents and a family's eligibility periods. Each scalar property keeps its value in a private
' field. Setters wrap the assignment in ReportPropertyChanging and ReportPropertyChanged, which is
' how the attached context learns which columns to save. Navigation properties reach related
' Family, DocumentCategory and Eligibility objects through the RelationshipManager, keyed by the
' association and end names declared in the CAREData model. The classes are Partial, and
' DataContract with IsReference, so an object shared or reached twice in a serialized graph is
' written once and then referenced.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyDocument")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class FamilyDocument
    Inherits EntityObject

    ''' <summary>
    ''' Backing fields are read and written only through the properties below, so the change
    ''' notifications fire; assigning a field directly would change the value without the context
    ''' noticing.
    ''' </summary>
    Private _ID As Integer
    Private _Date As Nullable(Of Date)
    Private _Description As String
    Private _Filepath As String
    Private _UpdateUserID As Nullable(Of Integer)
    Private _UpdateDate As Nullable(Of Date)
    Private _EntryUserID As Nullable(Of Integer)
    Private _EntryDate As Nullable(Of Date)
    Private _FamilyID As Integer
    Private _DocumentCategoryID As Nullable(Of Integer)
    ''' <summary>
    ''' Raw document content is held in memory with its content type, alongside an optional file
    ''' path; nothing here links DocumentData to Filepath.
    ''' </summary>
    Private _DocumentData As Byte()
    Private _DocumentContentType As String

    ''' <summary>
    ''' Entity Framework and the serializers create instances through this parameterless constructor
    ''' before filling in properties.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets only the key and the required FamilyID and leaves every nullable property Nothing. For
    ''' example, CreateFamilyDocument(0, 42) yields ID 0 and FamilyID 42, with Date, Description and
    ''' DocumentData all Nothing.
    ''' </summary>
    Public Shared Function CreateFamilyDocument(id As Integer, familyID As Integer) As FamilyDocument
        Return New FamilyDocument() With {.ID = id, .FamilyID = familyID}
    End Function

#Region "Primitive Properties"

    ''' <summary>
    ''' Entity key column. It is not nullable in the model, so an unset ID reads as 0.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' The key setter reports only on a real change. CreateFamilyDocument(0, 42) therefore
            ' raises no ID notification, because the field already starts at 0, while an ID of 5
            ' does.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property [Date] As Nullable(Of Date)
        Get
            Return _Date
        End Get
        Set(value As Nullable(Of Date))
            ' Unlike ID, this and the other scalar setters report changing and changed on every
            ' assignment, even when the new value equals the old one.
            ReportPropertyChanging("Date")
            _Date = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Date")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Description As String
        Get
            Return _Description
        End Get
        Set(value As String)
            ReportPropertyChanging("Description")
            ' The True argument tells SetValidValue that Nothing is allowed, matching
            ' IsNullable:=True on the attribute. A non-nullable string would pass False and have
            ' Nothing rejected.
            _Description = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Description")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Filepath As String
        Get
            Return _Filepath
        End Get
        Set(value As String)
            ReportPropertyChanging("Filepath")
            _Filepath = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Filepath")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateUserID As Nullable(Of Integer)
        Get
            Return _UpdateUserID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateDate As Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryUserID As Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryDate As Nullable(Of Date)
        Get
            Return _EntryDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyID As Integer
        Get
            Return _FamilyID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyID")
            ' FamilyID is the foreign key behind the Family navigation property below. It is a
            ' plain Integer, so it cannot hold Nothing and defaults to 0 when neither the factory
            ' nor a caller sets it.
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DocumentCategoryID As Nullable(Of Integer)
        Get
            Return _DocumentCategoryID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("DocumentCategoryID")
            _DocumentCategoryID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DocumentCategoryID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DocumentData As Byte()
        Get
            ' The array is returned through StructuralObject.GetValidValue rather than as the raw
            ' field, the pattern the library uses for binary properties.
            Return StructuralObject.GetValidValue(_DocumentData)
        End Get
        Set(value As Byte())
            ReportPropertyChanging("DocumentData")
            ' Nothing is accepted here and clears the stored document content.
            _DocumentData = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DocumentData")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DocumentContentType As String
        Get
            Return _DocumentContentType
        End Get
        Set(value As String)
            ReportPropertyChanging("DocumentContentType")
            _DocumentContentType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DocumentContentType")
        End Set
    End Property

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the related Family out of XML and SOAP output, while
    ''' DataMember keeps it in data-contract serialization. The getter and setter act on the Value
    ''' of the same EntityReference that FamilyReference exposes.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyDocument_tblFamily", "Family")>
    Public Property Family As Family
        Get
            ' Returns whatever Family the reference currently holds, or Nothing when it holds
            ' none.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyDocument_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            ' Assigning a Family links this document to it through the relationship manager;
            ' assigning Nothing removes the link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyDocument_tblFamily", "Family").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) hides the reference object from designers and property grids. The reference
    ''' itself is what callers use to load the related Family or inspect its key.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyReference As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyDocument_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            ' A Nothing value is ignored, so the existing reference stays in place. A non-Nothing
            ' value is installed with InitializeRelatedReference, which is how a deserialized
            ' reference is attached to the entity.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblFamilyDocument_tblFamily", "Family", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The end name "tlkpDocumentCategory" differs from the property name. It must match the end
    ''' declared for this association in the CAREData model, or the relationship lookup fails.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyDocument_tlkpDocumentCategory", "tlkpDocumentCategory")>
    Public Property DocumentCategory As DocumentCategory
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DocumentCategory)("CAREData.FK_tblFamilyDocument_tlkpDocumentCategory", "tlkpDocumentCategory").Value
        End Get
        Set(value As DocumentCategory)
            ' The link goes through the relationship manager, as for Family. DocumentCategoryID is
            ' a separate property with its own setter.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DocumentCategory)("CAREData.FK_tblFamilyDocument_tlkpDocumentCategory", "tlkpDocumentCategory").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property DocumentCategoryReference As EntityReference(Of DocumentCategory)
        Get
            ' Exposes the reference for DocumentCategory, the same way FamilyReference does for
            ' Family.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DocumentCategory)("CAREData.FK_tblFamilyDocument_tlkpDocumentCategory", "tlkpDocumentCategory")
        End Get
        Set(value As EntityReference(Of DocumentCategory))
            ' As with FamilyReference, Nothing leaves the current reference unchanged.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DocumentCategory)("CAREData.FK_tblFamilyDocument_tlkpDocumentCategory", "tlkpDocumentCategory", value)
            End If
        End Set
    End Property

#End Region

End Class

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyEligibility")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class FamilyEligibility
    Inherits EntityObject

    ''' <summary>
    ''' Eligibility entity fields. These use the same field-behind-property pattern as
    ''' FamilyDocument, with two required foreign keys: FamilyID and EligibilityID.
    ''' </summary>
    Private _ID As Integer
    Private _FamilyID As Integer
    ''' <summary>
    ''' EligibilityID is a Byte, so it only holds values from 0 to 255. It is also not nullable, so
    ''' an unset value reads as 0.
    ''' </summary>
    Private _EligibilityID As Byte
    Private _UpdateUserID As Nullable(Of Integer)
    Private _UpdateDate As Nullable(Of Date)
    Private _EntryUserID As Nullable(Of Integer)
    Private _EntryDate As Nullable(Of Date)
    ''' <summary>
    ''' StartDate and StopDate are both optional, and their setters do not compare them. A row can
    ''' be stored with either end open or with any order of the two dates.
    ''' </summary>
    Private _StopDate As Nullable(Of Date)
    Private _StartDate As Nullable(Of Date)

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets the key and both required foreign keys. For example, CreateFamilyEligibility(0, 42, 3)
    ''' gives ID 0, FamilyID 42 and EligibilityID 3, with StartDate and StopDate left Nothing.
    ''' </summary>
    Public Shared Function CreateFamilyEligibility(id As Integer, familyID As Integer, eligibilityID As Byte) As FamilyEligibility
        Return New FamilyEligibility() With {.ID = id, .FamilyID = familyID, .EligibilityID = eligibilityID}
    End Function

#Region "Primitive Properties"

    ''' <summary>
    ''' Same key pattern as FamilyDocument.ID. The column is not nullable and defaults to 0.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Skips both notifications when the key is unchanged, so reassigning the current ID is
            ' a no-op for change tracking.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyID As Integer
        Get
            Return _FamilyID
        End Get
        Set(value As Integer)
            ' Always reported, even when unchanged. This keeps FamilyID in step with what the
            ' context records for the row.
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property EligibilityID As Byte
        Get
            Return _EligibilityID
        End Get
        Set(value As Byte)
            ' The value passes through the Byte overload of SetValidValue, and the change is
            ' reported like the other scalar properties.
            ReportPropertyChanging("EligibilityID")
            _EligibilityID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EligibilityID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateUserID As Nullable(Of Integer)
        Get
            Return _UpdateUserID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateDate As Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryUserID As Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryDate As Nullable(Of Date)
        Get
            Return _EntryDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StopDate As Nullable(Of Date)
        Get
            Return _StopDate
        End Get
        Set(value As Nullable(Of Date))
            ' StopDate accepts Nothing, so an eligibility period with no end date is possible.
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StartDate As Nullable(Of Date)
        Get
            Return _StartDate
        End Get
        Set(value As Nullable(Of Date))
            ' StartDate accepts Nothing on the same terms as StopDate.
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' The Family link for eligibility uses the association FK_tlnkFamilyEligibility_tblFamily.
    ''' This is a different association from the one FamilyDocument uses, so each string must stay
    ''' tied to its own class.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyEligibility_tblFamily", "Family")>
    Public Property Family As Family
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyEligibility_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            ' Assigning Nothing clears the link to the family.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyEligibility_tblFamily", "Family").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from designers; gives access to the Family reference object itself rather than its
    ''' Value.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyReference As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyEligibility_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            ' A Nothing value leaves the current reference in place instead of clearing it.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tlnkFamilyEligibility_tblFamily", "Family", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reaches the Eligibility entity at the other end of EligibilityID, using the end name
    ''' "Eligibility".
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyEligibility_tlkpEligibility", "Eligibility")>
    Public Property Eligibility As Eligibility
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Eligibility)("CAREData.FK_tlnkFamilyEligibility_tlkpEligibility", "Eligibility").Value
        End Get
        Set(value As Eligibility)
            ' Links or, given Nothing, unlinks the related Eligibility.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Eligibility)("CAREData.FK_tlnkFamilyEligibility_tlkpEligibility", "Eligibility").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the Eligibility reference object, mirroring FamilyReference.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property EligibilityReference As EntityReference(Of Eligibility)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Eligibility)("CAREData.FK_tlnkFamilyEligibility_tlkpEligibility", "Eligibility")
        End Get
        Set(value As EntityReference(Of Eligibility))
            ' Initialization only happens for a non-Nothing reference; Nothing is ignored, as in
            ' the other reference setters.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Eligibility)("CAREData.FK_tlnkFamilyEligibility_tlkpEligibility", "Eligibility", value)
            End If
        End Set
    End Property

#End Region

End Class
