''' <summary>
''' Entity Framework entity for a no-care-reason lookup row: an integer key, a required name and an
''' optional code. It also exposes the collection of child no-care-reason links that reference it.
''' Scalar setters report to the change tracker, and the RelationshipManager owns the collection.
''' </summary>
<System.Serializable()>
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="NoCareReason")>
<System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class NoCareReason
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    Public Sub New()
    End Sub

#Region "Factory Method"

    ''' <summary>
    ''' Create a new NoCareReason object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateNoCareReason(ByVal id As Integer, ByVal name As String) As NoCareReason
        ' Code is not a factory parameter because it is nullable; only the required members are
        ' set. CreateNoCareReason(2, Nothing) throws in the Name setter.
        Dim noCareReason As NoCareReason = New NoCareReason()
        noCareReason.ID = id
        noCareReason.Name = name
        Return noCareReason
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' No care reason ID
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' A real key change is reported. An equal value, such as 0 on a fresh instance, is
            ' skipped.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No care reason name
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Name")
            ' Passing False makes SetValidValue throw on Nothing, although an empty string is
            ' still accepted.
            _Name = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    ''' <summary>
    ''' No care reason code
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Code")
            ' Passing True lets Nothing through, so a reason may have no code.
            _Code = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' No care reasons
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(), System.Xml.Serialization.SoapIgnoreAttribute(), System.Runtime.Serialization.DataMemberAttribute(), System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildNoCareReason_tlkpNoCareReason", "ChildNoCareReason")>
    Public Property ChildNoCareReasons() As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of ChildNoCareReason)
        Get
            ' Here the role name is ChildNoCareReason, the entity name, whereas the other
            ' navigation members in these files use table-style role names. It must match the
            ' model exactly, or the lookup fails.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildNoCareReason)("CAREData.FK_tlnkChildNoCareReason_tlkpNoCareReason", "ChildNoCareReason")
        End Get
        Set(ByVal value As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of ChildNoCareReason))
            ' Assigning Nothing is ignored. A non-null collection is registered with the
            ' RelationshipManager, for instance when DataContract deserialization assigns this
            ' member.
            If (Not value Is Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildNoCareReason)("CAREData.FK_tlnkChildNoCareReason_tlkpNoCareReason", "ChildNoCareReason", value)
            End If
        End Set
    End Property

#End Region
End Class
