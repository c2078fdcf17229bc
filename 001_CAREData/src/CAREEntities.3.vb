' Gives the CAREEntities object context one typed entry point per entity set, each an ObjectSet(Of
' T) built on demand from a string set name. Every property here follows the same path: on first
' read its backing field is Nothing, so it asks the base ObjectContext.CreateObjectSet for the set
' named by the literal, stores the result, and hands that stored instance back on every later
' read. The backing field is the only state each property keeps, and it lasts as long as the
' context, so all callers of one context share one set per name. No call order is needed between
' properties, and a set name that fails to resolve only shows up when its property is first read.
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext

    ''' <summary>
    ''' The set name string and the type argument must both agree with the model. CreateObjectSet
    ''' looks the name up in the context's default container, because the literal has no container
    ''' prefix, and the set must hold this entity type.
    ''' </summary>
    Public Overloads ReadOnly Property ImportFamilySpecialists As ObjectSet(Of CAREData.ImportFamilySpecialist)
        Get
            ' Nothing is the only sign that the set has not been built yet. No getter here ever
            ' clears the field, so in single-threaded use this branch runs at most once per
            ' context instance.
            If _ImportFamilySpecialists Is Nothing Then
                ' Worked trace: a new context reads ImportFamilySpecialists twice. The first read
                ' finds the field Nothing, calls CreateObjectSet with "ImportFamilySpecialists"
                ' and stores the result. The second read skips this line and returns the same
                ' object, so the two results compare equal with Is.
                _ImportFamilySpecialists = MyBase.CreateObjectSet(Of CAREData.ImportFamilySpecialist)("ImportFamilySpecialists")
            End If
            ' The returned ObjectSet is an IQueryable, so a LINQ filter on it builds a query that
            ' runs against the store only when it is enumerated, not when this getter returns.
            Return _ImportFamilySpecialists
        End Get
    End Property

    ''' <summary>
    ''' Building the set sends no query to the database. It only binds a typed handle to the named
    ''' set, so after the first read, each further read of this property costs one Nothing check.
    ''' </summary>
    Public Overloads ReadOnly Property ImportProviders As ObjectSet(Of CAREData.ImportProvider)
        Get
            If _ImportProviders Is Nothing Then
                ' Objects added through this set's AddObject join this context's change tracking
                ' and are written only when the context saves. Creating the set itself leaves
                ' tracking unchanged.
                _ImportProviders = MyBase.CreateObjectSet(Of CAREData.ImportProvider)("ImportProviders")
            End If
            ' The result is the cached field, not a new set, so any MergeOption a caller sets on
            ' it stays in effect for later readers of this property on the same context.
            Return _ImportProviders
        End Get
    End Property

    ''' <summary>
    ''' Each Import set has its own backing field, so building one does not build the others. A
    ''' context that only reads ImportProviderLogs never creates ImportProviders or ImportSchedules.
    ''' </summary>
    Public Overloads ReadOnly Property ImportProviderLogs As ObjectSet(Of CAREData.ImportProviderLog)
        Get
            If _ImportProviderLogs Is Nothing Then
                _ImportProviderLogs = MyBase.CreateObjectSet(Of CAREData.ImportProviderLog)("ImportProviderLogs")
            End If
            Return _ImportProviderLogs
        End Get
    End Property

    ''' <summary>
    ''' Here the property name matches the literal, as with most sets in this class. Renaming the
    ''' property only affects its callers. Changing the literal must follow a rename of the entity
    ''' set in the model, or the first read fails.
    ''' </summary>
    Public Overloads ReadOnly Property ImportProviderNonOperationalDays As ObjectSet(Of CAREData.ImportProviderNonOperationalDay)
        Get
            If _ImportProviderNonOperationalDays Is Nothing Then
                _ImportProviderNonOperationalDays = MyBase.CreateObjectSet(Of CAREData.ImportProviderNonOperationalDay)("ImportProviderNonOperationalDays")
            End If
            Return _ImportProviderNonOperationalDays
        End Get
    End Property

    ''' <summary>
    ''' The plural set ImportSchedules holds ImportSchedule entities, which is the usual shape in
    ''' this class: a plural literal over a singular type.
    ''' </summary>
    Public Overloads ReadOnly Property ImportSchedules As ObjectSet(Of CAREData.ImportSchedule)
        Get
            If _ImportSchedules Is Nothing Then
                _ImportSchedules = MyBase.CreateObjectSet(Of CAREData.ImportSchedule)("ImportSchedules")
            End If
            Return _ImportSchedules
        End Get
    End Property

    ''' <summary>
    ''' Like every getter here, this one does nothing before its first read. A context that never
    ''' touches ImportScheduleFixedFees never resolves that name.
    ''' </summary>
    Public Overloads ReadOnly Property ImportScheduleFixedFees As ObjectSet(Of CAREData.ImportScheduleFixedFee)
        Get
            If _ImportScheduleFixedFees Is Nothing Then
                _ImportScheduleFixedFees = MyBase.CreateObjectSet(Of CAREData.ImportScheduleFixedFee)("ImportScheduleFixedFees")
            End If
            Return _ImportScheduleFixedFees
        End Get
    End Property

    ''' <summary>
    ''' The set name equals the type name, with no plural. The literal must keep every underscore
    ''' and every letter's case, because a near match such as a plural form names no set and fails
    ''' on first read.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyNOA_TALREVAN_ST106_Termination As ObjectSet(Of CAREData.FamilyNOA_TALREVAN_ST106_Termination)
        Get
            If _FamilyNOA_TALREVAN_ST106_Termination Is Nothing Then
                _FamilyNOA_TALREVAN_ST106_Termination = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_TALREVAN_ST106_Termination)("FamilyNOA_TALREVAN_ST106_Termination")
            End If
            Return _FamilyNOA_TALREVAN_ST106_Termination
        End Get
    End Property

    ''' <summary>
    ''' Each ZENROVEX variant below is its own entity type in its own set. Querying one returns only
    ''' that set's rows, even though the names differ only in the last segment.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyNOA_ZENROVEX_Default_Approval As ObjectSet(Of CAREData.FamilyNOA_ZENROVEX_Default_Approval)
        Get
            If _FamilyNOA_ZENROVEX_Default_Approval Is Nothing Then
                _FamilyNOA_ZENROVEX_Default_Approval = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_ZENROVEX_Default_Approval)("FamilyNOA_ZENROVEX_Default_Approval")
            End If
            Return _FamilyNOA_ZENROVEX_Default_Approval
        End Get
    End Property

    ''' <summary>
    ''' The Change set has its own field. Reading it does not create or touch the Approval set
    ''' above, even though the two names share the same prefix.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyNOA_ZENROVEX_Default_Change As ObjectSet(Of CAREData.FamilyNOA_ZENROVEX_Default_Change)
        Get
            If _FamilyNOA_ZENROVEX_Default_Change Is Nothing Then
                _FamilyNOA_ZENROVEX_Default_Change = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_ZENROVEX_Default_Change)("FamilyNOA_ZENROVEX_Default_Change")
            End If
            Return _FamilyNOA_ZENROVEX_Default_Change
        End Get
    End Property

    ''' <summary>
    ''' The set for DelinquentFee is resolved by its full literal. No part of the name is matched on
    ''' its own.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyNOA_ZENROVEX_Default_DelinquentFee As ObjectSet(Of CAREData.FamilyNOA_ZENROVEX_Default_DelinquentFee)
        Get
            If _FamilyNOA_ZENROVEX_Default_DelinquentFee Is Nothing Then
                _FamilyNOA_ZENROVEX_Default_DelinquentFee = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_ZENROVEX_Default_DelinquentFee)("FamilyNOA_ZENROVEX_Default_DelinquentFee")
            End If
            Return _FamilyNOA_ZENROVEX_Default_DelinquentFee
        End Get
    End Property

    ''' <summary>
    ''' Denial follows the same single-name pattern as the other ZENROVEX sets: the property, field,
    ''' literal and type all carry one identical name.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyNOA_ZENROVEX_Default_Denial As ObjectSet(Of CAREData.FamilyNOA_ZENROVEX_Default_Denial)
        Get
            If _FamilyNOA_ZENROVEX_Default_Denial Is Nothing Then
                _FamilyNOA_ZENROVEX_Default_Denial = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_ZENROVEX_Default_Denial)("FamilyNOA_ZENROVEX_Default_Denial")
            End If
            Return _FamilyNOA_ZENROVEX_Default_Denial
        End Get
    End Property

    ''' <summary>
    ''' A misspelled literal here would not be caught when the project builds. It fails only on the
    ''' first read of Recertification, because the name is resolved at run time by CreateObjectSet.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyNOA_ZENROVEX_Default_Recertification As ObjectSet(Of CAREData.FamilyNOA_ZENROVEX_Default_Recertification)
        Get
            If _FamilyNOA_ZENROVEX_Default_Recertification Is Nothing Then
                _FamilyNOA_ZENROVEX_Default_Recertification = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_ZENROVEX_Default_Recertification)("FamilyNOA_ZENROVEX_Default_Recertification")
            End If
            Return _FamilyNOA_ZENROVEX_Default_Recertification
        End Get
    End Property

    ''' <summary>
    ''' Termination here is separate from FamilyNOA_TALREVAN_ST106_Termination above. Objects of one
    ''' type cannot be added to the other's set, because each ObjectSet is typed to its own entity
    ''' class.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyNOA_ZENROVEX_Default_Termination As ObjectSet(Of CAREData.FamilyNOA_ZENROVEX_Default_Termination)
        Get
            If _FamilyNOA_ZENROVEX_Default_Termination Is Nothing Then
                _FamilyNOA_ZENROVEX_Default_Termination = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_ZENROVEX_Default_Termination)("FamilyNOA_ZENROVEX_Default_Termination")
            End If
            Return _FamilyNOA_ZENROVEX_Default_Termination
        End Get
    End Property

    ''' <summary>
    ''' The cache belongs to each context, so two CAREEntities instances each create their own
    ''' SpecialistWorkerNumbers set, and an object tracked by one is not tracked by the other.
    ''' </summary>
    Public Overloads ReadOnly Property SpecialistWorkerNumbers As ObjectSet(Of CAREData.SpecialistWorkerNumber)
        Get
            If _SpecialistWorkerNumbers Is Nothing Then
                _SpecialistWorkerNumbers = MyBase.CreateObjectSet(Of CAREData.SpecialistWorkerNumber)("SpecialistWorkerNumbers")
            End If
            Return _SpecialistWorkerNumbers
        End Get
    End Property

    ''' <summary>
    ''' The cached set belongs to this context and should not be kept after the context is disposed.
    ''' Queries through a set whose context has been disposed fail.
    ''' </summary>
    Public Overloads ReadOnly Property IntakeTransactionTypes As ObjectSet(Of CAREData.IntakeTransactionType)
        Get
            If _IntakeTransactionTypes Is Nothing Then
                _IntakeTransactionTypes = MyBase.CreateObjectSet(Of CAREData.IntakeTransactionType)("IntakeTransactionTypes")
            End If
            Return _IntakeTransactionTypes
        End Get
    End Property

    ''' <summary>
    ''' The plural set ProgramTransfers holds ProgramTransfer objects. Its getter shares no state
    ''' with any other property.
    ''' </summary>
    Public Overloads ReadOnly Property ProgramTransfers As ObjectSet(Of CAREData.ProgramTransfer)
        Get
            If _ProgramTransfers Is Nothing Then
                _ProgramTransfers = MyBase.CreateObjectSet(Of CAREData.ProgramTransfer)("ProgramTransfers")
            End If
            Return _ProgramTransfers
        End Get
    End Property

    ''' <summary>
    ''' ProviderReminders is created lazily, like the rest. Its first read may come from any caller,
    ''' and every caller of the same context then shares the instance.
    ''' </summary>
    Public Overloads ReadOnly Property ProviderReminders As ObjectSet(Of CAREData.ProviderReminder)
        Get
            If _ProviderReminders Is Nothing Then
                _ProviderReminders = MyBase.CreateObjectSet(Of CAREData.ProviderReminder)("ProviderReminders")
            End If
            Return _ProviderReminders
        End Get
    End Property

    ''' <summary>
    ''' The DALLAFEN sets are declared ST111 through ST114, then ST110 and ST115. Declaration order
    ''' has no effect, since each getter touches only its own field.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyNOA_DALLAFEN_Default_ST111 As ObjectSet(Of CAREData.FamilyNOA_DALLAFEN_Default_ST111)
        Get
            If _FamilyNOA_DALLAFEN_Default_ST111 Is Nothing Then
                _FamilyNOA_DALLAFEN_Default_ST111 = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_DALLAFEN_Default_ST111)("FamilyNOA_DALLAFEN_Default_ST111")
            End If
            Return _FamilyNOA_DALLAFEN_Default_ST111
        End Get
    End Property

    ''' <summary>
    ''' ST112 resolves its own literal. Sharing a prefix with ST111 gives no fallback from one set
    ''' to the other.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyNOA_DALLAFEN_Default_ST112 As ObjectSet(Of CAREData.FamilyNOA_DALLAFEN_Default_ST112)
        Get
            If _FamilyNOA_DALLAFEN_Default_ST112 Is Nothing Then
                _FamilyNOA_DALLAFEN_Default_ST112 = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_DALLAFEN_Default_ST112)("FamilyNOA_DALLAFEN_Default_ST112")
            End If
            Return _FamilyNOA_DALLAFEN_Default_ST112
        End Get
    End Property

    ''' <summary>
    ''' Only the literal "FamilyNOA_DALLAFEN_Default_ST113" decides the set. The property name is
    ''' just how callers reach it.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyNOA_DALLAFEN_Default_ST113 As ObjectSet(Of CAREData.FamilyNOA_DALLAFEN_Default_ST113)
        Get
            If _FamilyNOA_DALLAFEN_Default_ST113 Is Nothing Then
                _FamilyNOA_DALLAFEN_Default_ST113 = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_DALLAFEN_Default_ST113)("FamilyNOA_DALLAFEN_Default_ST113")
            End If
            Return _FamilyNOA_DALLAFEN_Default_ST113
        End Get
    End Property

    ''' <summary>
    ''' ST114 follows the same single-name form: the property, field, literal and type are
    ''' identical.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyNOA_DALLAFEN_Default_ST114 As ObjectSet(Of CAREData.FamilyNOA_DALLAFEN_Default_ST114)
        Get
            If _FamilyNOA_DALLAFEN_Default_ST114 Is Nothing Then
                _FamilyNOA_DALLAFEN_Default_ST114 = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_DALLAFEN_Default_ST114)("FamilyNOA_DALLAFEN_Default_ST114")
            End If
            Return _FamilyNOA_DALLAFEN_Default_ST114
        End Get
    End Property

    Public Overloads ReadOnly Property FamilyNOA_DALLAFEN_Default_ST110 As ObjectSet(Of CAREData.FamilyNOA_DALLAFEN_Default_ST110)
        Get
            If _FamilyNOA_DALLAFEN_Default_ST110 Is Nothing Then
                _FamilyNOA_DALLAFEN_Default_ST110 = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_DALLAFEN_Default_ST110)("FamilyNOA_DALLAFEN_Default_ST110")
            End If
            Return _FamilyNOA_DALLAFEN_Default_ST110
        End Get
    End Property

    ''' <summary>
    ''' ST115 is last in its group. Adding a new DALLAFEN set means adding a new field, property and
    ''' literal of the same form, with the literal taken from the model.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyNOA_DALLAFEN_Default_ST115 As ObjectSet(Of CAREData.FamilyNOA_DALLAFEN_Default_ST115)
        Get
            If _FamilyNOA_DALLAFEN_Default_ST115 Is Nothing Then
                _FamilyNOA_DALLAFEN_Default_ST115 = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_DALLAFEN_Default_ST115)("FamilyNOA_DALLAFEN_Default_ST115")
            End If
            Return _FamilyNOA_DALLAFEN_Default_ST115
        End Get
    End Property

    ''' <summary>
    ''' The set name here is singular, while the next header set,
    ''' FoodProgramApplicationReportHeaders, is plural. Each literal follows the model's own naming,
    ''' not one rule applied across all sets.
    ''' </summary>
    Public Overloads ReadOnly Property FENVARIO8501ReportHeader As ObjectSet(Of CAREData.FENVARIO8501ReportHeader)
        Get
            If _FENVARIO8501ReportHeader Is Nothing Then
                _FENVARIO8501ReportHeader = MyBase.CreateObjectSet(Of CAREData.FENVARIO8501ReportHeader)("FENVARIO8501ReportHeader")
            End If
            Return _FENVARIO8501ReportHeader
        End Get
    End Property

    Public Overloads ReadOnly Property FoodProgramApplicationReportHeaders As ObjectSet(Of CAREData.FoodProgramApplicationReportHeader)
        Get
            If _FoodProgramApplicationReportHeaders Is Nothing Then
                _FoodProgramApplicationReportHeaders = MyBase.CreateObjectSet(Of CAREData.FoodProgramApplicationReportHeader)("FoodProgramApplicationReportHeaders")
            End If
            Return _FoodProgramApplicationReportHeaders
        End Get
    End Property

    ''' <summary>
    ''' Plural ending in -ies: the type is FENVARIO9500ReportAccountingEntry and the set is
    ''' FENVARIO9500ReportAccountingEntries. Both spellings must match the model exactly.
    ''' </summary>
    Public Overloads ReadOnly Property FENVARIO9500ReportAccountingEntries As ObjectSet(Of CAREData.FENVARIO9500ReportAccountingEntry)
        Get
            If _FENVARIO9500ReportAccountingEntries Is Nothing Then
                _FENVARIO9500ReportAccountingEntries = MyBase.CreateObjectSet(Of CAREData.FENVARIO9500ReportAccountingEntry)("FENVARIO9500ReportAccountingEntries")
            End If
            Return _FENVARIO9500ReportAccountingEntries
        End Get
    End Property

    ''' <summary>
    ''' FamilyPaymentPlans and FamilyPaymentPlanQueues further down are separate sets with separate
    ''' fields. Building one leaves the other's field Nothing.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyPaymentPlans As ObjectSet(Of CAREData.FamilyPaymentPlan)
        Get
            If _FamilyPaymentPlans Is Nothing Then
                _FamilyPaymentPlans = MyBase.CreateObjectSet(Of CAREData.FamilyPaymentPlan)("FamilyPaymentPlans")
            End If
            Return _FamilyPaymentPlans
        End Get
    End Property

    ''' <summary>
    ''' Locks is an ordinary entity set. Reading it takes no lock of any kind; it only returns the
    ''' typed set for queries and changes.
    ''' </summary>
    Public Overloads ReadOnly Property Locks As ObjectSet(Of CAREData.Lock)
        Get
            If _Locks Is Nothing Then
                _Locks = MyBase.CreateObjectSet(Of CAREData.Lock)("Locks")
            End If
            Return _Locks
        End Get
    End Property

    ''' <summary>
    ''' Like every set in this class, FamilyCaseNumbers costs one CreateObjectSet call per context,
    ''' made on its first read.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyCaseNumbers As ObjectSet(Of CAREData.FamilyCaseNumber)
        Get
            If _FamilyCaseNumbers Is Nothing Then
                _FamilyCaseNumbers = MyBase.CreateObjectSet(Of CAREData.FamilyCaseNumber)("FamilyCaseNumbers")
            End If
            Return _FamilyCaseNumbers
        End Get
    End Property

    ''' <summary>
    ''' PhoneCarriers is a plain plural-over-singular set. Nothing in the getter filters or orders
    ''' rows, so any ordering must be applied by the caller's query.
    ''' </summary>
    Public Overloads ReadOnly Property PhoneCarriers As ObjectSet(Of CAREData.PhoneCarrier)
        Get
            If _PhoneCarriers Is Nothing Then
                _PhoneCarriers = MyBase.CreateObjectSet(Of CAREData.PhoneCarrier)("PhoneCarriers")
            End If
            Return _PhoneCarriers
        End Get
    End Property

    ''' <summary>
    ''' FamilyNoteTypes and ProviderNoteTypes are separate sets over separate types. Rows in one are
    ''' not returned by queries on the other.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyNoteTypes As ObjectSet(Of CAREData.FamilyNoteType)
        Get
            If _FamilyNoteTypes Is Nothing Then
                _FamilyNoteTypes = MyBase.CreateObjectSet(Of CAREData.FamilyNoteType)("FamilyNoteTypes")
            End If
            Return _FamilyNoteTypes
        End Get
    End Property

    ''' <summary>
    ''' FixedPayments and FixedPaymentResults each cache their own set. Saving changes made through
    ''' either goes through the same context.
    ''' </summary>
    Public Overloads ReadOnly Property FixedPayments As ObjectSet(Of CAREData.FixedPayment)
        Get
            If _FixedPayments Is Nothing Then
                _FixedPayments = MyBase.CreateObjectSet(Of CAREData.FixedPayment)("FixedPayments")
            End If
            Return _FixedPayments
        End Get
    End Property

    Public Overloads ReadOnly Property FixedPaymentResults As ObjectSet(Of CAREData.FixedPaymentResult)
        Get
            If _FixedPaymentResults Is Nothing Then
                _FixedPaymentResults = MyBase.CreateObjectSet(Of CAREData.FixedPaymentResult)("FixedPaymentResults")
            End If
            Return _FixedPaymentResults
        End Get
    End Property

    ''' <summary>
    ''' EducationLevels returns the same cached set for the whole life of the context, so filters
    ''' must be applied per query, not stored on the set.
    ''' </summary>
    Public Overloads ReadOnly Property EducationLevels As ObjectSet(Of CAREData.EducationLevel)
        Get
            If _EducationLevels Is Nothing Then
                _EducationLevels = MyBase.CreateObjectSet(Of CAREData.EducationLevel)("EducationLevels")
            End If
            Return _EducationLevels
        End Get
    End Property

    ''' <summary>
    ''' The property has the same name as its entity type. Inside this class, an unqualified
    ''' MaritalStatus would bind to the property instead of the class, so the CAREData prefix on the
    ''' type arguments is required here. The same holds for every property whose name equals its
    ''' type name, such as the FamilyNOA sets, FENVARIO8501ReportHeader, MELRATIA9600 and FENVARIO8501Queue.
    ''' </summary>
    Public Overloads ReadOnly Property MaritalStatus As ObjectSet(Of CAREData.MaritalStatus)
        Get
            If _MaritalStatus Is Nothing Then
                ' The property, field, literal and type all read MaritalStatus, but only the
                ' literal decides which set CreateObjectSet resolves.
                _MaritalStatus = MyBase.CreateObjectSet(Of CAREData.MaritalStatus)("MaritalStatus")
            End If
            Return _MaritalStatus
        End Get
    End Property

    Public Overloads ReadOnly Property ProviderPaymentAlerts As ObjectSet(Of CAREData.ProviderPaymentAlert)
        Get
            If _ProviderPaymentAlerts Is Nothing Then
                _ProviderPaymentAlerts = MyBase.CreateObjectSet(Of CAREData.ProviderPaymentAlert)("ProviderPaymentAlerts")
            End If
            Return _ProviderPaymentAlerts
        End Get
    End Property

    ''' <summary>
    ''' Unlike FENVARIO8501ReportHeader, this header set name is plural, CCB18ReportHeaders over the
    ''' CCB18ReportHeader type.
    ''' </summary>
    Public Overloads ReadOnly Property CCB18ReportHeaders As ObjectSet(Of CAREData.CCB18ReportHeader)
        Get
            If _CCB18ReportHeaders Is Nothing Then
                _CCB18ReportHeaders = MyBase.CreateObjectSet(Of CAREData.CCB18ReportHeader)("CCB18ReportHeaders")
            End If
            Return _CCB18ReportHeaders
        End Get
    End Property

    ''' <summary>
    ''' The Family and Provider login sets have separate fields. Reading FamilyATSLogins leaves
    ''' ProviderATSLogins unbuilt until its own first read.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyATSLogins As ObjectSet(Of CAREData.FamilyATSLogin)
        Get
            If _FamilyATSLogins Is Nothing Then
                _FamilyATSLogins = MyBase.CreateObjectSet(Of CAREData.FamilyATSLogin)("FamilyATSLogins")
            End If
            Return _FamilyATSLogins
        End Get
    End Property

    Public Overloads ReadOnly Property ProviderATSLogins As ObjectSet(Of CAREData.ProviderATSLogin)
        Get
            If _ProviderATSLogins Is Nothing Then
                _ProviderATSLogins = MyBase.CreateObjectSet(Of CAREData.ProviderATSLogin)("ProviderATSLogins")
            End If
            Return _ProviderATSLogins
        End Get
    End Property

    ''' <summary>
    ''' FamilyDivisionHistoryItems is a plain plural set. Its getter takes no parameters, so there
    ''' is one set per context, not one per family.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyDivisionHistoryItems As ObjectSet(Of CAREData.FamilyDivisionHistoryItem)
        Get
            If _FamilyDivisionHistoryItems Is Nothing Then
                _FamilyDivisionHistoryItems = MyBase.CreateObjectSet(Of CAREData.FamilyDivisionHistoryItem)("FamilyDivisionHistoryItems")
            End If
            Return _FamilyDivisionHistoryItems
        End Get
    End Property

    ''' <summary>
    ''' FamilyIncomeCalculations and FamilyIncomeCalculationDetails are two sets. The getters do not
    ''' load one when the other is read; how the rows relate is up to the model's navigation
    ''' properties.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyIncomeCalculations As ObjectSet(Of CAREData.FamilyIncomeCalculation)
        Get
            If _FamilyIncomeCalculations Is Nothing Then
                _FamilyIncomeCalculations = MyBase.CreateObjectSet(Of CAREData.FamilyIncomeCalculation)("FamilyIncomeCalculations")
            End If
            Return _FamilyIncomeCalculations
        End Get
    End Property

    Public Overloads ReadOnly Property FamilyIncomeCalculationDetails As ObjectSet(Of CAREData.FamilyIncomeCalculationDetail)
        Get
            If _FamilyIncomeCalculationDetails Is Nothing Then
                _FamilyIncomeCalculationDetails = MyBase.CreateObjectSet(Of CAREData.FamilyIncomeCalculationDetail)("FamilyIncomeCalculationDetails")
            End If
            Return _FamilyIncomeCalculationDetails
        End Get
    End Property

    ''' <summary>
    ''' The set name adds a lowercase s after the capital ID, ConfirmationImageIDs, while the type
    ''' stays ConfirmationImageID.
    ''' </summary>
    Public Overloads ReadOnly Property ConfirmationImageIDs As ObjectSet(Of CAREData.ConfirmationImageID)
        Get
            If _ConfirmationImageIDs Is Nothing Then
                _ConfirmationImageIDs = MyBase.CreateObjectSet(Of CAREData.ConfirmationImageID)("ConfirmationImageIDs")
            End If
            Return _ConfirmationImageIDs
        End Get
    End Property

    ''' <summary>
    ''' IncomePeriods and IncomeCalculationMethods below use the common plural-over-singular form
    ''' and share nothing but the base context.
    ''' </summary>
    Public Overloads ReadOnly Property IncomePeriods As ObjectSet(Of CAREData.IncomePeriod)
        Get
            If _IncomePeriods Is Nothing Then
                _IncomePeriods = MyBase.CreateObjectSet(Of CAREData.IncomePeriod)("IncomePeriods")
            End If
            Return _IncomePeriods
        End Get
    End Property

    Public Overloads ReadOnly Property IncomeCalculationMethods As ObjectSet(Of CAREData.IncomeCalculationMethod)
        Get
            If _IncomeCalculationMethods Is Nothing Then
                _IncomeCalculationMethods = MyBase.CreateObjectSet(Of CAREData.IncomeCalculationMethod)("IncomeCalculationMethods")
            End If
            Return _IncomeCalculationMethods
        End Get
    End Property

    ''' <summary>
    ''' Securities is the -ies plural of the FamilySecurity type. ProviderSecurities below follows
    ''' the same spelling rule.
    ''' </summary>
    Public Overloads ReadOnly Property FamilySecurities As ObjectSet(Of CAREData.FamilySecurity)
        Get
            If _FamilySecurities Is Nothing Then
                _FamilySecurities = MyBase.CreateObjectSet(Of CAREData.FamilySecurity)("FamilySecurities")
            End If
            Return _FamilySecurities
        End Get
    End Property

    Public Overloads ReadOnly Property ProviderSecurities As ObjectSet(Of CAREData.ProviderSecurity)
        Get
            If _ProviderSecurities Is Nothing Then
                _ProviderSecurities = MyBase.CreateObjectSet(Of CAREData.ProviderSecurity)("ProviderSecurities")
            End If
            Return _ProviderSecurities
        End Get
    End Property

    ''' <summary>
    ''' ProviderNoteTypes is resolved on first read. A model that lacks this set makes only this
    ''' property fail, not the construction of the context.
    ''' </summary>
    Public Overloads ReadOnly Property ProviderNoteTypes As ObjectSet(Of CAREData.ProviderNoteType)
        Get
            If _ProviderNoteTypes Is Nothing Then
                _ProviderNoteTypes = MyBase.CreateObjectSet(Of CAREData.ProviderNoteType)("ProviderNoteTypes")
            End If
            Return _ProviderNoteTypes
        End Get
    End Property

    ''' <summary>
    ''' ProviderContacts and ChildEmergencyContacts below are separate typed sets, even though both
    ''' hold contact rows by name.
    ''' </summary>
    Public Overloads ReadOnly Property ProviderContacts As ObjectSet(Of CAREData.ProviderContact)
        Get
            If _ProviderContacts Is Nothing Then
                _ProviderContacts = MyBase.CreateObjectSet(Of CAREData.ProviderContact)("ProviderContacts")
            End If
            Return _ProviderContacts
        End Get
    End Property

    ''' <summary>
    ''' In the FENVARIO8501DORTANOR pair, the accounting entry set is plural and the header set
    ''' below is singular, so the two literals do not share a suffix rule.
    ''' </summary>
    Public Overloads ReadOnly Property FENVARIO8501DORTANORReportAccountingEntries As ObjectSet(Of CAREData.FENVARIO8501DORTANORReportAccountingEntry)
        Get
            If _FENVARIO8501DORTANORReportAccountingEntries Is Nothing Then
                _FENVARIO8501DORTANORReportAccountingEntries = MyBase.CreateObjectSet(Of CAREData.FENVARIO8501DORTANORReportAccountingEntry)("FENVARIO8501DORTANORReportAccountingEntries")
            End If
            Return _FENVARIO8501DORTANORReportAccountingEntries
        End Get
    End Property

    Public Overloads ReadOnly Property FENVARIO8501DORTANORReportHeader As ObjectSet(Of CAREData.FENVARIO8501DORTANORReportHeader)
        Get
            If _FENVARIO8501DORTANORReportHeader Is Nothing Then
                ' The singular literal "FENVARIO8501DORTANORReportHeader" must stay singular. A
                ' plural would name no set in the default container.
                _FENVARIO8501DORTANORReportHeader = MyBase.CreateObjectSet(Of CAREData.FENVARIO8501DORTANORReportHeader)("FENVARIO8501DORTANORReportHeader")
            End If
            Return _FENVARIO8501DORTANORReportHeader
        End Get
    End Property

    Public Overloads ReadOnly Property ChildEmergencyContacts As ObjectSet(Of CAREData.ChildEmergencyContact)
        Get
            If _ChildEmergencyContacts Is Nothing Then
                _ChildEmergencyContacts = MyBase.CreateObjectSet(Of CAREData.ChildEmergencyContact)("ChildEmergencyContacts")
            End If
            Return _ChildEmergencyContacts
        End Get
    End Property

    ''' <summary>
    ''' SubsidizedProviderReportHeaders is plural, like CCB18ReportHeaders, so header sets in this
    ''' class come in both forms.
    ''' </summary>
    Public Overloads ReadOnly Property SubsidizedProviderReportHeaders As ObjectSet(Of CAREData.SubsidizedProviderReportHeader)
        Get
            If _SubsidizedProviderReportHeaders Is Nothing Then
                _SubsidizedProviderReportHeaders = MyBase.CreateObjectSet(Of CAREData.SubsidizedProviderReportHeader)("SubsidizedProviderReportHeaders")
            End If
            Return _SubsidizedProviderReportHeaders
        End Get
    End Property

    ''' <summary>
    ''' As with the FENVARIO8501DORTANOR pair, the header set is singular and the accounting entry set below
    ''' is plural. Keep each literal exactly as it is.
    ''' </summary>
    Public Overloads ReadOnly Property FENVARIO9500DORTANORReportHeader As ObjectSet(Of CAREData.FENVARIO9500DORTANORReportHeader)
        Get
            If _FENVARIO9500DORTANORReportHeader Is Nothing Then
                _FENVARIO9500DORTANORReportHeader = MyBase.CreateObjectSet(Of CAREData.FENVARIO9500DORTANORReportHeader)("FENVARIO9500DORTANORReportHeader")
            End If
            Return _FENVARIO9500DORTANORReportHeader
        End Get
    End Property

    Public Overloads ReadOnly Property FENVARIO9500DORTANORReportAccountingEntries As ObjectSet(Of CAREData.FENVARIO9500DORTANORReportAccountingEntry)
        Get
            If _FENVARIO9500DORTANORReportAccountingEntries Is Nothing Then
                _FENVARIO9500DORTANORReportAccountingEntries = MyBase.CreateObjectSet(Of CAREData.FENVARIO9500DORTANORReportAccountingEntry)("FENVARIO9500DORTANORReportAccountingEntries")
            End If
            Return _FENVARIO9500DORTANORReportAccountingEntries
        End Get
    End Property

    ''' <summary>
    ''' The VALSATRO sets, ST106, ST112 and the two ST106 variants, each use the single-name form.
    ''' The underscore suffixes _Denied and _Termination are part of the set name.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyNOA_VALSATRO_ST106 As ObjectSet(Of CAREData.FamilyNOA_VALSATRO_ST106)
        Get
            If _FamilyNOA_VALSATRO_ST106 Is Nothing Then
                _FamilyNOA_VALSATRO_ST106 = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_VALSATRO_ST106)("FamilyNOA_VALSATRO_ST106")
            End If
            Return _FamilyNOA_VALSATRO_ST106
        End Get
    End Property

    Public Overloads ReadOnly Property FamilyNOA_VALSATRO_ST112 As ObjectSet(Of CAREData.FamilyNOA_VALSATRO_ST112)
        Get
            If _FamilyNOA_VALSATRO_ST112 Is Nothing Then
                _FamilyNOA_VALSATRO_ST112 = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_VALSATRO_ST112)("FamilyNOA_VALSATRO_ST112")
            End If
            Return _FamilyNOA_VALSATRO_ST112
        End Get
    End Property

    ''' <summary>
    ''' ST106_Denied is its own set, not a filter on FamilyNOA_VALSATRO_ST106. Querying it returns
    ''' only this set's rows.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyNOA_VALSATRO_ST106_Denied As ObjectSet(Of CAREData.FamilyNOA_VALSATRO_ST106_Denied)
        Get
            If _FamilyNOA_VALSATRO_ST106_Denied Is Nothing Then
                _FamilyNOA_VALSATRO_ST106_Denied = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_VALSATRO_ST106_Denied)("FamilyNOA_VALSATRO_ST106_Denied")
            End If
            Return _FamilyNOA_VALSATRO_ST106_Denied
        End Get
    End Property

    Public Overloads ReadOnly Property FamilyNOA_VALSATRO_ST106_Termination As ObjectSet(Of CAREData.FamilyNOA_VALSATRO_ST106_Termination)
        Get
            If _FamilyNOA_VALSATRO_ST106_Termination Is Nothing Then
                _FamilyNOA_VALSATRO_ST106_Termination = MyBase.CreateObjectSet(Of CAREData.FamilyNOA_VALSATRO_ST106_Termination)("FamilyNOA_VALSATRO_ST106_Termination")
            End If
            Return _FamilyNOA_VALSATRO_ST106_Termination
        End Get
    End Property

    ''' <summary>
    ''' FamilyServiceNeeds, FamilyServiceNeedSchedules, FamilyServiceNeedScheduleDetails and
    ''' FamilyServiceNeedContacts each keep their own field. Reading one builds only that set.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyServiceNeeds As ObjectSet(Of CAREData.FamilyServiceNeed)
        Get
            If _FamilyServiceNeeds Is Nothing Then
                _FamilyServiceNeeds = MyBase.CreateObjectSet(Of CAREData.FamilyServiceNeed)("FamilyServiceNeeds")
            End If
            Return _FamilyServiceNeeds
        End Get
    End Property

    Public Overloads ReadOnly Property FamilyServiceNeedSchedules As ObjectSet(Of CAREData.FamilyServiceNeedSchedule)
        Get
            If _FamilyServiceNeedSchedules Is Nothing Then
                _FamilyServiceNeedSchedules = MyBase.CreateObjectSet(Of CAREData.FamilyServiceNeedSchedule)("FamilyServiceNeedSchedules")
            End If
            Return _FamilyServiceNeedSchedules
        End Get
    End Property

    ''' <summary>
    ''' Calendars holds CAREData.Calendar entities; the type argument names the type in full.
    ''' </summary>
    Public Overloads ReadOnly Property Calendars As ObjectSet(Of CAREData.Calendar)
        Get
            If _Calendars Is Nothing Then
                _Calendars = MyBase.CreateObjectSet(Of CAREData.Calendar)("Calendars")
            End If
            Return _Calendars
        End Get
    End Property

    ''' <summary>
    ''' Plural queue set. Compare FENVARIO8501Queue at the end, whose literal is singular and equal
    ''' to its type name.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyPaymentPlanQueues As ObjectSet(Of CAREData.FamilyPaymentPlanQueue)
        Get
            If _FamilyPaymentPlanQueues Is Nothing Then
                _FamilyPaymentPlanQueues = MyBase.CreateObjectSet(Of CAREData.FamilyPaymentPlanQueue)("FamilyPaymentPlanQueues")
            End If
            Return _FamilyPaymentPlanQueues
        End Get
    End Property

    ''' <summary>
    ''' The lowercase tmp prefix is part of both the set name and the type name as they stand. The
    ''' literal must keep that case exactly.
    ''' </summary>
    Public Overloads ReadOnly Property tmpAttendanceHistoryDetails As ObjectSet(Of CAREData.tmpAttendanceHistoryDetail)
        Get
            If _tmpAttendanceHistoryDetails Is Nothing Then
                _tmpAttendanceHistoryDetails = MyBase.CreateObjectSet(Of CAREData.tmpAttendanceHistoryDetail)("tmpAttendanceHistoryDetails")
            End If
            Return _tmpAttendanceHistoryDetails
        End Get
    End Property

    ''' <summary>
    ''' SchedulePaymentNotes is built once per context on first read, like every other set here.
    ''' </summary>
    Public Overloads ReadOnly Property SchedulePaymentNotes As ObjectSet(Of CAREData.SchedulePaymentNote)
        Get
            If _SchedulePaymentNotes Is Nothing Then
                _SchedulePaymentNotes = MyBase.CreateObjectSet(Of CAREData.SchedulePaymentNote)("SchedulePaymentNotes")
            End If
            Return _SchedulePaymentNotes
        End Get
    End Property

    ''' <summary>
    ''' MELRATIA9600 is both the property name and the entity type name, so the qualified type argument
    ''' is required here too. The set name is singular, like FENVARIO8501ReportHeader, and must stay
    ''' that way to match the model.
    ''' </summary>
    Public Overloads ReadOnly Property MELRATIA9600 As ObjectSet(Of CAREData.MELRATIA9600)
        Get
            If _MELRATIA9600 Is Nothing Then
                ' The same literal is used for the set and the type, so one name change in the
                ' model has to be made in both the literal and the type argument.
                _MELRATIA9600 = MyBase.CreateObjectSet(Of CAREData.MELRATIA9600)("MELRATIA9600")
            End If
            Return _MELRATIA9600
        End Get
    End Property

    ''' <summary>
    ''' The image set is also singular and separate from MELRATIA9600. Rows added to one are never
    ''' visible through the other unless the model relates them.
    ''' </summary>
    Public Overloads ReadOnly Property MELRATIA9600Image As ObjectSet(Of CAREData.MELRATIA9600Image)
        Get
            If _MELRATIA9600Image Is Nothing Then
                _MELRATIA9600Image = MyBase.CreateObjectSet(Of CAREData.MELRATIA9600Image)("MELRATIA9600Image")
            End If
            Return _MELRATIA9600Image
        End Get
    End Property

    Public Overloads ReadOnly Property FamilyServiceNeedScheduleDetails As ObjectSet(Of CAREData.FamilyServiceNeedScheduleDetail)
        Get
            If _FamilyServiceNeedScheduleDetails Is Nothing Then
                _FamilyServiceNeedScheduleDetails = MyBase.CreateObjectSet(Of CAREData.FamilyServiceNeedScheduleDetail)("FamilyServiceNeedScheduleDetails")
            End If
            Return _FamilyServiceNeedScheduleDetails
        End Get
    End Property

    Public Overloads ReadOnly Property FamilyServiceNeedContacts As ObjectSet(Of CAREData.FamilyServiceNeedContact)
        Get
            If _FamilyServiceNeedContacts Is Nothing Then
                _FamilyServiceNeedContacts = MyBase.CreateObjectSet(Of CAREData.FamilyServiceNeedContact)("FamilyServiceNeedContacts")
            End If
            Return _FamilyServiceNeedContacts
        End Get
    End Property

    ''' <summary>
    ''' ProviderNonOperationalDayTypes is separate from ImportProviderNonOperationalDays near the
    ''' top. Each is resolved by its own literal and holds its own type.
    ''' </summary>
    Public Overloads ReadOnly Property ProviderNonOperationalDayTypes As ObjectSet(Of CAREData.ProviderNonOperationalDayType)
        Get
            If _ProviderNonOperationalDayTypes Is Nothing Then
                _ProviderNonOperationalDayTypes = MyBase.CreateObjectSet(Of CAREData.ProviderNonOperationalDayType)("ProviderNonOperationalDayTypes")
            End If
            Return _ProviderNonOperationalDayTypes
        End Get
    End Property

    ''' <summary>
    ''' ProviderPaymentRMRAlerts is separate from ProviderPaymentAlerts above. The two getters share
    ''' no field and no literal.
    ''' </summary>
    Public Overloads ReadOnly Property ProviderPaymentRMRAlerts As ObjectSet(Of CAREData.ProviderPaymentRMRAlert)
        Get
            If _ProviderPaymentRMRAlerts Is Nothing Then
                _ProviderPaymentRMRAlerts = MyBase.CreateObjectSet(Of CAREData.ProviderPaymentRMRAlert)("ProviderPaymentRMRAlerts")
            End If
            Return _ProviderPaymentRMRAlerts
        End Get
    End Property

    ''' <summary>
    ''' SMSTemplates keeps the upper-case acronym in both the literal and the type name.
    ''' </summary>
    Public Overloads ReadOnly Property SMSTemplates As ObjectSet(Of CAREData.SMSTemplate)
        Get
            If _SMSTemplates Is Nothing Then
                _SMSTemplates = MyBase.CreateObjectSet(Of CAREData.SMSTemplate)("SMSTemplates")
            End If
            Return _SMSTemplates
        End Get
    End Property

    ''' <summary>
    ''' FamilyNOAImages is plural, unlike the FamilyNOA_ sets, which use their type name as is. Both
    ''' forms must match the model's set names.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyNOAImages As ObjectSet(Of CAREData.FamilyNOAImage)
        Get
            If _FamilyNOAImages Is Nothing Then
                _FamilyNOAImages = MyBase.CreateObjectSet(Of CAREData.FamilyNOAImage)("FamilyNOAImages")
            End If
            Return _FamilyNOAImages
        End Get
    End Property

    ''' <summary>
    ''' CertificateImages uses the ordinary plural form, CertificateImage entities in a set named
    ''' with an added s.
    ''' </summary>
    Public Overloads ReadOnly Property CertificateImages As ObjectSet(Of CAREData.CertificateImage)
        Get
            If _CertificateImages Is Nothing Then
                _CertificateImages = MyBase.CreateObjectSet(Of CAREData.CertificateImage)("CertificateImages")
            End If
            Return _CertificateImages
        End Get
    End Property

    ''' <summary>
    ''' SchoolHours holds SchoolHour entities. The plural appears only in the set and property
    ''' names.
    ''' </summary>
    Public Overloads ReadOnly Property SchoolHours As ObjectSet(Of CAREData.SchoolHour)
        Get
            If _SchoolHours Is Nothing Then
                _SchoolHours = MyBase.CreateObjectSet(Of CAREData.SchoolHour)("SchoolHours")
            End If
            Return _SchoolHours
        End Get
    End Property

    ''' <summary>
    ''' ProviderPaymentWaivedDelinquentFees is resolved on its first read, and all later reads on
    ''' the context return that same instance.
    ''' </summary>
    Public Overloads ReadOnly Property ProviderPaymentWaivedDelinquentFees As ObjectSet(Of CAREData.ProviderPaymentWaivedDelinquentFee)
        Get
            If _ProviderPaymentWaivedDelinquentFees Is Nothing Then
                _ProviderPaymentWaivedDelinquentFees = MyBase.CreateObjectSet(Of CAREData.ProviderPaymentWaivedDelinquentFee)("ProviderPaymentWaivedDelinquentFees")
            End If
            Return _ProviderPaymentWaivedDelinquentFees
        End Get
    End Property

    ''' <summary>
    ''' The property, field and literal spell ZipCodeGroups with a capital C, but the type is
    ''' ZipcodeGroup. The literal must match the set name in the model, not the type name.
    ''' </summary>
    Public Overloads ReadOnly Property ZipCodeGroups As ObjectSet(Of CAREData.ZipcodeGroup)
        Get
            If _ZipCodeGroups Is Nothing Then
                ' Worked case: the first read passes "ZipCodeGroups" to CreateObjectSet with
                ' ZipcodeGroup as the type. The differing case of the type name plays no part in
                ' finding the set.
                _ZipCodeGroups = MyBase.CreateObjectSet(Of CAREData.ZipcodeGroup)("ZipCodeGroups")
            End If
            Return _ZipCodeGroups
        End Get
    End Property

    ''' <summary>
    ''' This set spells Zipcode with a lowercase c, unlike ZipCodeGroups above. Each literal keeps
    ''' its own case.
    ''' </summary>
    Public Overloads ReadOnly Property ZipcodeGroupZips As ObjectSet(Of CAREData.ZipcodeGroupZip)
        Get
            If _ZipcodeGroupZips Is Nothing Then
                _ZipcodeGroupZips = MyBase.CreateObjectSet(Of CAREData.ZipcodeGroupZip)("ZipcodeGroupZips")
            End If
            Return _ZipcodeGroupZips
        End Get
    End Property

    ''' <summary>
    ''' GradeLevels is a plain lazily built set. Its getter holds no ordering or filter.
    ''' </summary>
    Public Overloads ReadOnly Property GradeLevels As ObjectSet(Of CAREData.GradeLevel)
        Get
            If _GradeLevels Is Nothing Then
                _GradeLevels = MyBase.CreateObjectSet(Of CAREData.GradeLevel)("GradeLevels")
            End If
            Return _GradeLevels
        End Get
    End Property

    ''' <summary>
    ''' FamilyFeeProjectionResults returns the cached set. Changes made through it are written only
    ''' when the context saves.
    ''' </summary>
    Public Overloads ReadOnly Property FamilyFeeProjectionResults As ObjectSet(Of CAREData.FamilyFeeProjectionResult)
        Get
            If _FamilyFeeProjectionResults Is Nothing Then
                _FamilyFeeProjectionResults = MyBase.CreateObjectSet(Of CAREData.FamilyFeeProjectionResult)("FamilyFeeProjectionResults")
            End If
            Return _FamilyFeeProjectionResults
        End Get
    End Property

    ''' <summary>
    ''' The queue set name is singular and equal to its type name, unlike FamilyPaymentPlanQueues.
    ''' The qualified type argument and the exact literal are both needed for the same reasons as
    ''' for MaritalStatus and FENVARIO8501ReportHeader.
    ''' </summary>
    Public Overloads ReadOnly Property FENVARIO8501Queue As ObjectSet(Of CAREData.FENVARIO8501Queue)
        Get
            If _FENVARIO8501Queue Is Nothing Then
                ' The first read passes "FENVARIO8501Queue" with no plural. A later read skips
                ' this line because the field already holds the set.
                _FENVARIO8501Queue = MyBase.CreateObjectSet(Of CAREData.FENVARIO8501Queue)("FENVARIO8501Queue")
            End If
            ' Returns the same instance for the life of the context, like every getter in this
            ' class.
            Return _FENVARIO8501Queue
        End Get
    End Property

End Class
