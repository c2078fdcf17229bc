''' <summary>
''' Holds a provider garnishment as an Entity Framework entity. It has a type code, a rate, a total,
''' start and stop dates and a PayTo integer, all required, plus nullable audit columns. As in
''' ProviderDocument and ProviderGAIN, every scalar write is bracketed by change-tracking reports,
''' and navigation goes through the RelationshipManager. Two distinct relationships lead to Provider
''' entities and are told apart only by name: FK_tblProviderGarnishment_tblProvider backs Provider,
''' and FK_tblProviderGarnishment_tblProvider2 backs PayToProvider. Two collections hold
''' ProviderPaymentHistoryItem and ProviderPaymentHistoryArchiveItem objects tied to this
''' garnishment, and CreateProviderGarnishment sets all eight non-nullable values through their
''' setters.
''' </summary>
<Global.System.Serializable()>
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderGarnishment")>
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class ProviderGarnishment
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new ProviderGarnishment object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="garnishmentType">Initial value of the GarnishmentType property.</param>
    ''' <param name="garnishmentRate">Initial value of the GarnishmentRate property.</param>
    ''' <param name="garnishmentTotal">Initial value of the GarnishmentTotal property.</param>
    ''' <param name="startDate">Initial value of the StartDate property.</param>
    ''' <param name="stopDate">Initial value of the StopDate property.</param>
    ''' <param name="payTo">Initial value of the PayTo property.</param>
    ''' <param name="providerID">Initial value of the ProviderID property.</param>
    Public Shared Function CreateProviderGarnishment(id As Integer, garnishmentType As Byte, garnishmentRate As Decimal, garnishmentTotal As Decimal, startDate As Date, stopDate As Date, payTo As Integer, providerID As Integer) As ProviderGarnishment
        ' A fresh object holds 0 in every numeric field and DateTime.MinValue in both dates, since
        ' Date is a value type here.
        Dim providerGarnishment As New ProviderGarnishment()
        ' With id = 0 the key guard raises nothing; every assignment after this one raises a
        ' Changing and Changed pair, seven pairs in all, because those setters never compare old
        ' and new values.
        providerGarnishment.ID = id
        providerGarnishment.GarnishmentType = garnishmentType
        providerGarnishment.GarnishmentRate = garnishmentRate
        providerGarnishment.GarnishmentTotal = garnishmentTotal
        ' The two dates are assigned independently and never compared, so a stop date earlier than
        ' the start date is stored as given.
        providerGarnishment.StartDate = startDate
        providerGarnishment.StopDate = stopDate
        providerGarnishment.PayTo = payTo
        providerGarnishment.ProviderID = providerID
        Return providerGarnishment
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
            ' Assigning the current key is a no-op, while changing the key of an entity that a
            ' context tracks is refused by Entity Framework.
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
    Public Property GarnishmentType As Byte
        Get
            Return Me._GarnishmentType
        End Get
        Set(value As Byte)
            Me.ReportPropertyChanging("GarnishmentType")
            ' GarnishmentType is a Byte, so only 0 through 255 fit. A caller converting a larger
            ' Integer, for example CByte(300), gets an OverflowException before this setter is
            ' reached.
            Me._GarnishmentType = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("GarnishmentType")
        End Set
    End Property
    Private _GarnishmentType As Byte

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property GarnishmentRate As Decimal
        Get
            Return Me._GarnishmentRate
        End Get
        Set(value As Decimal)
            Me.ReportPropertyChanging("GarnishmentRate")
            ' The Decimal rate is stored exactly as given, with no range or scale applied: 0.25
            ' stays 0.25, and a negative value is accepted.
            Me._GarnishmentRate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("GarnishmentRate")
        End Set
    End Property
    Private _GarnishmentRate As Decimal

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property GarnishmentTotal As Decimal
        Get
            Return Me._GarnishmentTotal
        End Get
        Set(value As Decimal)
            Me.ReportPropertyChanging("GarnishmentTotal")
            ' The total is stored on its own; nothing in this class relates it to GarnishmentRate
            ' or to the payment history collections below.
            Me._GarnishmentTotal = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("GarnishmentTotal")
        End Set
    End Property
    Private _GarnishmentTotal As Decimal

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property StartDate As Date
        Get
            Return Me._StartDate
        End Get
        Set(value As Date)
            Me.ReportPropertyChanging("StartDate")
            ' StartDate is non-nullable, so an unset value reads back as DateTime.MinValue, not
            ' Nothing.
            Me._StartDate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Date

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property StopDate As Date
        Get
            Return Me._StopDate
        End Get
        Set(value As Date)
            Me.ReportPropertyChanging("StopDate")
            ' Setting StopDate does not check it against StartDate; any date is stored and
            ' reported as a change.
            Me._StopDate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Date

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PayTo As Integer
        Get
            Return Me._PayTo
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("PayTo")
            ' PayTo is written only to its field. PayToProvider below goes through its own
            ' relationship, and this class never updates it from this value.
            Me._PayTo = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PayTo")
        End Set
    End Property
    Private _PayTo As Integer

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
            ' The nullable audit columns are stored as given, and this class never fills them.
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
            Me.ReportPropertyChanging("ProviderID")
            ' ProviderID is a required Integer field. The Provider navigation uses a different
            ' relationship from PayToProvider, so changing one leaves the other untouched.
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
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderGarnishment_tblProvider", "Provider")>
    Public Property Provider() As Provider
        Get
            ' Returns the Provider end of CAREData.FK_tblProviderGarnishment_tblProvider, which is
            ' Nothing while that Provider is neither loaded nor assigned.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderGarnishment_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            ' Assigning Nothing removes only this relationship; PayToProvider keeps whatever it
            ' points to.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderGarnishment_tblProvider", "Provider").Value = value
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(False), Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ProviderReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Provider)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderGarnishment_tblProvider", "Provider")
        End Get
        Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Provider))
            ' A Nothing value is ignored; a non-null reference, such as one from deserialization,
            ' is bound under the same relationship name and role.
            If value IsNot Nothing Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblProviderGarnishment_tblProvider", "Provider", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tblProviderGarnishment", "tblAPLedger")>
    Public Property APLedgers() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of ProviderPaymentHistoryItem)
        Get
            ' Returns the EntityCollection held for CAREData.FK_tblAPLedger_tblProviderGarnishment
            ' at role tblAPLedger. Adding or removing ProviderPaymentHistoryItem objects on it
            ' changes which items belong to this garnishment.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tblProviderGarnishment", "tblAPLedger")
        End Get
        Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of ProviderPaymentHistoryItem))
            ' A Nothing value is ignored, so the collection cannot be replaced or cleared through
            ' this setter; remove its items instead.
            If value IsNot Nothing Then
                ' InitializeRelatedCollection binds a collection built elsewhere, such as one
                ' produced by deserialization, to this entity under the same relationship and
                ' role.
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tblProviderGarnishment", "tblAPLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tblProviderGarnishment", "tarcAPLedger")>
    Public Property tarcAPLedgers() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of ProviderPaymentHistoryArchiveItem)
        Get
            ' Archive items come through the separate relationship
            ' CAREData.FK_tarcAPLedger_tblProviderGarnishment at role tarcAPLedger, so they are
            ' held apart from the APLedgers collection.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tblProviderGarnishment", "tarcAPLedger")
        End Get
        Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of ProviderPaymentHistoryArchiveItem))
            If value IsNot Nothing Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tblProviderGarnishment", "tarcAPLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderGarnishment_tblProvider2", "Provider")>
    Public Property PayToProvider() As Provider
        Get
            ' PayToProvider uses CAREData.FK_tblProviderGarnishment_tblProvider2 with the same
            ' role name, Provider, as the Provider property. Only the relationship name tells the
            ' two apart, so swapping these strings would read or write the other link.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderGarnishment_tblProvider2", "Provider").Value
        End Get
        Set(value As Provider)
            ' Assigning here sets only the second relationship; Provider and PayToProvider can
            ' point at the same Provider object or at different ones.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderGarnishment_tblProvider2", "Provider").Value = value
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(False), Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PayToProviderReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Provider)
        Get
            ' Returns the reference for the second relationship, with Load, IsLoaded and EntityKey
            ' available for this end.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderGarnishment_tblProvider2", "Provider")
        End Get
        Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Provider))
            ' A Nothing value is ignored; to clear the link, set PayToProvider to Nothing.
            If value IsNot Nothing Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblProviderGarnishment_tblProvider2", "Provider", value)
            End If
        End Set
    End Property

#End Region

End Class
