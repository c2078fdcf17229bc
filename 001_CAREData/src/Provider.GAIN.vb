''' <summary>
''' Holds one GAINNumber record for a provider as an Entity Framework entity, using the same
''' tracked-setter pattern as ProviderDocument: each write is wrapped in ReportPropertyChanging and
''' ReportPropertyChanged. Its single navigation, Provider, reads and writes through the
''' RelationshipManager under CAREData.FK_tblProviderGAIN_tblProvider. CreateProviderGAIN sets the
''' three non-nullable values, and because GAINNumber is the one required string, the factory is
''' where a missing number fails first.
''' </summary>
<Global.System.Serializable()>
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderGAIN")>
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class ProviderGAIN
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new ProviderGAIN object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="gAINNumber">Initial value of the GAINNumber property.</param>
    ''' <param name="providerID">Initial value of the ProviderID property.</param>
    Public Shared Function CreateProviderGAIN(id As Integer, gAINNumber As String, providerID As Integer) As ProviderGAIN
        ' A fresh object has ID and ProviderID at 0 and GAINNumber at Nothing until the following
        ' assignments run.
        Dim providerGAIN As New ProviderGAIN()
        providerGAIN.ID = id
        ' Passing Nothing for gAINNumber makes the setter throw a ConstraintException, so no
        ' object is returned; an empty string is accepted.
        providerGAIN.GAINNumber = gAINNumber
        providerGAIN.ProviderID = providerID
        ' For CreateProviderGAIN(0, number, 7), the ID guard skips notifications, GAINNumber and
        ' ProviderID each raise a Changing and Changed pair, and the result has ProviderID 7.
        Return providerGAIN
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
            ' Assigning the current key does nothing, which keeps the factory's id = 0 from
            ' raising notifications on a fresh object. A real change is rejected by Entity
            ' Framework once a context tracks the entity.
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property GAINNumber As String
        Get
            Return Me._GAINNumber
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("GAINNumber")
            ' False marks the column non-nullable, so Nothing is refused with a
            ' ConstraintException before the field changes. ReportPropertyChanging has already run
            ' by then, while ReportPropertyChanged never does.
            Me._GAINNumber = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("GAINNumber")
        End Set
    End Property
    ''' <summary>
    ''' Reading GAINNumber before any assignment returns Nothing, even though the column is marked
    ''' non-nullable.
    ''' </summary>
    Private _GAINNumber As String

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
            ' Nullable audit values pass through unchanged; this class never sets them itself.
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
            ' This setter writes only the integer field; it does not touch the Provider
            ' navigation, which follows its own relationship.
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Integer

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderGAIN_tblProvider", "Provider")>
    Public Property Provider() As Provider
        Get
            ' Returns the Provider end of CAREData.FK_tblProviderGAIN_tblProvider, which is
            ' Nothing while that Provider is neither loaded nor assigned. Setting Nothing through
            ' Provider removes the link.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderGAIN_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderGAIN_tblProvider", "Provider").Value = value
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(False), Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ProviderReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Provider)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderGAIN_tblProvider", "Provider")
        End Get
        Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Provider))
            ' A Nothing value is ignored; a non-null reference, such as one from deserialization,
            ' is bound to this entity under the same relationship name and role.
            If value IsNot Nothing Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblProviderGAIN_tblProvider", "Provider", value)
            End If
        End Set
    End Property
#End Region

End Class
