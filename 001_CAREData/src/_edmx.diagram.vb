' Maps three database entities onto Entity Framework classes of the ObjectContext style that
' derive from EntityObject: a social worker record attached to a family, a link row between a
' family and a specialist, and a lookup of family status values. Each class works the same way. A
' Shared factory fills the non-nullable columns. Every scalar write goes through
' ReportPropertyChanging, then StructuralObject.SetValidValue, then ReportPropertyChanged, so the
' context's change tracker sees it. Navigation properties delegate to the entity's
' RelationshipManager and pass association and role names as strings. The backing fields hold all
' scalar state, while related entities live only in the relationship manager. The model attributes
' tie each class and member to the CAREData conceptual model by name, so those strings must match
' the model exactly.
Option Strict On
Option Explicit On

''' <summary>
''' DataContract with IsReference true makes the DataContractSerializer write an object that appears
''' twice in a graph only once and refer back to it afterwards, so navigation links that point back
''' at each other do not loop. Serializable covers the binary formatters.
''' </summary>
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilySocialWorker"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 System.Serializable()>  _
Public Class FamilySocialWorker
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new FamilySocialWorker object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="dCFS">Initial value of the DCFS property.</param>
    '''<param name="fosterCare">Initial value of the FosterCare property.</param>
    Public Shared Function CreateFamilySocialWorker(ByVal id As Global.System.Int32, ByVal dCFS As Global.System.Boolean, ByVal fosterCare As Global.System.Boolean) As FamilySocialWorker
        ' Builds the entity detached from any context. Only ID, DCFS and FosterCare are taken
        ' because they are the non-nullable columns; every string and Nullable property starts as
        ' Nothing and the Family link starts empty.
        Dim familySocialWorker As FamilySocialWorker = New FamilySocialWorker()
        ' A new instance has _ID = 0, so the key setter's inequality guard raises its
        ' notifications for any other id. CreateFamilySocialWorker(0, ...) raises none and leaves
        ' the field at 0, which gives the same end value.
        familySocialWorker.ID = id
        familySocialWorker.DCFS = dCFS
        familySocialWorker.FosterCare = fosterCare
        Return familySocialWorker
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' EntityKeyProperty true makes ID the whole EntityKey, which the ObjectContext uses to
    ''' identify, attach and look up this object.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Global.System.Int32
        Get
            Return Me._ID
        End Get
        Set
            ' The equality check lets code assign the key its current value without reporting a
            ' change. On an entity attached to a context, Entity Framework rejects a real key
            ' change with an exception, so only assignments that actually differ reach that point.
            If (Me._ID <> value) Then
                ' The change is reported before the field is written so the tracker can still read
                ' the old value and keep it as the original. Writing first would make the new
                ' value look like the original.
                Me.ReportPropertyChanging("ID")
                ' For a non-nullable value type such as Int32 there is nothing for SetValidValue
                ' to reject, so the value comes back as given.
                Me._ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                ' Must follow the field write so the state entry and any PropertyChanged listener
                ' read the new value.
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Global.System.Int32
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Name() As Global.System.String
        Get
            Return Me._Name
        End Get
        Set
            ' Unlike ID, the non-key setters have no equality guard. Assigning the value a
            ' property already holds still reports a change to the tracker and raises
            ' PropertyChanged.
            Me.ReportPropertyChanging("Name")
            ' The second argument true declares the column nullable, so Nothing is stored as is.
            ' With false, as in FamilyStatus.Name, SetValidValue throws a ConstraintException for
            ' Nothing.
            Me._Name = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FileNo() As Global.System.String
        Get
            Return Me._FileNo
        End Get
        Set
            Me.ReportPropertyChanging("FileNo")
            ' FileNo, Region, State, Phone and Extension repeat the nullable-string pattern of
            ' Name. These setters apply no length or format rule of their own.
            Me._FileNo = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FileNo")
        End Set
    End Property
    Private _FileNo As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Region() As Global.System.String
        Get
            Return Me._Region
        End Get
        Set
            Me.ReportPropertyChanging("Region")
            Me._Region = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Region")
        End Set
    End Property
    Private _Region As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property State() As Global.System.String
        Get
            Return Me._State
        End Get
        Set
            Me.ReportPropertyChanging("State")
            Me._State = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("State")
        End Set
    End Property
    Private _State As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Phone() As Global.System.String
        Get
            Return Me._Phone
        End Get
        Set
            Me.ReportPropertyChanging("Phone")
            Me._Phone = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Phone")
        End Set
    End Property
    Private _Phone As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Extension() As Global.System.String
        Get
            Return Me._Extension
        End Get
        Set
            Me.ReportPropertyChanging("Extension")
            Me._Extension = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Extension")
        End Set
    End Property
    Private _Extension As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DCFS() As Global.System.Boolean
        Get
            Return Me._DCFS
        End Get
        Set
            Me.ReportPropertyChanging("DCFS")
            ' DCFS and FosterCare are plain Booleans, so every row holds a definite True or False.
            ' The factory asks for both, because an object built without them would simply carry
            ' False.
            Me._DCFS = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DCFS")
        End Set
    End Property
    Private _DCFS As Global.System.Boolean
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FosterCare() As Global.System.Boolean
        Get
            Return Me._FosterCare
        End Get
        Set
            Me.ReportPropertyChanging("FosterCare")
            Me._FosterCare = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FosterCare")
        End Set
    End Property
    Private _FosterCare As Global.System.Boolean
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ExpirationDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._ExpirationDate
        End Get
        Set
            Me.ReportPropertyChanging("ExpirationDate")
            ' Because ExpirationDate is Nullable(Of DateTime), SetValidValue passes Nothing
            ' through, so clearing the date is a valid write and not an error.
            Me._ExpirationDate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ExpirationDate")
        End Set
    End Property
    Private _ExpirationDate As Global.System.Nullable(Of Global.System.DateTime)
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UpdateUserID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._UpdateUserID
        End Get
        Set
            Me.ReportPropertyChanging("UpdateUserID")
            ' UpdateUserID, UpdateDate, EntryUserID and EntryDate are never assigned inside this
            ' class. They stay Nothing until a caller sets them.
            Me._UpdateUserID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Global.System.Nullable(Of Global.System.Int32)
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UpdateDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._UpdateDate
        End Get
        Set
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Global.System.Nullable(Of Global.System.DateTime)
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EntryUserID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._EntryUserID
        End Get
        Set
            Me.ReportPropertyChanging("EntryUserID")
            Me._EntryUserID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Global.System.Nullable(Of Global.System.Int32)
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EntryDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._EntryDate
        End Get
        Set
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Global.System.Nullable(Of Global.System.DateTime)
    
    #End Region
    
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the related Family out of XmlSerializer and SOAP output, which
    ''' cannot follow references that point back. DataMember still includes it for DataContract
    ''' serialization, where IsReference handles such cycles.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilySocialWorker_tblFamily", "Family")>  _
    Public Property Family() As Family
        Get
            ' Reads through the relationship manager rather than a field. The association name
            ' must carry the model namespace and the role name "Family" must match the association
            ' end; a mismatch fails at run time, not at compile time. Value is Nothing while the
            ' reference holds no Family, for example before it has been loaded.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilySocialWorker_tblFamily", "Family").Value
        End Get
        Set
            ' The assignment goes into the relationship manager, not into a field of this class.
            ' On a tracked entity it is therefore recorded as a relationship change, and assigning
            ' Nothing clears the link.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilySocialWorker_tblFamily", "Family").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Browsable false hides the raw EntityReference from designers and property grids. This
    ''' property exposes the reference object itself, for calls such as Load or checks of IsLoaded,
    ''' while Family exposes only its Value.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FamilyReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Family)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilySocialWorker_tblFamily", "Family")
        End Get
        Set
            ' A Nothing value is ignored and the current reference stays in place. A non-null one
            ' is handed to InitializeRelatedReference, which installs an EntityReference produced
            ' by deserialization into this entity's relationship manager.
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblFamilySocialWorker_tblFamily", "Family", value)
            End If
        End Set
    End Property
    
    #End Region

End Class

''' <summary>
''' Unlike FamilySocialWorker, this link row stores both ends as scalar foreign-key columns
''' (FamilyID, SpecialistID) and also exposes them as navigation references.
''' </summary>
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilySpecialist"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Serializable()>  _
Public Class FamilySpecialist
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new FamilySpecialist object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="primarySpecialist">Initial value of the PrimarySpecialist property.</param>
    '''<param name="familyID">Initial value of the FamilyID property.</param>
    '''<param name="specialistID">Initial value of the SpecialistID property.</param>
    Public Shared Function CreateFamilySpecialist(ByVal id As Global.System.Int32, ByVal primarySpecialist As Global.System.Boolean, ByVal familyID As Global.System.Int32, ByVal specialistID As Global.System.Int32) As FamilySpecialist
        ' The factory requires the two foreign-key ids as plain integers. It sets only the scalar
        ' columns; the Family and Specialist references stay empty until assigned or loaded.
        Dim familySpecialist As FamilySpecialist = New FamilySpecialist()
        familySpecialist.ID = id
        familySpecialist.PrimarySpecialist = primarySpecialist
        ' FamilyID and the Family navigation property describe the same link through
        ' FK_tlnkFamilySpecialist_tblFamily, so code that changes one needs the other to agree.
        ' The same holds for SpecialistID and Specialist.
        familySpecialist.FamilyID = familyID
        familySpecialist.SpecialistID = specialistID
        Return familySpecialist
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Global.System.Int32
        Get
            Return Me._ID
        End Get
        Set
            ' Same guard as FamilySocialWorker.ID. For example, CreateFamilySpecialist(7, ...)
            ' moves _ID from 0 to 7 and reports the change, while assigning 7 again later reports
            ' nothing.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Global.System.Int32
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PrimarySpecialist() As Global.System.Boolean
        Get
            Return Me._PrimarySpecialist
        End Get
        Set
            Me.ReportPropertyChanging("PrimarySpecialist")
            ' PrimarySpecialist is a non-nullable flag. Nothing in this class limits how many
            ' links of one family carry True.
            Me._PrimarySpecialist = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PrimarySpecialist")
        End Set
    End Property
    Private _PrimarySpecialist As Global.System.Boolean
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UpdateUserID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._UpdateUserID
        End Get
        Set
            Me.ReportPropertyChanging("UpdateUserID")
            ' The four audit properties behave like those of FamilySocialWorker: nullable, never
            ' set here, and Nothing until a caller assigns them.
            Me._UpdateUserID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Global.System.Nullable(Of Global.System.Int32)
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UpdateDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._UpdateDate
        End Get
        Set
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Global.System.Nullable(Of Global.System.DateTime)
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EntryUserID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._EntryUserID
        End Get
        Set
            Me.ReportPropertyChanging("EntryUserID")
            Me._EntryUserID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Global.System.Nullable(Of Global.System.Int32)
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EntryDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._EntryDate
        End Get
        Set
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Global.System.Nullable(Of Global.System.DateTime)
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FamilyID() As Global.System.Int32
        Get
            Return Me._FamilyID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyID")
            ' FamilyID and SpecialistID are non-nullable Int32s, so a link made with New
            ' FamilySpecialist() and never given ids carries 0 in both, and SetValidValue passes
            ' that 0 through unchanged.
            Me._FamilyID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Global.System.Int32
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SpecialistID() As Global.System.Int32
        Get
            Return Me._SpecialistID
        End Get
        Set
            Me.ReportPropertyChanging("SpecialistID")
            ' Writing SpecialistID changes only the scalar column here; the Specialist reference
            ' is reached separately through the relationship manager.
            Me._SpecialistID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SpecialistID")
        End Set
    End Property
    Private _SpecialistID As Global.System.Int32
    
    #End Region
    
    #Region "Navigation Properties"
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilySpecialist_tblFamily", "Family")>  _
    Public Property Family() As Family
        Get
            ' Reads the Family end of FK_tlnkFamilySpecialist_tblFamily. The role string "Family"
            ' must match that association end in the model.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilySpecialist_tblFamily", "Family").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilySpecialist_tblFamily", "Family").Value = value
        End Set
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FamilyReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Family)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilySpecialist_tblFamily", "Family")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' As with FamilySocialWorker.FamilyReference, Nothing is ignored and only a
                ' non-null deserialized reference is installed.
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tlnkFamilySpecialist_tblFamily", "Family", value)
            End If
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilySpecialist_tlkpSpecialist", "tlkpSpecialist")>  _
    Public Property Specialist() As Specialist
        Get
            ' The role string "tlkpSpecialist" differs from the property name Specialist. The
            ' string, not the property name, must match the association end in the model, or the
            ' lookup fails at run time.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tlnkFamilySpecialist_tlkpSpecialist", "tlkpSpecialist").Value
        End Get
        Set
            ' Assigning Nothing clears the Specialist link in the relationship manager, but
            ' SpecialistID keeps whatever value it held.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tlnkFamilySpecialist_tlkpSpecialist", "tlkpSpecialist").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern as FamilyReference: it exposes the EntityReference itself for loading and state
    ''' checks and is hidden from designers.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SpecialistReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Specialist)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tlnkFamilySpecialist_tlkpSpecialist", "tlkpSpecialist")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' A Nothing value leaves the existing Specialist reference untouched.
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Specialist)("CAREData.FK_tlnkFamilySpecialist_tlkpSpecialist", "tlkpSpecialist", value)
            End If
        End Set
    End Property
    
    #End Region

