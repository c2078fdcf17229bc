Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' There are no comments for ProviderNoteType in the schema.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderNoteType"),
Serializable(),
DataContractAttribute(IsReference:=true)> _
Partial Public Class ProviderNoteType
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new ProviderNoteType object.
    ''' </summary>
    ''' <param name="id">Initial value of ID.</param>
    ''' <param name="providerNoteType1">Initial value of providerNoteType.</param>
    ''' <param name="providerNoteTypeCode">Initial value of providerNoteTypeCode.</param>
    ''' <param name="message">Initial value of Message.</param>
    Public Shared Function CreateProviderNoteType(id As Integer, providerNoteType1 As String, providerNoteTypeCode As String, message As Boolean) As ProviderNoteType
        ' Sets every non-nullable column so the object can be saved with no further assignment.
        ' Passing Nothing for either string throws in the property setter before the object is
        ' returned.
        Dim newProviderNoteType As New ProviderNoteType()
        newProviderNoteType.ID = id
        newProviderNoteType.providerNoteType = providerNoteType1
        newProviderNoteType.providerNoteTypeCode = providerNoteTypeCode
        newProviderNoteType.Message = message
        Return newProviderNoteType
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' There are no comments for Property ID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),
    DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set
            ' Only a real change is reported, so assigning the current key (such as 0 on a fresh
            ' object) raises no change notification.
            If _ID <> Value Then
                ' Changing must run before the field is written so the tracker can capture the old
                ' value. Changed runs after it to mark the property modified.
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' There are no comments for Property providerNoteType in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),
    DataMemberAttribute()> _
    Public Property providerNoteType() As String
        Get
            Return _providerNoteType
        End Get
        Set
            ' Unlike ID, there is no equality check here, so every assignment is reported, even of
            ' the same value.
            ReportPropertyChanging("providerNoteType")
            ' False marks the column as not nullable, so Nothing throws instead of being stored,
            ' matching IsNullable:=false.
            _providerNoteType = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("providerNoteType")
        End Set
    End Property
    Private _providerNoteType As String

    ''' <summary>
    ''' There are no comments for Property providerNoteTypeCode in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),
    DataMemberAttribute()> _
    Public Property providerNoteTypeCode() As String
        Get
            Return _providerNoteTypeCode
        End Get
        Set
            ReportPropertyChanging("providerNoteTypeCode")
            _providerNoteTypeCode = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("providerNoteTypeCode")
        End Set
    End Property
    Private _providerNoteTypeCode As String

    ''' <summary>
    ''' There are no comments for Property Message in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),
    DataMemberAttribute()> _
    Public Property Message() As Boolean
        Get
            Return _Message
        End Get
        Set
            ReportPropertyChanging("Message")
            _Message = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Message")
        End Set
    End Property
    Private _Message As Boolean

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' There are no comments for tlnkProviderLogs in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(),
    SoapIgnoreAttribute(),
    DataMemberAttribute(),
    EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderLog_tlkpProviderNoteTypeID", "ProviderLog")> _
    Public Property tlnkProviderLogs() As EntityCollection(Of ProviderLog)
        Get
            ' Adding or removing items in this collection changes which ProviderLog rows refer to
            ' this note type through the foreign key.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderLog)("CAREData.FK_tlnkProviderLog_tlkpProviderNoteTypeID", "ProviderLog")
        End Get
        Set
            ' Nothing is ignored, so the current collection stays in place and cannot be cleared
            ' by assignment.
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderLog)("CAREData.FK_tlnkProviderLog_tlkpProviderNoteTypeID", "ProviderLog", value)
            End If
        End Set
    End Property

#End Region

End Class
