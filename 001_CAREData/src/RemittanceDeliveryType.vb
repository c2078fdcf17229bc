''' <summary>
''' A lookup entity with a Byte key and a required Name, plus the Provider rows that reference it
''' through FK_tblProvider_tlkpRemittanceDelivery. It follows the same change-notification and
''' RelationshipManager patterns as the other entities here.
''' </summary>
<Global.System.Serializable()>
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="RemittanceDeliveryType")>
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class RemittanceDeliveryType
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    ''' Create a new RemittanceDeliveryType object.
    '''</summary>
    Public Shared Function CreateRemittanceDeliveryType(id As Byte, name As String) As RemittanceDeliveryType
        ' Both arguments are required: CreateRemittanceDeliveryType(1, Nothing) throws a
        ' ConstraintException at the Name setter.
        Dim newRemittanceDeliveryType As New RemittanceDeliveryType()
        newRemittanceDeliveryType.ID = id
        newRemittanceDeliveryType.Name = name
        Return newRemittanceDeliveryType
    End Function

#Region "Primitive Properties"

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID() As Byte
        Get
            Return Me._ID
        End Get
        Set
            ' Skips notification when the key is unchanged, so the factory's assignment of 0 to a
            ' new instance raises nothing.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Byte
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            ' Nothing is rejected here, since False marks Name as non-nullable.
            Me._Name = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' Providers load only on request. Adding or removing a Provider here changes that provider's
    ''' link to this row in the context.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpRemittanceDelivery", "Provider")>
    Public Property Providers() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Provider)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpRemittanceDelivery", "Provider")
        End Get
        Set
            ' A Nothing value leaves the current collection in place.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpRemittanceDelivery", "Provider", value)
            End If
        End Set
    End Property

#End Region

End Class