End Class

''' <summary>
''' A status lookup keyed by a Byte, so at most 256 distinct IDs (0 to 255) fit. Each status points
''' to many FamilyStatusEntry rows instead of holding a single reference.
''' </summary>
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyStatus"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Serializable()>  _
Public Class FamilyStatus
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new FamilyStatus object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    '''<param name="redFlag">Initial value of the RedFlag property.</param>
    '''<param name="inactive">Initial value of the Inactive property.</param>
    Public Shared Function CreateFamilyStatus(ByVal id As Global.System.Byte, ByVal name As Global.System.String, ByVal redFlag As Global.System.Boolean, ByVal inactive As Global.System.Boolean) As FamilyStatus
        Dim familyStatus As FamilyStatus = New FamilyStatus()
        familyStatus.ID = id
        ' Name is required. The factory passes it through a setter that calls SetValidValue(value,
        ' false), so CreateFamilyStatus(1, Nothing, False, False) throws ConstraintException
        ' before any object is returned.
        familyStatus.Name = name
        familyStatus.RedFlag = redFlag
        familyStatus.Inactive = inactive
        Return familyStatus
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Global.System.Byte
        Get
            Return Me._ID
        End Get
        Set
            ' The same key guard as the other classes, on a Byte. A new instance starts at 0, so a
            ' factory call with id 0 raises no notification.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Global.System.Byte
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Name() As Global.System.String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            ' The argument false makes Nothing fail with a ConstraintException, which is the
            ' difference between Name and the nullable Code below.
            Me._Name = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Code() As Global.System.String
        Get
            Return Me._Code
        End Get
        Set
            Me.ReportPropertyChanging("Code")
            ' Code is nullable and may be left Nothing; no uniqueness or format rule is applied
            ' here.
            Me._Code = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RedFlag() As Global.System.Boolean
        Get
            Return Me._RedFlag
        End Get
        Set
            Me.ReportPropertyChanging("RedFlag")
            ' RedFlag and Inactive are plain Booleans. Nothing in this class filters out inactive
            ' statuses, so queries that should skip them must test Inactive themselves.
            Me._RedFlag = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RedFlag")
        End Set
    End Property
    Private _RedFlag As Global.System.Boolean
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Inactive() As Global.System.Boolean
        Get
            Return Me._Inactive
        End Get
        Set
            Me.ReportPropertyChanging("Inactive")
            Me._Inactive = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Inactive")
        End Set
    End Property
    Private _Inactive As Global.System.Boolean
    
    #End Region
    
    #Region "Navigation Properties"
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyStatus_tlkpStatus", "tlnkFamilyStatus")>  _
    Public Property FamilyStatusEntries() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of FamilyStatusEntry)
        Get
            ' Returns the EntityCollection owned by the relationship manager for the end
            ' "tlnkFamilyStatus". Callers add and remove FamilyStatusEntry objects through this
            ' collection, since the getter always goes back to the manager rather than to a field.
            ' For a tracked status the collection can be empty until it is loaded.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyStatusEntry)("CAREData.FK_tlnkFamilyStatus_tlkpStatus", "tlnkFamilyStatus")
        End Get
        Set
            ' Nothing is ignored and the existing collection is kept. A non-null collection, such
            ' as one produced by DataContract deserialization, is installed through
            ' InitializeRelatedCollection.
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyStatusEntry)("CAREData.FK_tlnkFamilyStatus_tlkpStatus", "tlnkFamilyStatus", value)
            End If
        End Set
    End Property
    
    #End Region

End Class
