''' <summary>
''' Holds one provider document record as an Entity Framework entity that an object context can
''' track, save and serialize. Each scalar property keeps its value in a private field. Every write
''' is wrapped in ReportPropertyChanging and ReportPropertyChanged, so a tracking context sees the
''' old value before the write and the new value after it. The Provider and DocumentCategory links
''' have no fields of their own; they read and write through the RelationshipManager, keyed by
''' relationship name and role. CreateProviderDocument fills the two non-nullable integers and
''' leaves every nullable column unset, while DataContract with IsReference lets graphs that reach
''' the same Provider twice serialize without looping.
''' </summary>
<Global.System.Serializable()>
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderDocument")>
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class ProviderDocument
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new ProviderDocument object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="providerID">Initial value of the ProviderID property.</param>
    Public Shared Function CreateProviderDocument(id As Integer, providerID As Integer) As ProviderDocument
        ' A new object starts with ID and ProviderID at 0 and every nullable or reference field at
        ' Nothing, so only the two passed values change here.
        Dim providerDocument As New ProviderDocument()
        ' This runs the ID setter. With id = 0 its guard sees 0 = 0 and raises no notifications;
        ' with id = 12 it reports Changing, stores 12 and reports Changed.
        providerDocument.ID = id
        ' ProviderID has no equality guard, so this assignment raises both notifications even when
        ' providerID is 0.
        providerDocument.ProviderID = providerID
        ' The entity is not added to any context here; it is saved only once the caller adds it or
        ' relates it to an entity the context tracks.
        Return providerDocument
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' ID is the entity key, so the guard makes reassigning the current key a no-op. Entity
            ' Framework rejects a real change to the key of an entity that a context is already
            ' tracking.
            If Me._ID <> value Then
                ' Changing must be reported before the field is written, so a tracking context can
                ' still read the original value.
                Me.ReportPropertyChanging("ID")
                ' For a non-nullable Integer, SetValidValue hands the value back unchanged, which
                ' keeps every setter in the same shape.
                Me._ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                ' Reporting Changed after the write lets a tracking context mark ID as modified
                ' and raises PropertyChanged for bound listeners.
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property [Date] As Global.System.Nullable(Of Date)
        Get
            ' Returns Nothing until a date is assigned or loaded.
            Return Me._Date
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ' Unlike ID, this setter has no equality check, so assigning the date it already holds
            ' still raises both notifications.
            Me.ReportPropertyChanging("Date")
            Me._Date = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Date")
        End Set
    End Property
    ''' <summary>
    ''' Date is a Visual Basic keyword, which is why the property name is bracketed while the field
    ''' is the plain _Date.
    ''' </summary>
    Private _Date As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Description As String
        Get
            Return Me._Description
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Description")
            ' The True argument marks the column nullable, so Nothing is stored as is. Passing
            ' False instead, as ProviderGAIN does for GAINNumber, makes Nothing throw a
            ' ConstraintException.
            Me._Description = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Filepath As String
        Get
            Return Me._Filepath
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Filepath")
            ' No path format is checked here; any string, including an empty one, is stored and
            ' reported as a change.
            Me._Filepath = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Filepath")
        End Set
    End Property
    Private _Filepath As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property UpdateUserID As Global.System.Nullable(Of Integer)
        Get
            Return Me._UpdateUserID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("UpdateUserID")
            ' The update and entry user ID and date values are four separate nullable columns, and
            ' nothing in this class fills them, so callers must set them when a record is written.
            Me._UpdateUserID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property UpdateDate As Global.System.Nullable(Of Date)
        Get
            Return Me._UpdateDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property EntryUserID As Global.System.Nullable(Of Integer)
        Get
            Return Me._EntryUserID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("EntryUserID")
            ' EntryUserID and EntryDate are set independently of the update pair; a caller that
            ' changes only UpdateDate leaves the entry values as they were.
            Me._EntryUserID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property EntryDate As Global.System.Nullable(Of Date)
        Get
            Return Me._EntryDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ProviderID As Integer
        Get
            Return Me._ProviderID
        End Get
        Set(value As Integer)
            ' ProviderID is marked non-nullable, but this setter itself accepts any Integer,
            ' including 0.
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DocumentData As Global.System.Byte()
        Get
            Return Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.GetValidValue(Me._DocumentData)
        End Get
        Set(value As Global.System.Byte())
            Me.ReportPropertyChanging("DocumentData")
            ' Editing bytes inside an array after assigning it does not pass through this setter,
            ' so no change is reported; assigning a new array does report one. True allows Nothing
            ' to clear the data.
            Me._DocumentData = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("DocumentData")
        End Set
    End Property
    Private _DocumentData As Global.System.Byte()

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DocumentContentType As String
        Get
            Return Me._DocumentContentType
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("DocumentContentType")
            ' The content type is free text and is not compared with DocumentData here.
            Me._DocumentContentType = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("DocumentContentType")
        End Set
    End Property
    Private _DocumentContentType As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DocumentCategoryID As Global.System.Nullable(Of Integer)
        Get
            Return Me._DocumentCategoryID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("DocumentCategoryID")
            ' A Nothing category ID means the document has no category. The DocumentCategory
            ' navigation below goes through its own relationship and never reads this field.
            Me._DocumentCategoryID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DocumentCategoryID")
        End Set
    End Property
    Private _DocumentCategoryID As Global.System.Nullable(Of Integer)

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderDocument_tblProvider", "Provider")>
    Public Property Provider() As Provider
        Get
            ' Looks up the EntityReference for relationship
            ' CAREData.FK_tblProviderDocument_tblProvider at target role Provider and returns its
            ' Value. That Value is Nothing while the related Provider is neither loaded nor
            ' assigned.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderDocument_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            ' Assigning a Provider relates this document to it, and assigning Nothing removes the
            ' relationship.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderDocument_tblProvider", "Provider").Value = value
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(False), Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ProviderReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Provider)
        Get
            ' Returns the reference object itself. It offers Load, IsLoaded and EntityKey, so the
            ' Provider can be loaded or related without fetching the entity first.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderDocument_tblProvider", "Provider")
        End Get
        Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Provider))
            ' A Nothing value is ignored, so this setter cannot clear the link; set Provider to
            ' Nothing for that.
            If value IsNot Nothing Then
                ' InitializeRelatedReference binds a reference built elsewhere, such as one
                ' produced by deserialization, to this entity under the same relationship name and
                ' role.
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblProviderDocument_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderDocument_tlkpDocumentCategory", "DocumentCategory")>
    Public Property DocumentCategory() As DocumentCategory
        Get
            ' Performs the same lookup as Provider, but through
            ' CAREData.FK_tblProviderDocument_tlkpDocumentCategory with target role
            ' DocumentCategory. Both strings must match the model exactly or the lookup fails.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DocumentCategory)("CAREData.FK_tblProviderDocument_tlkpDocumentCategory", "DocumentCategory").Value
        End Get
        Set(value As DocumentCategory)
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DocumentCategory)("CAREData.FK_tblProviderDocument_tlkpDocumentCategory", "DocumentCategory").Value = value
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(False), Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DocumentCategoryReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of DocumentCategory)
        Get
            ' Browsable(False) hides this reference from designer property grids, while DataMember
            ' keeps it in data-contract serialization.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DocumentCategory)("CAREData.FK_tblProviderDocument_tlkpDocumentCategory", "DocumentCategory")
        End Get
        Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of DocumentCategory))
            If value IsNot Nothing Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DocumentCategory)("CAREData.FK_tblProviderDocument_tlkpDocumentCategory", "DocumentCategory", value)
            End If
        End Set
    End Property

#End Region

End Class
