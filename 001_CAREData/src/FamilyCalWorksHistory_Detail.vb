' Holds one dated history row for a family as an Entity Framework entity object. Besides the
' required ST101Date, the row carries optional dates, a program and agency code, notes, a request
' type and audit columns. Scalar properties keep private fields and report each write to the
' change tracker through ReportPropertyChanging and ReportPropertyChanged. Only the key setter
' skips the report when the value is unchanged. Two property pairs, Family with FamilyReference
' and Program with ProgramReference, each reach the end of a separate model association through
' the relationship manager. Only the key, FamilyID and ST101Date are required; every other scalar
' accepts Nothing.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyCalWorksHistory_Detail")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class FamilyCalWorksHistory_Detail
    Inherits EntityObject

    ''' <summary>
    ''' Until assigned, the key field holds 0 and the ST101Date field holds DateTime.MinValue,
    ''' because both are non-nullable value types with no initializer.
    ''' </summary>
    Private _FamilyST101ID As Integer
    Private _FamilyID As Integer
    Private _ST101Date As DateTime
    ''' <summary>
    ''' Each nullable date holds Nothing until assigned. The setters pass Nothing straight through,
    ''' matching IsNullable:=True on their properties.
    ''' </summary>
    Private _EnhancedReferralDate As Nullable(Of DateTime)
    Private _AuthorizationDate As Nullable(Of DateTime)
    Private _ChangeDate As Nullable(Of DateTime)
    Private _ChangeNotes As String
    Private _DenialDate As Nullable(Of DateTime)
    Private _TransferProgramDate As Nullable(Of DateTime)
    Private _ProgramID As Nullable(Of Integer)
    Private _TransferAgencyDate As Nullable(Of DateTime)
    Private _AgencyCode As String
    Private _TerminatedDate As Nullable(Of DateTime)
    ''' <summary>
    ''' Stored as a nullable Short, so any value assigned must fit in the range -32768 to 32767. For
    ''' example, an Integer 40000 converted to Short here throws an OverflowException before the
    ''' setter runs.
    ''' </summary>
    Private _RequestType As Nullable(Of Short)
    Private _UpdateUserID As Nullable(Of Integer)
    Private _UpdateDate As Nullable(Of DateTime)
    Private _EntryUserID As Nullable(Of Integer)
    Private _EntryDate As Nullable(Of DateTime)

    ''' <summary>
    ''' Builds an instance with the three members the model marks non-nullable. The result is
    ''' detached and is tracked only after it is added to a context. Calling it with familyST101ID 0
    ''' leaves the key at its default without any notification, while FamilyID and ST101Date still
    ''' report their changes.
    ''' </summary>
    Public Shared Function CreateFamilyCalWorksHistory_Detail(familyST101ID As Integer, familyID As Integer, sT101Date As DateTime) As FamilyCalWorksHistory_Detail
        Return New FamilyCalWorksHistory_Detail() With {.FamilyST101ID = familyST101ID, .FamilyID = familyID, .ST101Date = sT101Date}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyST101ID() As Integer
        Get
            Return _FamilyST101ID
        End Get
        Set(value As Integer)
            ' This equality guard lets a key be reassigned its current value without raising a
            ' notification. Entity Framework rejects reported changes to the key of an entity it
            ' already tracks.
            If (_FamilyST101ID <> value) Then
                ReportPropertyChanging("FamilyST101ID")
                _FamilyST101ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyST101ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyID() As Integer
        Get
            Return _FamilyID
        End Get
        Set(value As Integer)
            ' Non-key setters have no equality check, so each assignment reports a change even
            ' when the value is the same.
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ST101Date() As DateTime
        Get
            Return _ST101Date
        End Get
        Set(value As DateTime)
            ' DateTime is a structure, so SetValidValue passes it through without a null or range
            ' check. Any DateTime, including MinValue, is accepted here.
            ReportPropertyChanging("ST101Date")
            _ST101Date = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ST101Date")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EnhancedReferralDate() As Nullable(Of DateTime)
        Get
            Return _EnhancedReferralDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("EnhancedReferralDate")
            _EnhancedReferralDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EnhancedReferralDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AuthorizationDate() As Nullable(Of DateTime)
        Get
            Return _AuthorizationDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("AuthorizationDate")
            _AuthorizationDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AuthorizationDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ChangeDate() As Nullable(Of DateTime)
        Get
            Return _ChangeDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("ChangeDate")
            _ChangeDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChangeDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ChangeNotes() As String
        Get
            Return _ChangeNotes
        End Get
        Set(value As String)
            ReportPropertyChanging("ChangeNotes")
            ' True lets Nothing through for the notes, and AgencyCode follows the same rule. No
            ' length check happens in these setters.
            _ChangeNotes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChangeNotes")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DenialDate() As Nullable(Of DateTime)
        Get
            Return _DenialDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("DenialDate")
            _DenialDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DenialDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TransferProgramDate() As Nullable(Of DateTime)
        Get
            Return _TransferProgramDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("TransferProgramDate")
            _TransferProgramDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TransferProgramDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProgramID() As Nullable(Of Integer)
        Get
            Return _ProgramID
        End Get
        Set(value As Nullable(Of Integer))
            ' ProgramID is a plain nullable scalar with its own setter. The shown setters do not
            ' tie it to the Program navigation property, which goes through the relationship
            ' manager instead.
            ReportPropertyChanging("ProgramID")
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TransferAgencyDate() As Nullable(Of DateTime)
        Get
            Return _TransferAgencyDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("TransferAgencyDate")
            _TransferAgencyDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TransferAgencyDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AgencyCode() As String
        Get
            Return _AgencyCode
        End Get
        Set(value As String)
            ReportPropertyChanging("AgencyCode")
            _AgencyCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AgencyCode")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TerminatedDate() As Nullable(Of DateTime)
        Get
            Return _TerminatedDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("TerminatedDate")
            _TerminatedDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TerminatedDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RequestType() As Nullable(Of Short)
        Get
            Return _RequestType
        End Get
        Set(value As Nullable(Of Short))
            ReportPropertyChanging("RequestType")
            ' SetValidValue passes a nullable Short through unchanged, Nothing included.
            _RequestType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RequestType")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateUserID() As Nullable(Of Integer)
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
    Public Property UpdateDate() As Nullable(Of DateTime)
        Get
            Return _UpdateDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryUserID() As Nullable(Of Integer)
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
    Public Property EntryDate() As Nullable(Of DateTime)
        Get
            Return _EntryDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property

    ''' <summary>
    ''' Left out of XML and SOAP serialization but kept as a data member, so only data contract
    ''' serialization carries the family. Reference preservation on the contract keeps a family that
    ''' refers back to this row from recursing.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyST101_tblFamily", "Family")>
    Public Property Family() As Family
        Get
            ' The association name and role string must match the model exactly. A mismatch makes
            ' the relationship manager fail the lookup instead of returning Nothing.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyST101_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            ' Assigning Nothing removes this row's end of the family relationship, and the change
            ' is recorded by the tracker.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyST101_tblFamily", "Family").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyST101_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            ' Nothing is ignored here, so this setter cannot unlink the family; assign Family =
            ' Nothing to do that. A non-null reference, such as one rebuilt by deserialization,
            ' replaces the one the relationship manager holds.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tlnkFamilyST101_tblFamily", "Family", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Program uses a second association, separate from the family one, so linking or unlinking a
    ''' program leaves the Family end untouched.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyST101_tblProgram", "Program")>
    Public Property Program() As Program
        Get
            ' Returns the program at the far end of the association, or Nothing when no program is
            ' linked to this row.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlnkFamilyST101_tblProgram", "Program").Value
        End Get
        Set(value As Program)
            ' Setting Nothing clears only the program end; ProgramID is a separate field and is
            ' not written by this setter.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlnkFamilyST101_tblProgram", "Program").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlnkFamilyST101_tblProgram", "Program")
        End Get
        Set(value As EntityReference(Of Program))
            ' As with FamilyReference, a Nothing assignment is skipped rather than clearing the
            ' link. Only a supplied reference object replaces the manager's own.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tlnkFamilyST101_tblProgram", "Program", value)
            End If
        End Set
    End Property

End Class
