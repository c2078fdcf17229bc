' Gives typed access to the entity sets of an Entity Framework ObjectContext, one read-only
' property per set. Each getter follows the same steps. It checks its private backing field and,
' on the first read, calls the base CreateObjectSet with the conceptual-model set name. It stores
' the result and returns the stored ObjectSet from then on. The cached sets belong to one
' CAREEntities instance, so two contexts never share a set, its tracked entities or its settings.
' Reading a property runs no query: SQL is sent only when a set, or a LINQ query built on it, is
' enumerated. Changes made through any set are written by the context's SaveChanges. The
' properties do not depend on each other and can be read in any order.
Imports log4net
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports Microsoft.VisualBasic.FileIO
Imports CAREData.BaseEntity
Imports System.ComponentModel.DataAnnotations
Imports System.Web
Imports System.Web.Security.AntiXss.AntiXssEncoder
Imports System.Web.Security.AntiXss

Partial Public Class CAREEntities
    Inherits ObjectContext

    ''' <summary>
    ''' ObjectSet(Of T) is both the query root for this type and the place to call AddObject, Attach
    ''' and DeleteObject, and all of these act on the state manager of this one context.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_DALLAFEN_TALREVAN_ST111() As ObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST111)
        Get
            ' On a new context the first read finds the field Nothing and creates the set. A
            ' second read finds the field filled and returns that same object, so ReferenceEquals
            ' on the two results is True.
            If (_FamilyNOA_DALLAFEN_TALREVAN_ST111 Is Nothing) Then
                ' The string is the entity set name from the conceptual model, not the CLR type
                ' name. The compiler does not check it. CreateObjectSet throws on first access if
                ' the model has no set with this name or if its element type is not
                ' FamilyNOA_DALLAFEN_TALREVAN_ST111, so a wrong name surfaces only at run time.
                _FamilyNOA_DALLAFEN_TALREVAN_ST111 = MyBase.CreateObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST111)("FamilyNOA_DALLAFEN_TALREVAN_ST111")
            End If
            ' The same instance comes back on every read, so a MergeOption set on this ObjectSet
            ' stays in force for later reads of the property on this context.
            Return _FamilyNOA_DALLAFEN_TALREVAN_ST111
        End Get
    End Property

    ''' <summary>
    ''' The numbered sets ST111 to ST115, for both DALLAFEN_TALREVAN and DALLAFEN_ELRATIA, are each a separate
    ''' entity set with its own type. A query on one never returns rows of another, so code spanning
    ''' several needs one query per set.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_DALLAFEN_TALREVAN_ST112() As ObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST112)
        Get
            ' The set is built only when this property is first read, so a context that never
            ' touches ST112 never resolves this name against the model.
            If (_FamilyNOA_DALLAFEN_TALREVAN_ST112 Is Nothing) Then
                _FamilyNOA_DALLAFEN_TALREVAN_ST112 = MyBase.CreateObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST112)("FamilyNOA_DALLAFEN_TALREVAN_ST112")
            End If
            ' An entity added through this set is inserted only when SaveChanges is called on this
            ' same context. Another CAREEntities instance holds its own set and does not see it.
            Return _FamilyNOA_DALLAFEN_TALREVAN_ST112
        End Get
    End Property

    ''' <summary>
    ''' Queries on this set materialise ST113 objects only, because the ObjectSet's element type
    ''' fixes what Entity Framework builds for it.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_DALLAFEN_TALREVAN_ST113() As ObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST113)
        Get
            ' Nothing is the only state that triggers creation. No code here clears the field, so
            ' the set stays cached for the life of the context.
            If (_FamilyNOA_DALLAFEN_TALREVAN_ST113 Is Nothing) Then
                _FamilyNOA_DALLAFEN_TALREVAN_ST113 = MyBase.CreateObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST113)("FamilyNOA_DALLAFEN_TALREVAN_ST113")
            End If
            Return _FamilyNOA_DALLAFEN_TALREVAN_ST113
        End Get
    End Property

    ''' <summary>
    ''' If the model's ST114 set is renamed, this literal must change too. Until it does, every read
    ''' fails, not just the first, because a throwing CreateObjectSet never reaches the assignment
    ''' and the field stays Nothing.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_DALLAFEN_TALREVAN_ST114() As ObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST114)
        Get
            If (_FamilyNOA_DALLAFEN_TALREVAN_ST114 Is Nothing) Then
                _FamilyNOA_DALLAFEN_TALREVAN_ST114 = MyBase.CreateObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST114)("FamilyNOA_DALLAFEN_TALREVAN_ST114")
            End If
            Return _FamilyNOA_DALLAFEN_TALREVAN_ST114
        End Get
    End Property

    ''' <summary>
    ''' Each of ST111 to ST115 keeps its own field, so reading ST115 leaves the other four fields
    ''' Nothing until they are read themselves.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_DALLAFEN_TALREVAN_ST115() As ObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST115)
        Get
            If (_FamilyNOA_DALLAFEN_TALREVAN_ST115 Is Nothing) Then
                _FamilyNOA_DALLAFEN_TALREVAN_ST115 = MyBase.CreateObjectSet(Of FamilyNOA_DALLAFEN_TALREVAN_ST115)("FamilyNOA_DALLAFEN_TALREVAN_ST115")
            End If
            Return _FamilyNOA_DALLAFEN_TALREVAN_ST115
        End Get
    End Property

    ''' <summary>
    ''' These sets use the same string for property, set and type name
    ''' ("FamilyNOA_ELRATIA_ST106_Denied"). Renaming the CLR type alone still requires the model's
    ''' entity type to match, or CreateObjectSet fails on first read.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_ELRATIA_ST106_Denied() As ObjectSet(Of FamilyNOA_ELRATIA_ST106_Denied)
        Get
            ' Reading Denied creates only its own set. The InitialApproval set below has a
            ' separate field and is built on its own first read.
            If (_FamilyNOA_ELRATIA_ST106_Denied Is Nothing) Then
                _FamilyNOA_ELRATIA_ST106_Denied = MyBase.CreateObjectSet(Of FamilyNOA_ELRATIA_ST106_Denied)("FamilyNOA_ELRATIA_ST106_Denied")
            End If
            Return _FamilyNOA_ELRATIA_ST106_Denied
        End Get
    End Property

    ''' <summary>
    ''' InitialApproval and Denied share the ST106 part of their names but are distinct sets with
    ''' distinct types, so a query on one returns no rows of the other.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_ELRATIA_ST106_InitialApproval() As ObjectSet(Of FamilyNOA_ELRATIA_ST106_InitialApproval)
        Get
            If (_FamilyNOA_ELRATIA_ST106_InitialApproval Is Nothing) Then
                _FamilyNOA_ELRATIA_ST106_InitialApproval = MyBase.CreateObjectSet(Of FamilyNOA_ELRATIA_ST106_InitialApproval)("FamilyNOA_ELRATIA_ST106_InitialApproval")
            End If
            Return _FamilyNOA_ELRATIA_ST106_InitialApproval
        End Get
    End Property

    ''' <summary>
    ''' ST110 starts the DALLAFEN_ELRATIA run, and its literal, like those of the TALREVAN sets,
    ''' must equal the model's set name including every underscore.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_DALLAFEN_ELRATIA_ST110() As ObjectSet(Of FamilyNOA_DALLAFEN_ELRATIA_ST110)
        Get
            If (_FamilyNOA_DALLAFEN_ELRATIA_ST110 Is Nothing) Then
                _FamilyNOA_DALLAFEN_ELRATIA_ST110 = MyBase.CreateObjectSet(Of FamilyNOA_DALLAFEN_ELRATIA_ST110)("FamilyNOA_DALLAFEN_ELRATIA_ST110")
            End If
            Return _FamilyNOA_DALLAFEN_ELRATIA_ST110
        End Get
    End Property

    ''' <summary>
    ''' ELRATIA_ST111 and TALREVAN_ST111 are different sets with different backing fields, so
    ''' filling one cache leaves the other untouched.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_DALLAFEN_ELRATIA_ST111() As ObjectSet(Of FamilyNOA_DALLAFEN_ELRATIA_ST111)
        Get
            If (_FamilyNOA_DALLAFEN_ELRATIA_ST111 Is Nothing) Then
                _FamilyNOA_DALLAFEN_ELRATIA_ST111 = MyBase.CreateObjectSet(Of FamilyNOA_DALLAFEN_ELRATIA_ST111)("FamilyNOA_DALLAFEN_ELRATIA_ST111")
            End If
            Return _FamilyNOA_DALLAFEN_ELRATIA_ST111
        End Get
    End Property

    ''' <summary>
    ''' After the context is disposed, the cached set remains in its field, but enumerating it or a
    ''' query on it throws, because the owning context can no longer run queries.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_DALLAFEN_ELRATIA_ST112() As ObjectSet(Of FamilyNOA_DALLAFEN_ELRATIA_ST112)
        Get
            If (_FamilyNOA_DALLAFEN_ELRATIA_ST112 Is Nothing) Then
                _FamilyNOA_DALLAFEN_ELRATIA_ST112 = MyBase.CreateObjectSet(Of FamilyNOA_DALLAFEN_ELRATIA_ST112)("FamilyNOA_DALLAFEN_ELRATIA_ST112")
            End If
            Return _FamilyNOA_DALLAFEN_ELRATIA_ST112
        End Get
    End Property

    ''' <summary>
    ''' The check and the assignment take no lock, so, like the ObjectContext it extends, a
    ''' CAREEntities instance is to be used from one thread at a time.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_DALLAFEN_ELRATIA_ST113() As ObjectSet(Of FamilyNOA_DALLAFEN_ELRATIA_ST113)
        Get
            If (_FamilyNOA_DALLAFEN_ELRATIA_ST113 Is Nothing) Then
                _FamilyNOA_DALLAFEN_ELRATIA_ST113 = MyBase.CreateObjectSet(Of FamilyNOA_DALLAFEN_ELRATIA_ST113)("FamilyNOA_DALLAFEN_ELRATIA_ST113")
            End If
            Return _FamilyNOA_DALLAFEN_ELRATIA_ST113
        End Get
    End Property

    ''' <summary>
    ''' The getter returns the set without filtering, so any rule on which ST114 rows apply must be
    ''' written into each query the caller builds.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_DALLAFEN_ELRATIA_ST114() As ObjectSet(Of FamilyNOA_DALLAFEN_ELRATIA_ST114)
        Get
            If (_FamilyNOA_DALLAFEN_ELRATIA_ST114 Is Nothing) Then
                _FamilyNOA_DALLAFEN_ELRATIA_ST114 = MyBase.CreateObjectSet(Of FamilyNOA_DALLAFEN_ELRATIA_ST114)("FamilyNOA_DALLAFEN_ELRATIA_ST114")
            End If
            Return _FamilyNOA_DALLAFEN_ELRATIA_ST114
        End Get
    End Property

    ''' <summary>
    ''' ST115 for ELRATIA is created independently of ST115 for TALREVAN. Reading both on one
    ''' context makes two CreateObjectSet calls.
    ''' </summary>
    Public ReadOnly Property FamilyNOA_DALLAFEN_ELRATIA_ST115() As ObjectSet(Of FamilyNOA_DALLAFEN_ELRATIA_ST115)
        Get
            If (_FamilyNOA_DALLAFEN_ELRATIA_ST115 Is Nothing) Then
                _FamilyNOA_DALLAFEN_ELRATIA_ST115 = MyBase.CreateObjectSet(Of FamilyNOA_DALLAFEN_ELRATIA_ST115)("FamilyNOA_DALLAFEN_ELRATIA_ST115")
            End If
            Return _FamilyNOA_DALLAFEN_ELRATIA_ST115
        End Get
    End Property

    ''' <summary>
    ''' The set name is the plural tlnkFamilyNOAChildProviders while the element type is the
    ''' singular tlnkFamilyNOAChildProvider. The string passed here must be the plural set name.
    ''' </summary>
    Public ReadOnly Property tlnkFamilyNOAChildProviders() As ObjectSet(Of tlnkFamilyNOAChildProvider)
        Get
            If (_tlnkFamilyNOAChildProviders Is Nothing) Then
                _tlnkFamilyNOAChildProviders = MyBase.CreateObjectSet(Of tlnkFamilyNOAChildProvider)("tlnkFamilyNOAChildProviders")
            End If
            Return _tlnkFamilyNOAChildProviders
        End Get
    End Property

    ''' <summary>
    ''' Same rule as the provider link set: a plural set name with a singular element type, and the
    ''' literal uses the plural.
    ''' </summary>
    Public ReadOnly Property tlnkFamilyNOAChildSchedules() As ObjectSet(Of tlnkFamilyNOAChildSchedule)
        Get
            If (_tlnkFamilyNOAChildSchedules Is Nothing) Then
                _tlnkFamilyNOAChildSchedules = MyBase.CreateObjectSet(Of tlnkFamilyNOAChildSchedule)("tlnkFamilyNOAChildSchedules")
            End If
            Return _tlnkFamilyNOAChildSchedules
        End Get
    End Property

    ''' <summary>
    ''' Reading the required-document link set does not create the child provider or child schedule
    ''' link sets. Each is built on its own first read.
    ''' </summary>
    Public ReadOnly Property tlnkFamilyNOARequiredDocuments() As ObjectSet(Of tlnkFamilyNOARequiredDocument)
        Get
            If (_tlnkFamilyNOARequiredDocuments Is Nothing) Then
                _tlnkFamilyNOARequiredDocuments = MyBase.CreateObjectSet(Of tlnkFamilyNOARequiredDocument)("tlnkFamilyNOARequiredDocuments")
            End If
            Return _tlnkFamilyNOARequiredDocuments
        End Get
    End Property

    ''' <summary>
    ''' Here the plural falls after the underscore, with the set FamilyCalWorksHistory_Details
    ''' holding FamilyCalWorksHistory_Detail objects, so the literal cannot be derived by adding an
    ''' s to the type name.
    ''' </summary>
    Public ReadOnly Property FamilyCalWorksHistory_Details() As ObjectSet(Of FamilyCalWorksHistory_Detail)
        Get
            If (_FamilyCalWorksHistory_Details Is Nothing) Then
                _FamilyCalWorksHistory_Details = MyBase.CreateObjectSet(Of FamilyCalWorksHistory_Detail)("FamilyCalWorksHistory_Details")
            End If
            Return _FamilyCalWorksHistory_Details
        End Get
    End Property

    ''' <summary>
    ''' The plural sits inside the name: the set FamilyEmploymentScheduleDetailsTemp holds
    ''' FamilyEmploymentScheduleDetailTemp, with Temp after the plural word in both.
    ''' </summary>
    Public ReadOnly Property FamilyEmploymentScheduleDetailsTemp() As ObjectSet(Of FamilyEmploymentScheduleDetailTemp)
        Get
            If (_FamilyEmploymentScheduleDetailsTemp Is Nothing) Then
                _FamilyEmploymentScheduleDetailsTemp = MyBase.CreateObjectSet(Of FamilyEmploymentScheduleDetailTemp)("FamilyEmploymentScheduleDetailsTemp")
            End If
            Return _FamilyEmploymentScheduleDetailsTemp
        End Get
    End Property

    ''' <summary>
    ''' The Details and DetailDays Temp sets are separate. Entities added to both are written by one
    ''' SaveChanges call, and Entity Framework orders the inserts by the model's relationships.
    ''' </summary>
    Public ReadOnly Property FamilyEmploymentScheduleDetailDaysTemp() As ObjectSet(Of FamilyEmploymentScheduleDetailDayTemp)
        Get
            If (_FamilyEmploymentScheduleDetailDaysTemp Is Nothing) Then
                _FamilyEmploymentScheduleDetailDaysTemp = MyBase.CreateObjectSet(Of FamilyEmploymentScheduleDetailDayTemp)("FamilyEmploymentScheduleDetailDaysTemp")
            End If
            Return _FamilyEmploymentScheduleDetailDaysTemp
        End Get
    End Property

    ''' <summary>
    ''' The school schedule Temp sets follow the same naming as the employment ones, with Temp
    ''' placed after the plural.
    ''' </summary>
    Public ReadOnly Property FamilySchoolScheduleDetailsTemp() As ObjectSet(Of FamilySchoolScheduleDetailTemp)
        Get
            If (_FamilySchoolScheduleDetailsTemp Is Nothing) Then
                _FamilySchoolScheduleDetailsTemp = MyBase.CreateObjectSet(Of FamilySchoolScheduleDetailTemp)("FamilySchoolScheduleDetailsTemp")
            End If
            Return _FamilySchoolScheduleDetailsTemp
        End Get
    End Property

    ''' <summary>
    ''' Reading FamilySchoolScheduleDetailsTemp does not create this Days set. Each pair member is
    ''' built on its own first read.
    ''' </summary>
    Public ReadOnly Property FamilySchoolScheduleDetailDaysTemp() As ObjectSet(Of FamilySchoolScheduleDetailDayTemp)
        Get
            If (_FamilySchoolScheduleDetailDaysTemp Is Nothing) Then
                _FamilySchoolScheduleDetailDaysTemp = MyBase.CreateObjectSet(Of FamilySchoolScheduleDetailDayTemp)("FamilySchoolScheduleDetailDaysTemp")
            End If
            Return _FamilySchoolScheduleDetailDaysTemp
        End Get
    End Property

    ''' <summary>
    ''' ScheduleDetailDays has no Temp suffix and is a different set from ScheduleDetailDaysTemp
    ''' below. An object added to one never appears in a query on the other.
    ''' </summary>
    Public ReadOnly Property ScheduleDetailDays() As ObjectSet(Of ScheduleDetailDay)
        Get
            If (_ScheduleDetailDays Is Nothing) Then
                _ScheduleDetailDays = MyBase.CreateObjectSet(Of ScheduleDetailDay)("ScheduleDetailDays")
            End If
            Return _ScheduleDetailDays
        End Get
    End Property

    ''' <summary>
    ''' ScheduleDetailsTemp holds ScheduleDetailTemp objects, with the same plural-in-the-middle
    ''' pattern as the family schedule Temp sets.
    ''' </summary>
    Public ReadOnly Property ScheduleDetailsTemp() As ObjectSet(Of ScheduleDetailTemp)
        Get
            If (_ScheduleDetailsTemp Is Nothing) Then
                _ScheduleDetailsTemp = MyBase.CreateObjectSet(Of ScheduleDetailTemp)("ScheduleDetailsTemp")
            End If
            Return _ScheduleDetailsTemp
        End Get
    End Property

    ''' <summary>
    ''' Reading this Temp set creates nothing for ScheduleDetailDays, and the reverse also holds.
    ''' The two fields are filled independently.
    ''' </summary>
    Public ReadOnly Property ScheduleDetailDaysTemp() As ObjectSet(Of ScheduleDetailDayTemp)
        Get
            If (_ScheduleDetailDaysTemp Is Nothing) Then
                _ScheduleDetailDaysTemp = MyBase.CreateObjectSet(Of ScheduleDetailDayTemp)("ScheduleDetailDaysTemp")
            End If
            Return _ScheduleDetailDaysTemp
        End Get
    End Property

    ''' <summary>
    ''' ChildNoCareReasons and NoCareReasons are separate sets with separate types, so reading the
    ''' first does not create the second.
    ''' </summary>
    Public ReadOnly Property ChildNoCareReasons() As ObjectSet(Of ChildNoCareReason)
        Get
            If (_ChildNoCareReasons Is Nothing) Then
                _ChildNoCareReasons = MyBase.CreateObjectSet(Of ChildNoCareReason)("ChildNoCareReasons")
            End If
            Return _ChildNoCareReasons
        End Get
    End Property

    ''' <summary>
    ''' A query on NoCareReasons returns NoCareReason objects only. Rows of ChildNoCareReasons need
    ''' their own query through the property above.
    ''' </summary>
    Public ReadOnly Property NoCareReasons() As ObjectSet(Of NoCareReason)
        Get
            If (_NoCareReasons Is Nothing) Then
                _NoCareReasons = MyBase.CreateObjectSet(Of NoCareReason)("NoCareReasons")
            End If
            Return _NoCareReasons
        End Get
    End Property

    ''' <summary>
    ''' ChildTransfers is created on first read like every other set. Until SaveChanges runs, a
    ''' transfer added here exists only in this context.
    ''' </summary>
    Public ReadOnly Property ChildTransfers() As ObjectSet(Of ChildTransfer)
        Get
            If (_ChildTransfers Is Nothing) Then
                _ChildTransfers = MyBase.CreateObjectSet(Of ChildTransfer)("ChildTransfers")
            End If
            Return _ChildTransfers
        End Get
    End Property

    ''' <summary>
    ''' The plural adds a lowercase s to the all-caps LOA, giving ChildLOAs, and the literal keeps
    ''' that exact form.
    ''' </summary>
    Public ReadOnly Property ChildLOAs() As ObjectSet(Of ChildLOA)
        Get
            If (_ChildLOAs Is Nothing) Then
                _ChildLOAs = MyBase.CreateObjectSet(Of ChildLOA)("ChildLOAs")
            End If
            Return _ChildLOAs
        End Get
    End Property

    ''' <summary>
    ''' Immunizations and ChildImmunizations are distinct sets. Reading Immunizations leaves the
    ''' ChildImmunizations field Nothing.
    ''' </summary>
    Public ReadOnly Property Immunizations() As ObjectSet(Of Immunization)
        Get
            If (_Immunizations Is Nothing) Then
                _Immunizations = MyBase.CreateObjectSet(Of Immunization)("Immunizations")
            End If
            Return _Immunizations
        End Get
    End Property

    ''' <summary>
    ''' ChildImmunization objects come only from this set. A query on Immunizations above never
    ''' returns them.
    ''' </summary>
    Public ReadOnly Property ChildImmunizations() As ObjectSet(Of ChildImmunization)
        Get
            If (_ChildImmunizations Is Nothing) Then
                _ChildImmunizations = MyBase.CreateObjectSet(Of ChildImmunization)("ChildImmunizations")
            End If
            Return _ChildImmunizations
        End Get
    End Property

    ''' <summary>
    ''' ChildSpecialNeeds and SpecialNeeds below differ by the Child prefix alone, and each has its
    ''' own type, field and set name.
    ''' </summary>
    Public ReadOnly Property ChildSpecialNeeds() As ObjectSet(Of ChildSpecialNeed)
        Get
            If (_ChildSpecialNeeds Is Nothing) Then
                _ChildSpecialNeeds = MyBase.CreateObjectSet(Of ChildSpecialNeed)("ChildSpecialNeeds")
            End If
            Return _ChildSpecialNeeds
        End Get
    End Property

    ''' <summary>
    ''' SpecialNeeds is created independently of ChildSpecialNeeds. Reading both on one context
    ''' makes exactly two CreateObjectSet calls.
    ''' </summary>
    Public ReadOnly Property SpecialNeeds() As ObjectSet(Of SpecialNeed)
        Get
            If (_SpecialNeeds Is Nothing) Then
                _SpecialNeeds = MyBase.CreateObjectSet(Of SpecialNeed)("SpecialNeeds")
            End If
            Return _SpecialNeeds
        End Get
    End Property

    ''' <summary>
    ''' ProviderNonOperationalDays yields ProviderNonOperationalDay objects, and the getter applies
    ''' no date or provider filter of its own.
    ''' </summary>
    Public ReadOnly Property ProviderNonOperationalDays() As ObjectSet(Of ProviderNonOperationalDay)
        Get
            If (_ProviderNonOperationalDays Is Nothing) Then
                _ProviderNonOperationalDays = MyBase.CreateObjectSet(Of ProviderNonOperationalDay)("ProviderNonOperationalDays")
            End If
            Return _ProviderNonOperationalDays
        End Get
    End Property

    ''' <summary>
    ''' ChildPrograms is separate from ProgramGroupPrograms further down. The two share no field and
    ''' no set.
    ''' </summary>
    Public ReadOnly Property ChildPrograms() As ObjectSet(Of ChildProgram)
        Get
            If (_ChildPrograms Is Nothing) Then
                _ChildPrograms = MyBase.CreateObjectSet(Of ChildProgram)("ChildPrograms")
            End If
            Return _ChildPrograms
        End Get
    End Property

    ''' <summary>
    ''' Templates read through this set are tracked by this context, so edits to them are written
    ''' back by its SaveChanges like any other entity.
    ''' </summary>
    Public ReadOnly Property FamilyNOATemplates() As ObjectSet(Of FamilyNOATemplate)
        Get
            If (_FamilyNOATemplates Is Nothing) Then
                _FamilyNOATemplates = MyBase.CreateObjectSet(Of FamilyNOATemplate)("FamilyNOATemplates")
            End If
            Return _FamilyNOATemplates
        End Get
    End Property

    ''' <summary>
    ''' FamilyFeeHistoryItems returns every row of its set when enumerated without a filter, so
    ''' callers add any family or date condition themselves.
    ''' </summary>
    Public ReadOnly Property FamilyFeeHistoryItems() As ObjectSet(Of FamilyFeeHistoryItem)
        Get
            If (_FamilyFeeHistoryItems Is Nothing) Then
                _FamilyFeeHistoryItems = MyBase.CreateObjectSet(Of FamilyFeeHistoryItem)("FamilyFeeHistoryItems")
            End If
            Return _FamilyFeeHistoryItems
        End Get
    End Property

    ''' <summary>
    ''' The set name is "CashReceiptEntries" and the type is CashReceiptEntry. Irregular plurals
    ''' like this one, and like "AuditLogEntries" and "FENVARIO8501ReportAccountingEntries", must be
    ''' taken from the model as they stand.
    ''' </summary>
    Public ReadOnly Property CashReceiptEntries() As ObjectSet(Of CashReceiptEntry)
        Get
            ' The check-then-create runs once per property per context. A context that reads
            ' CashReceiptEntries, PaymentMethods and TransactionTypes calls CreateObjectSet three
            ' times in total, however many reads follow.
            If (_CashReceiptEntries Is Nothing) Then
                _CashReceiptEntries = MyBase.CreateObjectSet(Of CashReceiptEntry)("CashReceiptEntries")
            End If
            Return _CashReceiptEntries
        End Get
    End Property

    ''' <summary>
    ''' PaymentMethods is built on first read and reused after that. Reading CashReceiptEntries does
    ''' not create it.
    ''' </summary>
    Public ReadOnly Property PaymentMethods() As ObjectSet(Of PaymentMethod)
        Get
            If (_PaymentMethods Is Nothing) Then
                _PaymentMethods = MyBase.CreateObjectSet(Of PaymentMethod)("PaymentMethods")
            End If
            Return _PaymentMethods
        End Get
    End Property

    ''' <summary>
    ''' TransactionTypes has its own field, so its first read on a context still pays the
    ''' CreateObjectSet cost even if other sets are cached.
    ''' </summary>
    Public ReadOnly Property TransactionTypes() As ObjectSet(Of TransactionType)
        Get
            If (_TransactionTypes Is Nothing) Then
                _TransactionTypes = MyBase.CreateObjectSet(Of TransactionType)("TransactionTypes")
            End If
            Return _TransactionTypes
        End Get
    End Property

    ''' <summary>
    ''' UserPreferences and UserPreferenceCategories are separate sets. Creating one leaves the
    ''' other's field Nothing.
    ''' </summary>
    Public ReadOnly Property UserPreferences() As ObjectSet(Of UserPreference)
        Get
            If (_UserPreferences Is Nothing) Then
                _UserPreferences = MyBase.CreateObjectSet(Of UserPreference)("UserPreferences")
            End If
            Return _UserPreferences
        End Get
    End Property

    ''' <summary>
    ''' The set name UserPreferenceCategories changes y to ies, while the type stays
    ''' UserPreferenceCategory.
    ''' </summary>
    Public ReadOnly Property UserPreferenceCategories() As ObjectSet(Of UserPreferenceCategory)
        Get
            If (_UserPreferenceCategories Is Nothing) Then
                _UserPreferenceCategories = MyBase.CreateObjectSet(Of UserPreferenceCategory)("UserPreferenceCategories")
            End If
            Return _UserPreferenceCategories
        End Get
    End Property

    ''' <summary>
    ''' Reading Months ten times on one context makes one CreateObjectSet call and returns the
    ''' cached field nine times.
    ''' </summary>
    Public ReadOnly Property Months() As ObjectSet(Of Month)
        Get
            If (_Months Is Nothing) Then
                _Months = MyBase.CreateObjectSet(Of Month)("Months")
            End If
            Return _Months
        End Get
    End Property

    ''' <summary>
    ''' Years is independent of Months. Each keeps its own cached set, and queries on them run
    ''' separately on enumeration.
    ''' </summary>
    Public ReadOnly Property Years() As ObjectSet(Of Year)
        Get
            If (_Years Is Nothing) Then
                _Years = MyBase.CreateObjectSet(Of Year)("Years")
            End If
            Return _Years
        End Get
    End Property

    ''' <summary>
    ''' AuditLogEntries holds AuditLogEntry objects. The ies plural has to be copied from the model
    ''' as it stands.
    ''' </summary>
    Public ReadOnly Property AuditLogEntries() As ObjectSet(Of AuditLogEntry)
        Get
            If (_AuditLogEntries Is Nothing) Then
                _AuditLogEntries = MyBase.CreateObjectSet(Of AuditLogEntry)("AuditLogEntries")
            End If
            Return _AuditLogEntries
        End Get
    End Property

    ''' <summary>
    ''' AuditLogActions, AuditLogCategories and AuditLogItems each have their own field. Reading
    ''' AuditLogEntries creates none of them.
    ''' </summary>
    Public ReadOnly Property AuditLogActions() As ObjectSet(Of AuditLogAction)
        Get
            If (_AuditLogActions Is Nothing) Then
                _AuditLogActions = MyBase.CreateObjectSet(Of AuditLogAction)("AuditLogActions")
            End If
            Return _AuditLogActions
        End Get
    End Property

    ''' <summary>
    ''' The set name AuditLogCategories changes y to ies, while the type is AuditLogCategory.
    ''' </summary>
    Public ReadOnly Property AuditLogCategories() As ObjectSet(Of AuditLogCategory)
        Get
            If (_AuditLogCategories Is Nothing) Then
                _AuditLogCategories = MyBase.CreateObjectSet(Of AuditLogCategory)("AuditLogCategories")
            End If
            Return _AuditLogCategories
        End Get
    End Property

    ''' <summary>
    ''' Every AuditLog set is created lazily, so a context that writes only to AuditLogEntries never
    ''' builds this one.
    ''' </summary>
    Public ReadOnly Property AuditLogItems() As ObjectSet(Of AuditLogItem)
        Get
            If (_AuditLogItems Is Nothing) Then
                _AuditLogItems = MyBase.CreateObjectSet(Of AuditLogItem)("AuditLogItems")
            End If
            Return _AuditLogItems
        End Get
    End Property

    ''' <summary>
    ''' Each report header set has its own entity type. Queries against
    ''' CalWORKsCaseloadReportHeaders never include CD9400, CD9608B, CDD801A, FENVARIO9500, FENVARIO9516D or
    ''' CW115 headers, or the reverse.
    ''' </summary>
    Public ReadOnly Property CalWORKsCaseloadReportHeaders() As ObjectSet(Of CalWORKsCaseloadReportHeader)
        Get
            If (_CalWORKsCaseloadReportHeaders Is Nothing) Then
                _CalWORKsCaseloadReportHeaders = MyBase.CreateObjectSet(Of CalWORKsCaseloadReportHeader)("CalWORKsCaseloadReportHeaders")
            End If
            ' The cached header set is returned unchanged, and queries composed on it run against
            ' the CalWORKsCaseloadReportHeaders set only.
            Return _CalWORKsCaseloadReportHeaders
        End Get
    End Property

    ''' <summary>
    ''' The CD9400 header set is built on first read. Its type CD9400ReportHeader fixes what rows
    ''' its queries return.
    ''' </summary>
    Public ReadOnly Property CD9400ReportHeaders() As ObjectSet(Of CD9400ReportHeader)
        Get
            If (_CD9400ReportHeaders Is Nothing) Then
                _CD9400ReportHeaders = MyBase.CreateObjectSet(Of CD9400ReportHeader)("CD9400ReportHeaders")
            End If
            Return _CD9400ReportHeaders
        End Get
    End Property

    ''' <summary>
    ''' CD9608BReportHeaders is separate from CD9608Reasons further down. The names share CD9608 but
    ''' nothing else here.
    ''' </summary>
    Public ReadOnly Property CD9608BReportHeaders() As ObjectSet(Of CD9608BReportHeader)
        Get
            If (_CD9608BReportHeaders Is Nothing) Then
                _CD9608BReportHeaders = MyBase.CreateObjectSet(Of CD9608BReportHeader)("CD9608BReportHeaders")
            End If
            Return _CD9608BReportHeaders
        End Get
    End Property

    ''' <summary>
    ''' CDD801AReportHeaders follows the usual pattern of a plural set name and a singular type,
    ''' each with the same prefix.
    ''' </summary>
    Public ReadOnly Property CDD801AReportHeaders() As ObjectSet(Of CDD801AReportHeader)
        Get
            If (_CDD801AReportHeaders Is Nothing) Then
                _CDD801AReportHeaders = MyBase.CreateObjectSet(Of CDD801AReportHeader)("CDD801AReportHeaders")
            End If
            Return _CDD801AReportHeaders
        End Get
    End Property

    Public ReadOnly Property FENVARIO8501ReportAccountingEntries() As ObjectSet(Of FENVARIO8501ReportAccountingEntry)
        Get
            ' This set is not a header set. It holds FENVARIO8501ReportAccountingEntry objects
            ' under a set name ending in ies.
            If (_FENVARIO8501ReportAccountingEntries Is Nothing) Then
                _FENVARIO8501ReportAccountingEntries = MyBase.CreateObjectSet(Of FENVARIO8501ReportAccountingEntry)("FENVARIO8501ReportAccountingEntries")
            End If
            Return _FENVARIO8501ReportAccountingEntries
        End Get
    End Property

    ''' <summary>
    ''' The attendance report header set keeps Attendance inside both names,
    ''' FENVARIO9500AttendanceReportHeaders and FENVARIO9500AttendanceReportHeader.
    ''' </summary>
    Public ReadOnly Property FENVARIO9500AttendanceReportHeaders() As ObjectSet(Of FENVARIO9500AttendanceReportHeader)
        Get
            If (_FENVARIO9500AttendanceReportHeaders Is Nothing) Then
                _FENVARIO9500AttendanceReportHeaders = MyBase.CreateObjectSet(Of FENVARIO9500AttendanceReportHeader)("FENVARIO9500AttendanceReportHeaders")
            End If
            Return _FENVARIO9500AttendanceReportHeaders
        End Get
    End Property

    ''' <summary>
    ''' FENVARIO9516DReportHeaders is built on its own first read, independently of the FENVARIO9500
    ''' set above.
    ''' </summary>
    Public ReadOnly Property FENVARIO9516DReportHeaders() As ObjectSet(Of FENVARIO9516DReportHeader)
        Get
            If (_FENVARIO9516DReportHeaders Is Nothing) Then
                _FENVARIO9516DReportHeaders = MyBase.CreateObjectSet(Of FENVARIO9516DReportHeader)("FENVARIO9516DReportHeaders")
            End If
            Return _FENVARIO9516DReportHeaders
        End Get
    End Property

    ''' <summary>
    ''' CW115ReportHeaders is the last report header set in this class, and like the others it is
    ''' created only when first read.
    ''' </summary>
    Public ReadOnly Property CW115ReportHeaders() As ObjectSet(Of CW115ReportHeader)
        Get
            If (_CW115ReportHeaders Is Nothing) Then
                _CW115ReportHeaders = MyBase.CreateObjectSet(Of CW115ReportHeader)("CW115ReportHeaders")
            End If
            Return _CW115ReportHeaders
        End Get
    End Property

    ''' <summary>
    ''' ProviderPaymentHistoryItems yields ProviderPaymentHistoryItem objects, and additions to it
    ''' are saved by the context's SaveChanges.
    ''' </summary>
    Public ReadOnly Property ProviderPaymentHistoryItems() As ObjectSet(Of ProviderPaymentHistoryItem)
        Get
            If (_ProviderPaymentHistoryItems Is Nothing) Then
                _ProviderPaymentHistoryItems = MyBase.CreateObjectSet(Of ProviderPaymentHistoryItem)("ProviderPaymentHistoryItems")
            End If
            Return _ProviderPaymentHistoryItems
        End Get
    End Property

    ''' <summary>
    ''' FamilyFeeQueueItems is separate from FamilyFeeHistoryItems. An object added to one never
    ''' appears in a query on the other.
    ''' </summary>
    Public ReadOnly Property FamilyFeeQueueItems() As ObjectSet(Of FamilyFeeQueueItem)
        Get
            If (_FamilyFeeQueueItems Is Nothing) Then
                _FamilyFeeQueueItems = MyBase.CreateObjectSet(Of FamilyFeeQueueItem)("FamilyFeeQueueItems")
            End If
            Return _FamilyFeeQueueItems
        End Get
    End Property

    ''' <summary>
    ''' ProviderLogs is created lazily like every set here. Until first read its field is Nothing.
    ''' </summary>
    Public ReadOnly Property ProviderLogs() As ObjectSet(Of ProviderLog)
        Get
            If (_ProviderLogs Is Nothing) Then
                _ProviderLogs = MyBase.CreateObjectSet(Of ProviderLog)("ProviderLogs")
            End If
            Return _ProviderLogs
        End Get
    End Property

    ''' <summary>
    ''' Agencies pluralises Agency by changing y to ies, and the literal must keep that spelling.
    ''' </summary>
    Public ReadOnly Property Agencies() As ObjectSet(Of Agency)
        Get
            If (_Agencies Is Nothing) Then
                _Agencies = MyBase.CreateObjectSet(Of Agency)("Agencies")
            End If
            Return _Agencies
        End Get
    End Property

    ''' <summary>
    ''' BankAccounts holds BankAccount objects. The set is returned unfiltered, so callers add any
    ''' selection themselves.
    ''' </summary>
    Public ReadOnly Property BankAccounts() As ObjectSet(Of BankAccount)
        Get
            If (_BankAccounts Is Nothing) Then
                _BankAccounts = MyBase.CreateObjectSet(Of BankAccount)("BankAccounts")
            End If
            Return _BankAccounts
        End Get
    End Property

    ''' <summary>
    ''' ProgramGroups and ProgramGroupPrograms are separate sets. Reading one does not create the
    ''' other.
    ''' </summary>
    Public ReadOnly Property ProgramGroups() As ObjectSet(Of ProgramGroup)
        Get
            If (_ProgramGroups Is Nothing) Then
                _ProgramGroups = MyBase.CreateObjectSet(Of ProgramGroup)("ProgramGroups")
            End If
            Return _ProgramGroups
        End Get
    End Property

    ''' <summary>
    ''' ProgramGroupPrograms yields ProgramGroupProgram objects and has its own cached field.
    ''' </summary>
    Public ReadOnly Property ProgramGroupPrograms() As ObjectSet(Of ProgramGroupProgram)
        Get
            If (_ProgramGroupPrograms Is Nothing) Then
                _ProgramGroupPrograms = MyBase.CreateObjectSet(Of ProgramGroupProgram)("ProgramGroupPrograms")
            End If
            Return _ProgramGroupPrograms
        End Get
    End Property

    ''' <summary>
    ''' SystemOptions is built on first read and reused afterwards. A changed row becomes visible in
    ''' the database only after SaveChanges on this context.
    ''' </summary>
    Public ReadOnly Property SystemOptions() As ObjectSet(Of SystemOption)
        Get
            If (_SystemOptions Is Nothing) Then
                _SystemOptions = MyBase.CreateObjectSet(Of SystemOption)("SystemOptions")
            End If
            Return _SystemOptions
        End Get
    End Property

    ''' <summary>
    ''' AgeGroups and AgeBrackets below are separate sets with separate types.
    ''' </summary>
    Public ReadOnly Property AgeGroups() As ObjectSet(Of AgeGroup)
        Get
            If (_AgeGroups Is Nothing) Then
                _AgeGroups = MyBase.CreateObjectSet(Of AgeGroup)("AgeGroups")
            End If
            Return _AgeGroups
        End Get
    End Property

    ''' <summary>
    ''' AttendanceSheets is independent of the AttendanceSheet status and format sets that follow.
    ''' Each has its own field.
    ''' </summary>
    Public ReadOnly Property AttendanceSheets() As ObjectSet(Of AttendanceSheet)
        Get
            If (_AttendanceSheets Is Nothing) Then
                _AttendanceSheets = MyBase.CreateObjectSet(Of AttendanceSheet)("AttendanceSheets")
            End If
            Return _AttendanceSheets
        End Get
    End Property

    ''' <summary>
    ''' AttendanceSheetReportFormatItems holds AttendanceSheetReportFormatItem objects and is
    ''' created only when first read.
    ''' </summary>
    Public ReadOnly Property AttendanceSheetReportFormatItems() As ObjectSet(Of AttendanceSheetReportFormatItem)
        Get
            If (_AttendanceSheetReportFormatItems Is Nothing) Then
                _AttendanceSheetReportFormatItems = MyBase.CreateObjectSet(Of AttendanceSheetReportFormatItem)("AttendanceSheetReportFormatItems")
            End If
            Return _AttendanceSheetReportFormatItems
        End Get
    End Property

    ''' <summary>
    ''' AttendanceSheetStatuses pluralises Status with es, so the literal cannot be formed by adding
    ''' s to the type name.
    ''' </summary>
    Public ReadOnly Property AttendanceSheetStatuses() As ObjectSet(Of AttendanceSheetStatus)
        Get
            If (_AttendanceSheetStatuses Is Nothing) Then
                _AttendanceSheetStatuses = MyBase.CreateObjectSet(Of AttendanceSheetStatus)("AttendanceSheetStatuses")
            End If
            Return _AttendanceSheetStatuses
        End Get
    End Property

    ''' <summary>
    ''' Status groups are a separate set from statuses. Reading AttendanceSheetStatuses does not
    ''' create this one.
    ''' </summary>
    Public ReadOnly Property AttendanceSheetStatusGroups() As ObjectSet(Of AttendanceSheetStatusGroup)
        Get
            If (_AttendanceSheetStatusGroups Is Nothing) Then
                _AttendanceSheetStatusGroups = MyBase.CreateObjectSet(Of AttendanceSheetStatusGroup)("AttendanceSheetStatusGroups")
            End If
            Return _AttendanceSheetStatusGroups
        End Get
    End Property

    ''' <summary>
    ''' AttendanceSheetStatusGroupPrograms is cached separately from both
    ''' AttendanceSheetStatusGroups and ProgramGroupPrograms.
    ''' </summary>
    Public ReadOnly Property AttendanceSheetStatusGroupPrograms() As ObjectSet(Of AttendanceSheetStatusGroupProgram)
        Get
            If (_AttendanceSheetStatusGroupPrograms Is Nothing) Then
                _AttendanceSheetStatusGroupPrograms = MyBase.CreateObjectSet(Of AttendanceSheetStatusGroupProgram)("AttendanceSheetStatusGroupPrograms")
            End If
            Return _AttendanceSheetStatusGroupPrograms
        End Get
    End Property

    ''' <summary>
    ''' AttendanceSheetStatusEntries uses the ies plural for Entry, as CashReceiptEntries does.
    ''' </summary>
    Public ReadOnly Property AttendanceSheetStatusEntries() As ObjectSet(Of AttendanceSheetStatusEntry)
        Get
            If (_AttendanceSheetStatusEntries Is Nothing) Then
                _AttendanceSheetStatusEntries = MyBase.CreateObjectSet(Of AttendanceSheetStatusEntry)("AttendanceSheetStatusEntries")
            End If
            Return _AttendanceSheetStatusEntries
        End Get
    End Property

    ''' <summary>
    ''' AccountCodes holds AccountCode objects and is built on its first read on each context.
    ''' </summary>
    Public ReadOnly Property AccountCodes() As ObjectSet(Of AccountCode)
        Get
            If (_AccountCodes Is Nothing) Then
                _AccountCodes = MyBase.CreateObjectSet(Of AccountCode)("AccountCodes")
            End If
            Return _AccountCodes
        End Get
    End Property

    ''' <summary>
    ''' AgeBrackets is distinct from AgeGroups above. Reading both makes two CreateObjectSet calls.
    ''' </summary>
    Public ReadOnly Property AgeBrackets() As ObjectSet(Of AgeBracket)
        Get
            If (_AgeBrackets Is Nothing) Then
                _AgeBrackets = MyBase.CreateObjectSet(Of AgeBracket)("AgeBrackets")
            End If
            Return _AgeBrackets
        End Get
    End Property

    ''' <summary>
    ''' CaseNumbers is created lazily. On a context that never reads it, the field stays Nothing.
    ''' </summary>
    Public ReadOnly Property CaseNumbers() As ObjectSet(Of CaseNumber)
        Get
            If (_CaseNumbers Is Nothing) Then
                _CaseNumbers = MyBase.CreateObjectSet(Of CaseNumber)("CaseNumbers")
            End If
            Return _CaseNumbers
        End Get
    End Property

    ''' <summary>
    ''' CD9608Reasons holds CD9608Reason objects, separately from the CD9608B header set.
    ''' </summary>
    Public ReadOnly Property CD9608Reasons() As ObjectSet(Of CD9608Reason)
        Get
            If (_CD9608Reasons Is Nothing) Then
                _CD9608Reasons = MyBase.CreateObjectSet(Of CD9608Reason)("CD9608Reasons")
            End If
            Return _CD9608Reasons
        End Get
    End Property

    ''' <summary>
    ''' CertificateTexts and CertificateReportTypes are separate sets, each created on its own first
    ''' read.
    ''' </summary>
    Public ReadOnly Property CertificateTexts() As ObjectSet(Of CertificateText)
        Get
            If (_CertificateTexts Is Nothing) Then
                _CertificateTexts = MyBase.CreateObjectSet(Of CertificateText)("CertificateTexts")
            End If
            Return _CertificateTexts
        End Get
    End Property

    ''' <summary>
    ''' CertificateReportTypes yields CertificateReportType objects only.
    ''' </summary>
    Public ReadOnly Property CertificateReportTypes() As ObjectSet(Of CertificateReportType)
        Get
            If (_CertificateReportTypes Is Nothing) Then
                _CertificateReportTypes = MyBase.CreateObjectSet(Of CertificateReportType)("CertificateReportTypes")
            End If
            Return _CertificateReportTypes
        End Get
    End Property

    ''' <summary>
    ''' CheckReportFormatItems is one of several format item sets, alongside those for attendance
    ''' sheets and family fee statements, and each is a distinct set.
    ''' </summary>
    Public ReadOnly Property CheckReportFormatItems() As ObjectSet(Of CheckReportFormatItem)
        Get
            If (_CheckReportFormatItems Is Nothing) Then
                _CheckReportFormatItems = MyBase.CreateObjectSet(Of CheckReportFormatItem)("CheckReportFormatItems")
            End If
            Return _CheckReportFormatItems
        End Get
    End Property

    ''' <summary>
    ''' DirectDepositAccountTypes is cached separately from BankAccounts. Reading one does not build
    ''' the other.
    ''' </summary>
    Public ReadOnly Property DirectDepositAccountTypes() As ObjectSet(Of DirectDepositAccountType)
        Get
            If (_DirectDepositAccountTypes Is Nothing) Then
                _DirectDepositAccountTypes = MyBase.CreateObjectSet(Of DirectDepositAccountType)("DirectDepositAccountTypes")
            End If
            Return _DirectDepositAccountTypes
        End Get
    End Property

    ''' <summary>
    ''' VoucherExportFormats is built on first read and returned unchanged afterwards.
    ''' </summary>
    Public ReadOnly Property VoucherExportFormats() As ObjectSet(Of VoucherExportFormat)
        Get
            If (_VoucherExportFormats Is Nothing) Then
                _VoucherExportFormats = MyBase.CreateObjectSet(Of VoucherExportFormat)("VoucherExportFormats")
            End If
            Return _VoucherExportFormats
        End Get
    End Property

    ''' <summary>
    ''' ScheduleFixedFees and FixedFeeTypes below are separate sets with separate fields.
    ''' </summary>
    Public ReadOnly Property ScheduleFixedFees() As ObjectSet(Of ScheduleFixedFee)
        Get
            If (_ScheduleFixedFees Is Nothing) Then
                _ScheduleFixedFees = MyBase.CreateObjectSet(Of ScheduleFixedFee)("ScheduleFixedFees")
            End If
            Return _ScheduleFixedFees
        End Get
    End Property

    ''' <summary>
    ''' FamilyFeeStatementReportFormatItems is independent of the check and attendance format item
    ''' sets.
    ''' </summary>
    Public ReadOnly Property FamilyFeeStatementReportFormatItems() As ObjectSet(Of FamilyFeeStatementReportFormatItem)
        Get
            If (_FamilyFeeStatementReportFormatItems Is Nothing) Then
                _FamilyFeeStatementReportFormatItems = MyBase.CreateObjectSet(Of FamilyFeeStatementReportFormatItem)("FamilyFeeStatementReportFormatItems")
            End If
            Return _FamilyFeeStatementReportFormatItems
        End Get
    End Property

    ''' <summary>
    ''' FixedFeeTypes is the last set in this class. Its first read on a context makes the only
    ''' CreateObjectSet call for it.
    ''' </summary>
    Public ReadOnly Property FixedFeeTypes() As ObjectSet(Of FixedFeeType)
        Get
            If (_FixedFeeTypes Is Nothing) Then
                _FixedFeeTypes = MyBase.CreateObjectSet(Of FixedFeeType)("FixedFeeTypes")
            End If
            Return _FixedFeeTypes
        End Get
    End Property
End Class
