' Exposes the CARE entity model as an Entity Framework ObjectContext. Three constructors pick
' where the connection comes from, and each one turns on lazy loading. A read-only property per
' entity set hands out an ObjectSet for callers to query and change. Each property builds its set
' on first read through CreateObjectSet, then keeps it in a backing field, so later reads in the
' same context return the same instance. No database work happens in these members: queries run
' when a query over a set is enumerated, and edits made through any set are written together by
' the context's SaveChanges.
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext
    ''' <summary>
    ''' Parameterless form, used where the connection string lives in configuration under the entry
    ''' named CAREEntities; a missing or malformed entry raises an exception instead of giving a
    ''' usable context.
    ''' </summary>
    Public Sub New()
        ' The second argument is the default container name, which lets every CreateObjectSet call
        ' below use a bare set name such as "Families" without a container prefix.
        MyBase.New("name=CAREEntities", "CAREEntities")
        ' With lazy loading on, reading a navigation property of a loaded entity queries for the
        ' related data the first time it is touched. All three constructors set this, so behaviour
        ' does not depend on which one is used.
        Me.ContextOptions.LazyLoadingEnabled = True
    End Sub

    ''' <summary>
    ''' Accepts either a full entity connection string (metadata, provider and provider connection
    ''' string) or the "name=..." form that the parameterless constructor uses.
    ''' </summary>
    Public Sub New(ByVal connectionString As String)
        ' The container name stays fixed whatever string is passed, so the metadata that string
        ' points to must define a container called CAREEntities.
        MyBase.New(connectionString, "CAREEntities")
        ' Set after MyBase.New because ContextOptions belongs to the constructed base context.
        Me.ContextOptions.LazyLoadingEnabled = True
    End Sub

    ''' <summary>
    ''' Takes an EntityConnection the caller has already built, for example to share one connection
    ''' or to supply metadata assembled in code.
    ''' </summary>
    Public Sub New(ByVal connection As EntityConnection)
        ' The CAREEntities container is looked up in this connection's metadata workspace, not in
        ' configuration.
        MyBase.New(connection, "CAREEntities")
        ' Without this line, navigation properties of entities loaded through this context would
        ' stay unloaded until loaded explicitly.
        Me.ContextOptions.LazyLoadingEnabled = True
    End Sub

    ''' <summary>
    ''' On a fresh context _Families is Nothing, so the first read builds the set. A second read
    ''' skips creation and returns that same object.
    ''' </summary>
    Public ReadOnly Property Families As ObjectSet(Of Family)
        Get
            ' This Nothing test is what limits creation to once per context. Without it, each read
            ' would build a new ObjectSet, though all of them would share this context's tracker.
            If (_Families Is Nothing) Then
                ' CreateObjectSet resolves "Families" in the default container. An unknown name,
                ' or a type not mapped to that set, throws here on first read rather than when the
                ' context is built.
                _Families = MyBase.CreateObjectSet(Of Family)("Families")
            End If
            ' Returning the cached set runs no query; SQL is sent only when a query built from it
            ' is enumerated.
            Return _Families
        End Get
    End Property

    ''' <summary>
    ''' The string must match the model's set name exactly. Renaming the VB property is harmless,
    ''' but changing the string breaks the lookup.
    ''' </summary>
    Public ReadOnly Property FamilyIncomeFeeHistories As ObjectSet(Of FamilyIncomeFeeHistory)
        Get
            If (_FamilyIncomeFeeHistories Is Nothing) Then
                _FamilyIncomeFeeHistories = MyBase.CreateObjectSet(Of FamilyIncomeFeeHistory)("FamilyIncomeFeeHistories")
            End If
            Return _FamilyIncomeFeeHistories
        End Get
    End Property

    ''' <summary>
    ''' Entities passed to AddObject on this set stay pending until SaveChanges on the context
    ''' inserts them.
    ''' </summary>
    Public ReadOnly Property IncomeCalculators As ObjectSet(Of IncomeCalculator)
        Get
            If (_IncomeCalculators Is Nothing) Then
                _IncomeCalculators = MyBase.CreateObjectSet(Of IncomeCalculator)("IncomeCalculators")
            End If
            Return _IncomeCalculators
        End Get
    End Property

    ''' <summary>
    ''' DeleteObject here only marks the entity; the row is removed when SaveChanges runs.
    ''' </summary>
    Public ReadOnly Property BillingCategories As ObjectSet(Of BillingCategory)
        Get
            If (_BillingCategories Is Nothing) Then
                _BillingCategories = MyBase.CreateObjectSet(Of BillingCategory)("BillingCategories")
            End If
            Return _BillingCategories
        End Get
    End Property

    ''' <summary>
    ''' Because lazy loading is on, navigation properties of Division entities query on first
    ''' access, as long as the context has not been disposed.
    ''' </summary>
    Public ReadOnly Property Divisions As ObjectSet(Of Division)
        Get
            If (_Divisions Is Nothing) Then
                _Divisions = MyBase.CreateObjectSet(Of Division)("Divisions")
            End If
            Return _Divisions
        End Get
    End Property

    ''' <summary>
    ''' Each CAREEntities instance caches its own set, so an Ethnicity loaded through one context is
    ''' not tracked by another.
    ''' </summary>
    Public ReadOnly Property Ethnicities As ObjectSet(Of Ethnicity)
        Get
            If (_Ethnicities Is Nothing) Then
                _Ethnicities = MyBase.CreateObjectSet(Of Ethnicity)("Ethnicities")
            End If
            Return _Ethnicities
        End Get
    End Property

    ''' <summary>
    ''' Queries use the set's MergeOption, AppendOnly by default, so re-querying does not overwrite
    ''' FamilyMember values already tracked and edited.
    ''' </summary>
    Public ReadOnly Property FamilyMembers As ObjectSet(Of FamilyMember)
        Get
            If (_FamilyMembers Is Nothing) Then
                _FamilyMembers = MyBase.CreateObjectSet(Of FamilyMember)("FamilyMembers")
            End If
            Return _FamilyMembers
        End Get
    End Property

    ''' <summary>
    ''' Include on a query over this set loads related data in the same round trip, avoiding one
    ''' lazy query per row.
    ''' </summary>
    Public ReadOnly Property Genders As ObjectSet(Of Gender)
        Get
            If (_Genders Is Nothing) Then
                _Genders = MyBase.CreateObjectSet(Of Gender)("Genders")
            End If
            Return _Genders
        End Get
    End Property

    ''' <summary>
    ''' LINQ over this set is translated to SQL; a method with no store translation fails when the
    ''' query is enumerated, not where it is written.
    ''' </summary>
    Public ReadOnly Property IncomeSources As ObjectSet(Of IncomeSource)
        Get
            If (_IncomeSources Is Nothing) Then
                _IncomeSources = MyBase.CreateObjectSet(Of IncomeSource)("IncomeSources")
            End If
            Return _IncomeSources
        End Get
    End Property

    ''' <summary>
    ''' Entities returned are tracked, so property edits are detected and written by the next
    ''' SaveChanges.
    ''' </summary>
    Public ReadOnly Property NativeLanguages As ObjectSet(Of NativeLanguage)
        Get
            If (_NativeLanguages Is Nothing) Then
                _NativeLanguages = MyBase.CreateObjectSet(Of NativeLanguage)("NativeLanguages")
            End If
            Return _NativeLanguages
        End Get
    End Property

    ''' <summary>
    ''' Attach through this set tracks an existing PayPeriod as Unchanged, provided its key is set.
    ''' </summary>
    Public ReadOnly Property PayPeriods As ObjectSet(Of PayPeriod)
        Get
            If (_PayPeriods Is Nothing) Then
                _PayPeriods = MyBase.CreateObjectSet(Of PayPeriod)("PayPeriods")
            End If
            Return _PayPeriods
        End Get
    End Property

    ''' <summary>
    ''' CreateObjectSet checks the generic argument Relationship against the type mapped to the
    ''' "Relationships" set.
    ''' </summary>
    Public ReadOnly Property Relationships As ObjectSet(Of Relationship)
        Get
            If (_Relationships Is Nothing) Then
                _Relationships = MyBase.CreateObjectSet(Of Relationship)("Relationships")
            End If
            Return _Relationships
        End Get
    End Property

    ''' <summary>
    ''' Creation builds only an in-memory query root, so the first read is cheap.
    ''' </summary>
    Public ReadOnly Property TerminationReasons As ObjectSet(Of TerminationReason)
        Get
            If (_TerminationReasons Is Nothing) Then
                _TerminationReasons = MyBase.CreateObjectSet(Of TerminationReason)("TerminationReasons")
            End If
            Return _TerminationReasons
        End Get
    End Property

    ''' <summary>
    ''' Every set here is created on this context, so queries from different sets run over the same
    ''' connection.
    ''' </summary>
    Public ReadOnly Property FamilyIncomes As ObjectSet(Of FamilyIncome)
        Get
            If (_FamilyIncomes Is Nothing) Then
                _FamilyIncomes = MyBase.CreateObjectSet(Of FamilyIncome)("FamilyIncomes")
            End If
            Return _FamilyIncomes
        End Get
    End Property

    ''' <summary>
    ''' An empty table gives an empty result, never Nothing; once CreateObjectSet succeeds, the
    ''' property itself never returns Nothing.
    ''' </summary>
    Public ReadOnly Property Counties As ObjectSet(Of County)
        Get
            If (_Counties Is Nothing) Then
                _Counties = MyBase.CreateObjectSet(Of County)("Counties")
            End If
            Return _Counties
        End Get
    End Property

    ''' <summary>
    ''' First on an empty query over this set throws, while FirstOrDefault returns Nothing.
    ''' </summary>
    Public ReadOnly Property Groups As ObjectSet(Of Group)
        Get
            If (_Groups Is Nothing) Then
                _Groups = MyBase.CreateObjectSet(Of Group)("Groups")
            End If
            Return _Groups
        End Get
    End Property

    ''' <summary>
    ''' Enumerating a query twice runs two queries; only the ObjectSet wrapper and the tracked
    ''' entities are reused.
    ''' </summary>
    Public ReadOnly Property Users As ObjectSet(Of User)
        Get
            If (_Users Is Nothing) Then
                _Users = MyBase.CreateObjectSet(Of User)("Users")
            End If
            Return _Users
        End Get
    End Property

    ''' <summary>
    ''' The brackets let the reserved word Object be used as the entity type name here.
    ''' </summary>
    Public ReadOnly Property Objects As ObjectSet(Of [Object])
        Get
            If (_Objects Is Nothing) Then
                _Objects = MyBase.CreateObjectSet(Of [Object])("Objects")
            End If
            Return _Objects
        End Get
    End Property

    ''' <summary>
    ''' ObjectControl objects added here, along with related entities linked to them, are saved in
    ''' one SaveChanges call.
    ''' </summary>
    Public ReadOnly Property ObjectControls As ObjectSet(Of ObjectControl)
        Get
            If (_ObjectControls Is Nothing) Then
                _ObjectControls = MyBase.CreateObjectSet(Of ObjectControl)("ObjectControls")
            End If
            Return _ObjectControls
        End Get
    End Property

    ''' <summary>
    ''' ToTraceString on a query built from this set shows its SQL without running it.
    ''' </summary>
    Public ReadOnly Property ObjectTypes As ObjectSet(Of ObjectType)
        Get
            If (_ObjectTypes Is Nothing) Then
                _ObjectTypes = MyBase.CreateObjectSet(Of ObjectType)("ObjectTypes")
            End If
            Return _ObjectTypes
        End Get
    End Property

    ''' <summary>
    ''' CreateObjectSet requires a class type, so SecurityRight must be a reference type for this to
    ''' compile.
    ''' </summary>
    Public ReadOnly Property SecurityRights As ObjectSet(Of SecurityRight)
        Get
            If (_SecurityRights Is Nothing) Then
                _SecurityRights = MyBase.CreateObjectSet(Of SecurityRight)("SecurityRights")
            End If
            Return _SecurityRights
        End Get
    End Property

    ''' <summary>
    ''' Reading Children and then another set creates two separate ObjectSets that still share one
    ''' change tracker.
    ''' </summary>
    Public ReadOnly Property Children As ObjectSet(Of Child)
        Get
            If (_Children Is Nothing) Then
                _Children = MyBase.CreateObjectSet(Of Child)("Children")
            End If
            Return _Children
        End Get
    End Property

    ''' <summary>
    ''' ApplyCurrentValues on this set copies scalar values from a detached Provider onto the
    ''' tracked entity with the same key.
    ''' </summary>
    Public ReadOnly Property Providers As ObjectSet(Of Provider)
        Get
            If (_Providers Is Nothing) Then
                _Providers = MyBase.CreateObjectSet(Of Provider)("Providers")
            End If
            Return _Providers
        End Get
    End Property

    ''' <summary>
    ''' Detach removes a Schedule from tracking, and SaveChanges then ignores later edits to it.
    ''' </summary>
    Public ReadOnly Property Schedules As ObjectSet(Of Schedule)
        Get
            If (_Schedules Is Nothing) Then
                _Schedules = MyBase.CreateObjectSet(Of Schedule)("Schedules")
            End If
            Return _Schedules
        End Get
    End Property

    ''' <summary>
    ''' Because the same instance is returned each time, setting MergeOption on Races changes it for
    ''' every later query through this property in this context.
    ''' </summary>
    Public ReadOnly Property Races As ObjectSet(Of Race)
        Get
            If (_Races Is Nothing) Then
                _Races = MyBase.CreateObjectSet(Of Race)("Races")
            End If
            Return _Races
        End Get
    End Property

    ''' <summary>
    ''' Include returns a new query and leaves this cached set unchanged for other callers.
    ''' </summary>
    Public ReadOnly Property ProviderPaymentEntries As ObjectSet(Of ProviderPaymentEntry)
        Get
            If (_ProviderPaymentEntries Is Nothing) Then
                _ProviderPaymentEntries = MyBase.CreateObjectSet(Of ProviderPaymentEntry)("ProviderPaymentEntries")
            End If
            Return _ProviderPaymentEntries
        End Get
    End Property

    ''' <summary>
    ''' After the context is disposed, queries through this set throw ObjectDisposedException.
    ''' </summary>
    Public ReadOnly Property Classrooms As ObjectSet(Of Classroom)
        Get
            If (_Classrooms Is Nothing) Then
                _Classrooms = MyBase.CreateObjectSet(Of Classroom)("Classrooms")
            End If
            Return _Classrooms
        End Get
    End Property

    ''' <summary>
    ''' Navigation links between a ChildStatus and entities loaded separately are filled in when the
    ''' navigation property is first read.
    ''' </summary>
    Public ReadOnly Property ChildStatuses As ObjectSet(Of ChildStatus)
        Get
            If (_ChildStatuses Is Nothing) Then
                _ChildStatuses = MyBase.CreateObjectSet(Of ChildStatus)("ChildStatuses")
            End If
            Return _ChildStatuses
        End Get
    End Property

    ''' <summary>
    ''' TryGetObjectByKey on the context returns an already tracked Eligibility without querying the
    ''' database.
    ''' </summary>
    Public ReadOnly Property Eligibilities As ObjectSet(Of Eligibility)
        Get
            If (_Eligibilities Is Nothing) Then
                _Eligibilities = MyBase.CreateObjectSet(Of Eligibility)("Eligibilities")
            End If
            Return _Eligibilities
        End Get
    End Property

    ''' <summary>
    ''' CreateObject on this set builds a new NeedStatus that is not yet added; AddObject is still
    ''' needed to insert it.
    ''' </summary>
    Public ReadOnly Property NeedStatuses As ObjectSet(Of NeedStatus)
        Get
            If (_NeedStatuses Is Nothing) Then
                _NeedStatuses = MyBase.CreateObjectSet(Of NeedStatus)("NeedStatuses")
            End If
            Return _NeedStatuses
        End Get
    End Property

    ''' <summary>
    ''' Attaching a ProviderType whose key is already tracked in this context raises an exception
    ''' instead of creating a second copy.
    ''' </summary>
    Public ReadOnly Property ProviderTypes As ObjectSet(Of ProviderType)
        Get
            If (_ProviderTypes Is Nothing) Then
                _ProviderTypes = MyBase.CreateObjectSet(Of ProviderType)("ProviderTypes")
            End If
            Return _ProviderTypes
        End Get
    End Property

    ''' <summary>
    ''' If SaveChanges fails, pending changes from this set keep their states, so the save can be
    ''' retried.
    ''' </summary>
    Public ReadOnly Property SchoolTracks As ObjectSet(Of SchoolTrack)
        Get
            If (_SchoolTracks Is Nothing) Then
                _SchoolTracks = MyBase.CreateObjectSet(Of SchoolTrack)("SchoolTracks")
            End If
            Return _SchoolTracks
        End Get
    End Property

    ''' <summary>
    ''' Count over a query on this set runs as SQL COUNT on the server rather than loading rows.
    ''' </summary>
    Public ReadOnly Property FamilyStatuses As ObjectSet(Of FamilyStatus)
        Get
            If (_FamilyStatuses Is Nothing) Then
                _FamilyStatuses = MyBase.CreateObjectSet(Of FamilyStatus)("FamilyStatuses")
            End If
            Return _FamilyStatuses
        End Get
    End Property

    ''' <summary>
    ''' LINQ to Entities needs an OrderBy before Skip on queries over this set.
    ''' </summary>
    Public ReadOnly Property ChildStatusEntries As ObjectSet(Of ChildStatusEntry)
        Get
            If (_ChildStatusEntries Is Nothing) Then
                _ChildStatusEntries = MyBase.CreateObjectSet(Of ChildStatusEntry)("ChildStatusEntries")
            End If
            Return _ChildStatusEntries
        End Get
    End Property

    ''' <summary>
    ''' Contains on a local list inside a query over this set becomes an SQL IN list.
    ''' </summary>
    Public ReadOnly Property FamilyNeedStatuses As ObjectSet(Of FamilyNeedStatus)
        Get
            If (_FamilyNeedStatuses Is Nothing) Then
                _FamilyNeedStatuses = MyBase.CreateObjectSet(Of FamilyNeedStatus)("FamilyNeedStatuses")
            End If
            Return _FamilyNeedStatuses
        End Get
    End Property

    ''' <summary>
    ''' ExecuteStoreQuery with this set's name and a MergeOption returns tracked entities; without
    ''' the set name, results are not tracked.
    ''' </summary>
    Public ReadOnly Property FamilyStatusEntries As ObjectSet(Of FamilyStatusEntry)
        Get
            If (_FamilyStatusEntries Is Nothing) Then
                _FamilyStatusEntries = MyBase.CreateObjectSet(Of FamilyStatusEntry)("FamilyStatusEntries")
            End If
            Return _FamilyStatusEntries
        End Get
    End Property

    ''' <summary>
    ''' Refresh with RefreshMode.StoreWins reloads School values from the database and discards
    ''' local edits.
    ''' </summary>
    Public ReadOnly Property Schools As ObjectSet(Of School)
        Get
            If (_Schools Is Nothing) Then
                _Schools = MyBase.CreateObjectSet(Of School)("Schools")
            End If
            Return _Schools
        End Get
    End Property

    ''' <summary>
    ''' Tracking lives in the context, so SaveChanges writes an edited ChildSchool whichever set
    ''' property it was loaded through.
    ''' </summary>
    Public ReadOnly Property ChildSchools As ObjectSet(Of ChildSchool)
        Get
            If (_ChildSchools Is Nothing) Then
                _ChildSchools = MyBase.CreateObjectSet(Of ChildSchool)("ChildSchools")
            End If
            Return _ChildSchools
        End Get
    End Property

    ''' <summary>
    ''' ObjectStateManager.GetObjectStateEntries lists pending FamilyContact changes before
    ''' SaveChanges writes them.
    ''' </summary>
    Public ReadOnly Property FamilyContacts As ObjectSet(Of FamilyContact)
        Get
            If (_FamilyContacts Is Nothing) Then
                _FamilyContacts = MyBase.CreateObjectSet(Of FamilyContact)("FamilyContacts")
            End If
            Return _FamilyContacts
        End Get
    End Property

    ''' <summary>
    ''' Because creation is lazy, a context that never reads ContactTypes never builds this set.
    ''' </summary>
    Public ReadOnly Property ContactTypes As ObjectSet(Of ContactType)
        Get
            If (_ContactTypes Is Nothing) Then
                _ContactTypes = MyBase.CreateObjectSet(Of ContactType)("ContactTypes")
            End If
            Return _ContactTypes
        End Get
    End Property

    ''' <summary>
    ''' DeleteObject on a FamilyCompliance that this context does not track raises an exception.
    ''' </summary>
    Public ReadOnly Property FamilyCompliances As ObjectSet(Of FamilyCompliance)
        Get
            If (_FamilyCompliances Is Nothing) Then
                _FamilyCompliances = MyBase.CreateObjectSet(Of FamilyCompliance)("FamilyCompliances")
            End If
            Return _FamilyCompliances
        End Get
    End Property

    ''' <summary>
    ''' When FamilyComplianceTask rows load, their references to entities already tracked are linked
    ''' up automatically.
    ''' </summary>
    Public ReadOnly Property FamilyComplianceTasks As ObjectSet(Of FamilyComplianceTask)
        Get
            If (_FamilyComplianceTasks Is Nothing) Then
                _FamilyComplianceTasks = MyBase.CreateObjectSet(Of FamilyComplianceTask)("FamilyComplianceTasks")
            End If
            Return _FamilyComplianceTasks
        End Get
    End Property

    ''' <summary>
    ''' Queries over this set can be joined with any other set of the same context in a single LINQ
    ''' query.
    ''' </summary>
    Public ReadOnly Property ComplianceTasks As ObjectSet(Of ComplianceTask)
        Get
            If (_ComplianceTasks Is Nothing) Then
                _ComplianceTasks = MyBase.CreateObjectSet(Of ComplianceTask)("ComplianceTasks")
            End If
            Return _ComplianceTasks
        End Get
    End Property

    ''' <summary>
    ''' AsEnumerable after a Where on this set moves the rest of the pipeline into memory, where any
    ''' VB method can be used.
    ''' </summary>
    Public ReadOnly Property Specialists As ObjectSet(Of Specialist)
        Get
            If (_Specialists Is Nothing) Then
                _Specialists = MyBase.CreateObjectSet(Of Specialist)("Specialists")
            End If
            Return _Specialists
        End Get
    End Property

    ''' <summary>
    ''' Where filters on this set run in the database, so string comparisons follow the database
    ''' collation, not VB's rules.
    ''' </summary>
    Public ReadOnly Property FamilySpecialists As ObjectSet(Of FamilySpecialist)
        Get
            If (_FamilySpecialists Is Nothing) Then
                _FamilySpecialists = MyBase.CreateObjectSet(Of FamilySpecialist)("FamilySpecialists")
            End If
            Return _FamilySpecialists
        End Get
    End Property

    ''' <summary>
    ''' Inserts pending through AddObject do not show up in queries until SaveChanges runs, because
    ''' queries read the database.
    ''' </summary>
    Public ReadOnly Property SpecialistUsers As ObjectSet(Of SpecialistUser)
        Get
            If (_SpecialistUsers Is Nothing) Then
                _SpecialistUsers = MyBase.CreateObjectSet(Of SpecialistUser)("SpecialistUsers")
            End If
            Return _SpecialistUsers
        End Get
    End Property

    ''' <summary>
    ''' Projecting with Select fetches only the chosen columns, and the results are not tracked.
    ''' </summary>
    Public ReadOnly Property FamilyDocuments As ObjectSet(Of FamilyDocument)
        Get
            If (_FamilyDocuments Is Nothing) Then
                _FamilyDocuments = MyBase.CreateObjectSet(Of FamilyDocument)("FamilyDocuments")
            End If
            Return _FamilyDocuments
        End Get
    End Property

    ''' <summary>
    ''' Single on a query over this set throws when zero or several rows match; SingleOrDefault
    ''' throws only for several.
    ''' </summary>
    Public ReadOnly Property DocumentCategories As ObjectSet(Of DocumentCategory)
        Get
            If (_DocumentCategories Is Nothing) Then
                _DocumentCategories = MyBase.CreateObjectSet(Of DocumentCategory)("DocumentCategories")
            End If
            Return _DocumentCategories
        End Get
    End Property

    ''' <summary>
    ''' Any becomes an EXISTS test, so checking whether rows exist fetches none of them.
    ''' </summary>
    Public ReadOnly Property FamilyEmployments As ObjectSet(Of FamilyEmployment)
        Get
            If (_FamilyEmployments Is Nothing) Then
                _FamilyEmployments = MyBase.CreateObjectSet(Of FamilyEmployment)("FamilyEmployments")
            End If
            Return _FamilyEmployments
        End Get
    End Property

    ''' <summary>
    ''' AcceptAllChanges on the context marks FamilySchool edits as saved without writing them.
    ''' </summary>
    Public ReadOnly Property FamilySchools As ObjectSet(Of FamilySchool)
        Get
            If (_FamilySchools Is Nothing) Then
                _FamilySchools = MyBase.CreateObjectSet(Of FamilySchool)("FamilySchools")
            End If
            Return _FamilySchools
        End Get
    End Property

    ''' <summary>
    ''' SaveChanges sends pending inserts, updates and deletes from every set in one transaction, so
    ''' one failure rolls back the rest.
    ''' </summary>
    Public ReadOnly Property IndustryTypes As ObjectSet(Of IndustryType)
        Get
            If (_IndustryTypes Is Nothing) Then
                _IndustryTypes = MyBase.CreateObjectSet(Of IndustryType)("IndustryTypes")
            End If
            Return _IndustryTypes
        End Get
    End Property

    ''' <summary>
    ''' LoadProperty on the context loads a named navigation explicitly, which helps when lazy
    ''' loading is turned off.
    ''' </summary>
    Public ReadOnly Property FamilySocialWorkers As ObjectSet(Of FamilySocialWorker)
        Get
            If (_FamilySocialWorkers Is Nothing) Then
                _FamilySocialWorkers = MyBase.CreateObjectSet(Of FamilySocialWorker)("FamilySocialWorkers")
            End If
            Return _FamilySocialWorkers
        End Get
    End Property

    ''' <summary>
    ''' Turning off ContextOptions.LazyLoadingEnabled at runtime affects every set of this context,
    ''' this one included.
    ''' </summary>
    Public ReadOnly Property ProviderCompliances As ObjectSet(Of ProviderCompliance)
        Get
            If (_ProviderCompliances Is Nothing) Then
                _ProviderCompliances = MyBase.CreateObjectSet(Of ProviderCompliance)("ProviderCompliances")
            End If
            Return _ProviderCompliances
        End Get
    End Property

    ''' <summary>
    ''' The context's CommandTimeout also applies to queries over this set.
    ''' </summary>
    Public ReadOnly Property ProviderComplianceTasks As ObjectSet(Of ProviderComplianceTask)
        Get
            If (_ProviderComplianceTasks Is Nothing) Then
                _ProviderComplianceTasks = MyBase.CreateObjectSet(Of ProviderComplianceTask)("ProviderComplianceTasks")
            End If
            Return _ProviderComplianceTasks
        End Get
    End Property

    ''' <summary>
    ''' The set's Context property returns this CAREEntities, so code given only the set can still
    ''' call SaveChanges.
    ''' </summary>
    Public ReadOnly Property ProviderDocuments As ObjectSet(Of ProviderDocument)
        Get
            If (_ProviderDocuments Is Nothing) Then
                _ProviderDocuments = MyBase.CreateObjectSet(Of ProviderDocument)("ProviderDocuments")
            End If
            Return _ProviderDocuments
        End Get
    End Property

    ''' <summary>
    ''' The EntitySet property of the returned object exposes model metadata for ProviderGAINs, such
    ''' as its element type.
    ''' </summary>
    Public ReadOnly Property ProviderGAINs As ObjectSet(Of ProviderGAIN)
        Get
            If (_ProviderGAINs Is Nothing) Then
                _ProviderGAINs = MyBase.CreateObjectSet(Of ProviderGAIN)("ProviderGAINs")
            End If
            Return _ProviderGAINs
        End Get
    End Property

    ''' <summary>
    ''' Added entities get temporary keys; any keys generated by the store replace them after
    ''' SaveChanges.
    ''' </summary>
    Public ReadOnly Property ProviderGarnishments As ObjectSet(Of ProviderGarnishment)
        Get
            If (_ProviderGarnishments Is Nothing) Then
                _ProviderGarnishments = MyBase.CreateObjectSet(Of ProviderGarnishment)("ProviderGarnishments")
            End If
            Return _ProviderGarnishments
        End Get
    End Property

    ''' <summary>
    ''' Date arithmetic inside queries over this set needs DbFunctions methods such as AddDays,
    ''' because VB date methods are not translated.
    ''' </summary>
    Public ReadOnly Property CareTimes As ObjectSet(Of CareTime)
        Get
            If (_CareTimes Is Nothing) Then
                _CareTimes = MyBase.CreateObjectSet(Of CareTime)("CareTimes")
            End If
            Return _CareTimes
        End Get
    End Property

    ''' <summary>
    ''' After the first read, reading this property in a loop costs only the Nothing test.
    ''' </summary>
    Public ReadOnly Property PaymentTypes As ObjectSet(Of PaymentType)
        Get
            If (_PaymentTypes Is Nothing) Then
                _PaymentTypes = MyBase.CreateObjectSet(Of PaymentType)("PaymentTypes")
            End If
            Return _PaymentTypes
        End Get
    End Property

    ''' <summary>
    ''' A query over this set runs again each time it is enumerated; calling ToList once lets the
    ''' results be reused.
    ''' </summary>
    Public ReadOnly Property RateTypes As ObjectSet(Of RateType)
        Get
            If (_RateTypes Is Nothing) Then
                _RateTypes = MyBase.CreateObjectSet(Of RateType)("RateTypes")
            End If
            Return _RateTypes
        End Get
    End Property

    ''' <summary>
    ''' Program is an ordinary identifier, so unlike Object and Property it needs no brackets.
    ''' </summary>
    Public ReadOnly Property Programs As ObjectSet(Of Program)
        Get
            If (_Programs Is Nothing) Then
                _Programs = MyBase.CreateObjectSet(Of Program)("Programs")
            End If
            Return _Programs
        End Get
    End Property

    ''' <summary>
    ''' Where on this set returns a new query, and the cached set never gains filters, so each read
    ''' starts from all rows.
    ''' </summary>
    Public ReadOnly Property ScheduleDetails As ObjectSet(Of ScheduleDetail)
        Get
            If (_ScheduleDetails Is Nothing) Then
                _ScheduleDetails = MyBase.CreateObjectSet(Of ScheduleDetail)("ScheduleDetails")
            End If
            Return _ScheduleDetails
        End Get
    End Property

    ''' <summary>
    ''' Sum over an empty filtered query throws for a non-nullable result type because SQL SUM
    ''' yields NULL; casting to a nullable type gives Nothing instead.
    ''' </summary>
    Public ReadOnly Property FamilyFeeEntries As ObjectSet(Of FamilyFeeEntry)
        Get
            If (_FamilyFeeEntries Is Nothing) Then
                _FamilyFeeEntries = MyBase.CreateObjectSet(Of FamilyFeeEntry)("FamilyFeeEntries")
            End If
            Return _FamilyFeeEntries
        End Get
    End Property

    ''' <summary>
    ''' An item that is added and then deleted before SaveChanges is simply detached and produces no
    ''' SQL.
    ''' </summary>
    Public ReadOnly Property ProviderPaymentQueueItems As ObjectSet(Of ProviderPaymentQueueItem)
        Get
            If (_ProviderPaymentQueueItems Is Nothing) Then
                _ProviderPaymentQueueItems = MyBase.CreateObjectSet(Of ProviderPaymentQueueItem)("ProviderPaymentQueueItems")
            End If
            Return _ProviderPaymentQueueItems
        End Get
    End Property

    ''' <summary>
    ''' Max or Min over no matching rows throws for a non-nullable result; casting to a nullable
    ''' type yields Nothing.
    ''' </summary>
    Public ReadOnly Property AttendanceEntries As ObjectSet(Of AttendanceEntry)
        Get
            If (_AttendanceEntries Is Nothing) Then
                _AttendanceEntries = MyBase.CreateObjectSet(Of AttendanceEntry)("AttendanceEntries")
            End If
            Return _AttendanceEntries
        End Get
    End Property

    ''' <summary>
    ''' Take(n) with n larger than the row count returns every row, and Take(0) returns none.
    ''' </summary>
    Public ReadOnly Property AttendanceEntryDetails As ObjectSet(Of AttendanceEntryDetail)
        Get
            If (_AttendanceEntryDetails Is Nothing) Then
                _AttendanceEntryDetails = MyBase.CreateObjectSet(Of AttendanceEntryDetail)("AttendanceEntryDetails")
            End If
            Return _AttendanceEntryDetails
        End Get
    End Property

    ''' <summary>
    ''' Unless the connection was opened explicitly, it opens while a query's results are read and
    ''' closes afterwards.
    ''' </summary>
    Public ReadOnly Property ProviderStatuses As ObjectSet(Of ProviderStatus)
        Get
            If (_ProviderStatuses Is Nothing) Then
                _ProviderStatuses = MyBase.CreateObjectSet(Of ProviderStatus)("ProviderStatuses")
            End If
            Return _ProviderStatuses
        End Get
    End Property

    ''' <summary>
    ''' Opening Connection explicitly keeps it open across queries on this and other sets until it
    ''' is closed or the context is disposed.
    ''' </summary>
    Public ReadOnly Property ProviderStatusEntries As ObjectSet(Of ProviderStatusEntry)
        Get
            If (_ProviderStatusEntries Is Nothing) Then
                _ProviderStatusEntries = MyBase.CreateObjectSet(Of ProviderStatusEntry)("ProviderStatusEntries")
            End If
            Return _ProviderStatusEntries
        End Get
    End Property

    ''' <summary>
    ''' ExecuteStoreCommand can change rows behind this set without updating tracked ChildAbsence
    ''' objects; Refresh brings them back in line.
    ''' </summary>
    Public ReadOnly Property ChildAbsences As ObjectSet(Of ChildAbsence)
        Get
            If (_ChildAbsences Is Nothing) Then
                _ChildAbsences = MyBase.CreateObjectSet(Of ChildAbsence)("ChildAbsences")
            End If
            Return _ChildAbsences
        End Get
    End Property

    ''' <summary>
    ''' Within this context, every query that finds a given AbsenceType key returns the same object
    ''' instance, so reference comparisons hold.
    ''' </summary>
    Public ReadOnly Property AbsenceTypes As ObjectSet(Of AbsenceType)
        Get
            If (_AbsenceTypes Is Nothing) Then
                _AbsenceTypes = MyBase.CreateObjectSet(Of AbsenceType)("AbsenceTypes")
            End If
            Return _AbsenceTypes
        End Get
    End Property

    ''' <summary>
    ''' GroupBy over this set becomes SQL GROUP BY when its key and aggregates can be translated.
    ''' </summary>
    Public ReadOnly Property ScheduleStatuses As ObjectSet(Of ScheduleStatus)
        Get
            If (_ScheduleStatuses Is Nothing) Then
                _ScheduleStatuses = MyBase.CreateObjectSet(Of ScheduleStatus)("ScheduleStatuses")
            End If
            Return _ScheduleStatuses
        End Get
    End Property

    ''' <summary>
    ''' String Contains and StartsWith in queries over this set become LIKE patterns.
    ''' </summary>
    Public ReadOnly Property ProviderClassifications As ObjectSet(Of ProviderClassification)
        Get
            If (_ProviderClassifications Is Nothing) Then
                _ProviderClassifications = MyBase.CreateObjectSet(Of ProviderClassification)("ProviderClassifications")
            End If
            Return _ProviderClassifications
        End Get
    End Property

    ''' <summary>
    ''' After OrderBy, Skip(10).Take(10) on this set fetches rows 11 to 20 in SQL.
    ''' </summary>
    Public ReadOnly Property RMRDescriptions As ObjectSet(Of RMRDescription)
        Get
            If (_RMRDescriptions Is Nothing) Then
                _RMRDescriptions = MyBase.CreateObjectSet(Of RMRDescription)("RMRDescriptions")
            End If
            Return _RMRDescriptions
        End Get
    End Property

    ''' <summary>
    ''' Property, type and set name are all spelled aspnetUsers here: the generic argument names the
    ''' type, and the string names the set.
    ''' </summary>
    Public ReadOnly Property aspnetUsers As ObjectSet(Of aspnetUsers)
        Get
            If (_aspnetUsers Is Nothing) Then
                _aspnetUsers = MyBase.CreateObjectSet(Of aspnetUsers)("aspnetUsers")
            End If
            Return _aspnetUsers
        End Get
    End Property

    ''' <summary>
    ''' Unlike aspnetUsers, the type name here is singular and the set name plural.
    ''' </summary>
    Public ReadOnly Property aspnetMemberships As ObjectSet(Of aspnetMembership)
        Get
            If (_aspnetMemberships Is Nothing) Then
                _aspnetMemberships = MyBase.CreateObjectSet(Of aspnetMembership)("aspnetMemberships")
            End If
            Return _aspnetMemberships
        End Get
    End Property

    ''' <summary>
    ''' Union or Concat of two queries over this set is combined into one SQL statement.
    ''' </summary>
    Public ReadOnly Property aspnetRoles As ObjectSet(Of aspnetRole)
        Get
            If (_aspnetRoles Is Nothing) Then
                _aspnetRoles = MyBase.CreateObjectSet(Of aspnetRole)("aspnetRoles")
            End If
            Return _aspnetRoles
        End Get
    End Property

    ''' <summary>
    ''' After SaveChanges, Added and Modified entities become Unchanged, and Deleted ones become
    ''' Detached.
    ''' </summary>
    Public ReadOnly Property FamilyEligibilities As ObjectSet(Of FamilyEligibility)
        Get
            If (_FamilyEligibilities Is Nothing) Then
                _FamilyEligibilities = MyBase.CreateObjectSet(Of FamilyEligibility)("FamilyEligibilities")
            End If
            Return _FamilyEligibilities
        End Get
    End Property

    ''' <summary>
    ''' FirstOrDefault over this set returns Nothing when the table is empty, so code reading a
    ''' single row must handle that.
    ''' </summary>
    Public ReadOnly Property SystemSetups As ObjectSet(Of SystemSetup)
        Get
            If (_SystemSetups Is Nothing) Then
                _SystemSetups = MyBase.CreateObjectSet(Of SystemSetup)("SystemSetups")
            End If
            Return _SystemSetups
        End Get
    End Property

    ''' <summary>
    ''' If the model marks properties for concurrency checks, SaveChanges throws
    ''' OptimisticConcurrencyException when the row changed after it was read.
    ''' </summary>
    Public ReadOnly Property Employers As ObjectSet(Of Employer)
        Get
            If (_Employers Is Nothing) Then
                _Employers = MyBase.CreateObjectSet(Of Employer)("Employers")
            End If
            Return _Employers
        End Get
    End Property

    ''' <summary>
    ''' Include accepts dotted paths, so a single query from this set can load two levels of related
    ''' entities.
    ''' </summary>
    Public ReadOnly Property FamilyEmploymentSchedules As ObjectSet(Of FamilyEmploymentSchedule)
        Get
            If (_FamilyEmploymentSchedules Is Nothing) Then
                _FamilyEmploymentSchedules = MyBase.CreateObjectSet(Of FamilyEmploymentSchedule)("FamilyEmploymentSchedules")
            End If
            Return _FamilyEmploymentSchedules
        End Get
    End Property

    ''' <summary>
    ''' Each generic argument here differs; swapping in a neighbouring set's type still compiles but
    ''' fails when CreateObjectSet checks the mapped type.
    ''' </summary>
    Public ReadOnly Property FamilyEmploymentScheduleDetails As ObjectSet(Of FamilyEmploymentScheduleDetail)
        Get
            If (_FamilyEmploymentScheduleDetails Is Nothing) Then
                _FamilyEmploymentScheduleDetails = MyBase.CreateObjectSet(Of FamilyEmploymentScheduleDetail)("FamilyEmploymentScheduleDetails")
            End If
            Return _FamilyEmploymentScheduleDetails
        End Get
    End Property

    ''' <summary>
    ''' A long name works as long as the string equals the model's set name exactly.
    ''' </summary>
    Public ReadOnly Property FamilyEmploymentScheduleDetailDays As ObjectSet(Of FamilyEmploymentScheduleDetailDay)
        Get
            If (_FamilyEmploymentScheduleDetailDays Is Nothing) Then
                _FamilyEmploymentScheduleDetailDays = MyBase.CreateObjectSet(Of FamilyEmploymentScheduleDetailDay)("FamilyEmploymentScheduleDetailDays")
            End If
            Return _FamilyEmploymentScheduleDetailDays
        End Get
    End Property

    ''' <summary>
    ''' ObjectStateManager.ChangeObjectState can force an entity from this set into Modified so that
    ''' it is written on save.
    ''' </summary>
    Public ReadOnly Property FamilyEmploymentContacts As ObjectSet(Of FamilyEmploymentContact)
        Get
            If (_FamilyEmploymentContacts Is Nothing) Then
                _FamilyEmploymentContacts = MyBase.CreateObjectSet(Of FamilyEmploymentContact)("FamilyEmploymentContacts")
            End If
            Return _FamilyEmploymentContacts
        End Get
    End Property

    ''' <summary>
    ''' Calling ToList before filtering pulls the whole table into memory instead of filtering in
    ''' SQL.
    ''' </summary>
    Public ReadOnly Property FamilyCaseNotes As ObjectSet(Of FamilyCaseNote)
        Get
            If (_FamilyCaseNotes Is Nothing) Then
                _FamilyCaseNotes = MyBase.CreateObjectSet(Of FamilyCaseNote)("FamilyCaseNotes")
            End If
            Return _FamilyCaseNotes
        End Get
    End Property

    ''' <summary>
    ''' Removing an entity from a navigation collection only breaks the relationship; DeleteObject
    ''' on this set removes the row itself.
    ''' </summary>
    Public ReadOnly Property FamilySchoolContacts As ObjectSet(Of FamilySchoolContact)
        Get
            If (_FamilySchoolContacts Is Nothing) Then
                _FamilySchoolContacts = MyBase.CreateObjectSet(Of FamilySchoolContact)("FamilySchoolContacts")
            End If
            Return _FamilySchoolContacts
        End Get
    End Property

    ''' <summary>
    ''' Variables captured by a query over this set are read at enumeration, so changing one
    ''' beforehand changes the filter.
    ''' </summary>
    Public ReadOnly Property FamilySchoolSchedules As ObjectSet(Of FamilySchoolSchedule)
        Get
            If (_FamilySchoolSchedules Is Nothing) Then
                _FamilySchoolSchedules = MyBase.CreateObjectSet(Of FamilySchoolSchedule)("FamilySchoolSchedules")
            End If
            Return _FamilySchoolSchedules
        End Get
    End Property

    ''' <summary>
    ''' Queries that call VB-only functions such as Format throw NotSupportedException when
    ''' enumerated.
    ''' </summary>
    Public ReadOnly Property FamilySchoolScheduleDetails As ObjectSet(Of FamilySchoolScheduleDetail)
        Get
            If (_FamilySchoolScheduleDetails Is Nothing) Then
                _FamilySchoolScheduleDetails = MyBase.CreateObjectSet(Of FamilySchoolScheduleDetail)("FamilySchoolScheduleDetails")
            End If
            Return _FamilySchoolScheduleDetails
        End Get
    End Property

    ''' <summary>
    ''' AttachTo on the context with this set name and Attach on this set both resolve to the same
    ''' entity set.
    ''' </summary>
    Public ReadOnly Property FamilySchoolScheduleDetailDays As ObjectSet(Of FamilySchoolScheduleDetailDay)
        Get
            If (_FamilySchoolScheduleDetailDays Is Nothing) Then
                _FamilySchoolScheduleDetailDays = MyBase.CreateObjectSet(Of FamilySchoolScheduleDetailDay)("FamilySchoolScheduleDetailDays")
            End If
            Return _FamilySchoolScheduleDetailDays
        End Get
    End Property

    ''' <summary>
    ''' Date-only comparisons in queries need DbFunctions.TruncateTime, because DateTime.Date is not
    ''' translated.
    ''' </summary>
    Public ReadOnly Property FamilyReviewDates As ObjectSet(Of FamilyReviewDate)
        Get
            If (_FamilyReviewDates Is Nothing) Then
                _FamilyReviewDates = MyBase.CreateObjectSet(Of FamilyReviewDate)("FamilyReviewDates")
            End If
            Return _FamilyReviewDates
        End Get
    End Property

    ''' <summary>
    ''' A navigation property read through lazy loading queries only once; later reads use the
    ''' loaded value.
    ''' </summary>
    Public ReadOnly Property UserDivisions As ObjectSet(Of UserDivision)
        Get
            If (_UserDivisions Is Nothing) Then
                _UserDivisions = MyBase.CreateObjectSet(Of UserDivision)("UserDivisions")
            End If
            Return _UserDivisions
        End Get
    End Property

    ''' <summary>
    ''' The brackets let the reserved word Property be used as the entity type name.
    ''' </summary>
    Public ReadOnly Property Properties As ObjectSet(Of [Property])
        Get
            If (_Properties Is Nothing) Then
                _Properties = MyBase.CreateObjectSet(Of [Property])("Properties")
            End If
            Return _Properties
        End Get
    End Property

    ''' <summary>
    ''' Only a bare reserved word needs escaping, so this compound name needs no brackets.
    ''' </summary>
    Public ReadOnly Property ObjectControlProperties As ObjectSet(Of ObjectControlProperty)
        Get
            If (_ObjectControlProperties Is Nothing) Then
                _ObjectControlProperties = MyBase.CreateObjectSet(Of ObjectControlProperty)("ObjectControlProperties")
            End If
            Return _ObjectControlProperties
        End Get
    End Property

    ''' <summary>
    ''' Type singular and set plural here, whereas the next four sets use the type name as the set
    ''' name.
    ''' </summary>
    Public ReadOnly Property FamilyNOAs As ObjectSet(Of FamilyNOA)
        Get
            If (_FamilyNOAs Is Nothing) Then
                _FamilyNOAs = MyBase.CreateObjectSet(Of FamilyNOA)("FamilyNOAs")
            End If
            Return _FamilyNOAs
        End Get
    End Property

    ''' <summary>
    ''' Property, type and set name share one identifier; the generic argument still names the type
    ''' and the string the set.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_TALREVAN_ST106_Denied As ObjectSet(Of FamilyNOA_TALREVAN_ST106_Denied)
        Get
            If (_FamilyNOA_TALREVAN_ST106_Denied Is Nothing) Then
                _FamilyNOA_TALREVAN_ST106_Denied = MyBase.CreateObjectSet(Of FamilyNOA_TALREVAN_ST106_Denied)("FamilyNOA_TALREVAN_ST106_Denied")
            End If
            Return _FamilyNOA_TALREVAN_ST106_Denied
        End Get
    End Property

    ''' <summary>
    ''' Underscores are part of the set name and must appear in the string exactly as in the model.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_TALREVAN_ST106_InitialApproval As ObjectSet(Of FamilyNOA_TALREVAN_ST106_InitialApproval)
        Get
            If (_FamilyNOA_TALREVAN_ST106_InitialApproval Is Nothing) Then
                _FamilyNOA_TALREVAN_ST106_InitialApproval = MyBase.CreateObjectSet(Of FamilyNOA_TALREVAN_ST106_InitialApproval)("FamilyNOA_TALREVAN_ST106_InitialApproval")
            End If
            Return _FamilyNOA_TALREVAN_ST106_InitialApproval
        End Get
    End Property

    ''' <summary>
    ''' SaveChanges with nothing pending in this or any other set returns 0 and sends no SQL.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_DALLAFEN_TALREVAN_ST109 As ObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST109)
        Get
            If (_FamilyNOA_DALLAFEN_TALREVAN_ST109 Is Nothing) Then
                _FamilyNOA_DALLAFEN_TALREVAN_ST109 = MyBase.CreateObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST109)("FamilyNOA_DALLAFEN_TALREVAN_ST109")
            End If
            Return _FamilyNOA_DALLAFEN_TALREVAN_ST109
        End Get
    End Property

    ''' <summary>
    ''' SaveChanges returns the number of state entries written, including relationship entries
    ''' where the model uses independent associations. Two added rows and one edited row, with no
    ''' relationship entries, give 3.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_DALLAFEN_TALREVAN_ST110 As ObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST110)
        Get
            If (_FamilyNOA_DALLAFEN_TALREVAN_ST110 Is Nothing) Then
                _FamilyNOA_DALLAFEN_TALREVAN_ST110 = MyBase.CreateObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST110)("FamilyNOA_DALLAFEN_TALREVAN_ST110")
            End If
            Return _FamilyNOA_DALLAFEN_TALREVAN_ST110
        End Get
    End Property

End Class
