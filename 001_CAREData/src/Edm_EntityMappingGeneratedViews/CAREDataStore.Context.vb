' Supplies Entity Framework with a prepared mapping view for each entity set and association set,
' so it can take a finished view for a set instead of building one. The NotInheritable class
' derives from DbMappingViewCache and overrides GetView. GetView joins the incoming set's
' container name and set name into one string, then walks a single ElseIf chain of exact string
' comparisons to choose one of GetView0 through GetView726. Two containers, CAREDataStoreContainer
' and CAREEntities, feed that chain: up to GetView500 their names sit in separate blocks, and
' after that they are interleaved. GetView keeps no state of its own, so calls may come in any
' order and may repeat, and a set with no branch gets Nothing.
Option Strict Off
Option Explicit On

Namespace Edm_EntityMappingGeneratedViews
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache

        ''' <summary>
        ''' Overrides the single lookup that DbMappingViewCache exposes. Entity Framework passes in
        ''' an entity or association set, and this returns that set's prepared DbMappingView. The
        ''' set is found by its container-qualified name through one ElseIf chain of 727 branches,
        ''' GetView0 through GetView726. A name that matches no branch returns Nothing. Nothing in
        ''' this method depends on earlier calls, so the same set always takes the same branch.
        ''' </summary>
        Public Overrides Function GetView(ByVal extent As System.Data.Entity.Core.Metadata.Edm.EntitySetBase) As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' This check has to run before the name is built from extent.EntityContainer and
            ' extent.Name. Without it, a null argument would surface as a NullReferenceException
            ' instead of an ArgumentNullException that names the parameter.
            If (extent Is Nothing) Then
                ' The literal "extent" is the parameter name the exception reports. The compiler
                ' does not tie it to the real parameter, so it must be renamed by hand if the
                ' parameter ever is.
                Throw New System.ArgumentNullException("extent")
            End If
            ' Starting from Nothing gives the single Return at the end a defined value on every
            ' path, including the final Else.
            Dim view As System.Data.Entity.Infrastructure.MappingViews.DbMappingView = Nothing
            ' The key includes both the container name and the set name. For example, container
            ' "CAREEntities" with set "Families" gives "CAREEntities.Families", which reaches
            ' GetView234 after 235 string comparisons. The container part keeps apart sets that
            ' share a name across containers: aspnet_UsersInRoles appears in both containers and
            ' maps to GetView504 or GetView508. If a container is renamed in the model, every
            ' branch under its old prefix misses, and all of those sets come back as Nothing.
            Dim extentName As String = extent.EntityContainer.Name + "." + extent.Name
            ' Branches are tried top to bottom, and ElseIf stops at the first equal string. A
            ' lookup therefore costs its position: the set for GetViewN takes N+1 comparisons, and
            ' an unmatched name takes all 727. As long as each full name appears only once, branch
            ' order does not change which view a set gets. A name listed twice would make its
            ' later branch unreachable.
            If (extentName = "CAREDataStoreContainer.tblFamily") Then
                ' This is the first CAREDataStoreContainer entry. Indices 0 through 233 all carry
                ' that prefix, and CAREEntities names start at GetView234. So every CAREEntities
                ' lookup first fails at least 234 comparisons against this block.
                view = GetView0()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyIncomeFeeHistory") Then
                ' Only this line links the key to the view number. The number itself says nothing
                ' about the set. Swapping two GetViewN calls would hand each set the other's view,
                ' because nothing here checks the returned view against the extent.
                view = GetView1()
            ElseIf (extentName = "CAREDataStoreContainer.tblIncomeCalculator") Then
                ' Equality, not a prefix test, is what allows tblFamily to come first.
                ' "CAREDataStoreContainer.tblFamilyIncomeFeeHistory" begins with
                ' "CAREDataStoreContainer.tblFamily" but is not equal to it, so it fails branch 0
                ' and stops at GetView1. tblIncomeCalculator fails both of those tests and is
                ' found on the third comparison.
                view = GetView2()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpBillingCategory") Then
                ' Found on the fourth comparison. The CAREEntities name BillingCategories is a
                ' different key at GetView239, so a lookup under that container passes this branch
                ' like any other unequal string.
                view = GetView3()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpDivision") Then
                view = GetView4()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpEthnicity") Then
                ' Cost grows by one comparison per branch here: tlkpDivision needs 5,
                ' tlkpEthnicity 6 and tlkpFamilyMember 7. Moving any set higher in the chain
                ' lowers the cost of its lookup but leaves its view unchanged.
                view = GetView5()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpFamilyMember") Then
                view = GetView6()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpGender") Then
                view = GetView7()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpIncomeSource") Then
                view = GetView8()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpNativeLanguage") Then
                view = GetView9()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpPayPeriod") Then
                view = GetView10()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpRelationship") Then
                view = GetView11()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpTerminationReason") Then
                ' View numbers in one container cannot be worked out from the other's. tblFamily
                ' is 0 and Families is 234, a gap of 234. tlkpTerminationReason is 12 and
                ' TerminationReasons is 248, a gap of 236, because the two FK_tblIncomeCalculator_
                ' branches sit in between on the CAREEntities side.
                view = GetView12()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyIncome") Then
                view = GetView13()
            ElseIf (extentName = "CAREDataStoreContainer.tsysFIPSCounty") Then
                ' Prefixes such as tbl, tlkp, tlnk and tsys are just part of the compared string.
                ' The chain gives none of them any special handling, so tsysFIPSCounty is looked
                ' up exactly like the tbl and tlkp sets around it.
                view = GetView14()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpGroup") Then
                view = GetView15()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpUser") Then
                ' No name under the CAREDataStoreContainer prefix starts with FK_ anywhere in the
                ' chain. The relationship keys listed after CAREEntities.Users,
                ' FK_tlkpUser_tlkpDivision and FK_tlkpUser_tlkpGroup, exist only under
                ' CAREEntities, so the same FK_ name under the other container would reach the
                ' Else and get Nothing.
                view = GetView16()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpObject") Then
                view = GetView17()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpObjectControl") Then
                ' tlkpObject is tested before tlkpObjectControl and tlkpObjectType, and
                ' whole-string equality stops the shorter name from catching the longer ones.
                ' Moving this branch above tlkpObject would cut its lookup from 19 comparisons to
                ' 18 and raise tlkpObject's from 18 to 19, with no change to either view.
                view = GetView18()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpObjectType") Then
                view = GetView19()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkSecurity") Then
                view = GetView20()
            ElseIf (extentName = "CAREDataStoreContainer.tblChild") Then
                ' tblChild is the 22nd comparison. CAREEntities.Children is GetView259 and takes
                ' 260 comparisons, because it must first fail against all 234
                ' CAREDataStoreContainer names at the top of the chain.
                view = GetView21()
            ElseIf (extentName = "CAREDataStoreContainer.tblProvider") Then
                view = GetView22()
            ElseIf (extentName = "CAREDataStoreContainer.tblSchedule") Then
                ' Several keys begin with tblSchedule: tblScheduleDetail at 61, tblScheduleFee at
                ' 152 and tblScheduleCompliance at 193. Only a name equal to the whole string
                ' "CAREDataStoreContainer.tblSchedule" returns GetView23. The longer ones pass
                ' this branch and continue down the chain.
                view = GetView23()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpRace") Then
                view = GetView24()
            ElseIf (extentName = "CAREDataStoreContainer.tblTimeSheetResult") Then
                ' This is the only branch for tblTimeSheetResult under CAREDataStoreContainer, and
                ' it costs 26 comparisons. The ten CAREEntities FK_tblTimeSheetResult_ keys cost
                ' 265 to 274 comparisons each, because they come after the whole first block.
                view = GetView25()
            ElseIf (extentName = "CAREDataStoreContainer.tblClassroom") Then
                view = GetView26()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpChildStatus") Then
                view = GetView27()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpEligibility") Then
                view = GetView28()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpNeedStatus") Then
                view = GetView29()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpProviderType") Then
                view = GetView30()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpSchoolTrack") Then
                view = GetView31()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpStatus") Then
                ' tlkpStatus is a key of its own. tlkpChildStatus (27), tlkpNeedStatus (29) and
                ' tlkpProviderStatus (66) all contain the word Status, but none of them can match
                ' this branch, because the test compares the complete string.
                view = GetView32()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkChildStatus") Then
                view = GetView33()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNeedStatus") Then
                view = GetView34()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyStatus") Then
                view = GetView35()
            ElseIf (extentName = "CAREDataStoreContainer.tblSchool") Then
                view = GetView36()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkChildSchool") Then
                view = GetView37()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyCommunication") Then
                ' Searching this chain for "Communication" finds only CAREDataStoreContainer keys
                ' such as this one and tlnkFamilyEmploymentCommunication at 78. The CAREEntities
                ' names listed at matching places use Contacts instead, for example FamilyContacts
                ' at GetView286, so a text search for one word will miss the other side.
                view = GetView38()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpCommunicationType") Then
                view = GetView39()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyCompliance") Then
                view = GetView40()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyComplianceTask") Then
                view = GetView41()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpComplianceTask") Then
                view = GetView42()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpSpecialist") Then
                view = GetView43()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilySpecialist") Then
                view = GetView44()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkSpecialistUser") Then
                view = GetView45()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyDocument") Then
                ' tblFamilyDocument (46) and tblProviderDocument (54) are separate keys eight
                ' branches apart. The CAREEntities keys FamilyDocuments and ProviderDocuments keep
                ' the same gap, at 294 and 302. That spacing comes only from branch order and is
                ' not checked anywhere.
                view = GetView46()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpDocumentCategory") Then
                view = GetView47()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyEmployment") Then
                view = GetView48()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilySchool") Then
                view = GetView49()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpIndustryType") Then
                ' Index 50 means 51 string comparisons for this set. Every lookup in the first
                ' CAREDataStoreContainer block costs between 1 and 234 comparisons. No
                ' CAREEntities lookup costs fewer than 235, whatever its name.
                view = GetView50()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilySocialWorker") Then
                view = GetView51()
            ElseIf (extentName = "CAREDataStoreContainer.tblProviderCompliance") Then
                view = GetView52()
            ElseIf (extentName = "CAREDataStoreContainer.tblProviderComplianceTask") Then
                view = GetView53()
            ElseIf (extentName = "CAREDataStoreContainer.tblProviderDocument") Then
                view = GetView54()
            ElseIf (extentName = "CAREDataStoreContainer.tblProviderGAIN") Then
                view = GetView55()
            ElseIf (extentName = "CAREDataStoreContainer.tblProviderGarnishment") Then
                view = GetView56()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpCareTime") Then
                ' tlkpCareTime, tlkpPaymentType and tlkpRateType (57 to 59) are each checked once
                ' here. CAREEntities keys that carry those words, such as
                ' FK_tblTimeSheetResult_tlkpCareTime at GetView269, are different strings under
                ' another container and never match these branches.
                view = GetView57()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpPaymentType") Then
                view = GetView58()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpRateType") Then
                view = GetView59()
            ElseIf (extentName = "CAREDataStoreContainer.tblProgram") Then
                view = GetView60()
            ElseIf (extentName = "CAREDataStoreContainer.tblScheduleDetail") Then
                view = GetView61()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyFeeResult") Then
                view = GetView62()
            ElseIf (extentName = "CAREDataStoreContainer.tblProviderPaymentQueue") Then
                ' A lookup for this set costs 64 comparisons.
                ' CAREEntities.FK_tblProviderPaymentQueue_tlkpUser_Locked, the last of the
                ' CAREEntities keys built on the same table name, costs 327.
                view = GetView63()
            ElseIf (extentName = "CAREDataStoreContainer.tblAttendance") Then
                view = GetView64()
            ElseIf (extentName = "CAREDataStoreContainer.tblAttendanceDetail") Then
                ' tblAttendanceDetail (65) and tblAttendanceHistoryDetail (178) share the words
                ' Attendance and Detail but are separate keys. If either set is renamed in the
                ' model, only its own branch has to be edited.
                view = GetView65()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpProviderStatus") Then
                view = GetView66()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkProviderStatus") Then
                view = GetView67()
            ElseIf (extentName = "CAREDataStoreContainer.tblChildAbsence") Then
                ' tblChildAbsence (68), CAREEntities.ChildAbsences (335), timpChildAbsence (609)
                ' and CAREEntities.ImportChildAbsences (610) are four separate keys with four
                ' views. A lookup for the last one costs 611 comparisons.
                view = GetView68()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpAbsenceType") Then
                view = GetView69()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpCertificateStatus") Then
                view = GetView70()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpProviderClassification") Then
                view = GetView71()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpRMRDescription") Then
                view = GetView72()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyEligibility") Then
                view = GetView73()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpEmployer") Then
                view = GetView74()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyEmploymentSchedule") Then
                ' tblFamilyEmploymentSchedule, its ScheduleDetail and its ScheduleDetailDay (75 to
                ' 77) form a run of ever longer names, each one the start of the next. The
                ' shortest is listed first, and that is harmless only because the test is
                ' whole-string equality rather than a prefix match.
                view = GetView75()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyEmploymentScheduleDetail") Then
                view = GetView76()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyEmploymentScheduleDetailDay") Then
                view = GetView77()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyEmploymentCommunication") Then
                view = GetView78()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNotes") Then
                view = GetView79()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilySchoolCommunication") Then
                view = GetView80()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilySchoolSchedule") Then
                ' tblFamilySchoolSchedule, ScheduleDetail and ScheduleDetailDay (81 to 83) follow
                ' the same pattern as the employment names at 75 to 77. The shared endings do not
                ' tie them together, and each of the six names has its own view.
                view = GetView81()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilySchoolScheduleDetail") Then
                view = GetView82()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilySchoolScheduleDetailDay") Then
                view = GetView83()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyReviewDate") Then
                view = GetView84()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkUserDivision") Then
                view = GetView85()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpProperty") Then
                view = GetView86()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkObjectControlProperty") Then
                view = GetView87()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA") Then
                ' tlnkFamilyNOA is the bare form. The seventeen tlnkFamilyNOA_ names from
                ' GetView89 to GetView105, and later names such as tlnkFamilyNOAChildProvider, all
                ' begin with this string. Each of them fails this branch as unequal before
                ' reaching its own.
                view = GetView88()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST106_Denied") Then
                ' From here to GetView105, the tlnkFamilyNOA_ names differ only in their trailing
                ' segments, for example _ST106_Denied and _ST106_InitialApproval. Each full string
                ' is its own key with its own view. A name that is close but not equal falls
                ' through to later branches and finally to Nothing.
                view = GetView89()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST106_InitialApproval") Then
                view = GetView90()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST109") Then
                ' An _ST109 entry appears only in this first group of CAREDataStoreContainer
                ' notice names. The group starting at GetView98 has no _ST109 branch, so a name of
                ' that shape with the second group's prefix would return Nothing.
                view = GetView91()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST110") Then
                view = GetView92()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST111") Then
                view = GetView93()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST112") Then
                view = GetView94()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST113") Then
                view = GetView95()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST114") Then
                view = GetView96()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST115") Then
                ' Last of the nine TALREVAN names in this group, 89 to 97. This lookup costs 98
                ' comparisons, while ELRATIA_ST115 at GetView105 costs 106.
                view = GetView97()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST106_Denied") Then
                ' The ELRATIA group repeats the two ST106 endings of the TALREVAN group, Denied
                ' and InitialApproval, as separate keys at 98 and 99. A name ending in one of them
                ' still has to match the group segment exactly.
                view = GetView98()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST106_InitialApproval") Then
                view = GetView99()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST110") Then
                ' This group covers ST110 to ST115 but has no ST109 branch. Only names that match
                ' a branch here character for character get a view.
                view = GetView100()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST111") Then
                view = GetView101()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST112") Then
                view = GetView102()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST113") Then
                view = GetView103()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST114") Then
                view = GetView104()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST115") Then
                view = GetView105()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOAChildProvider") Then
                view = GetView106()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOAChildSchedule") Then
                ' tlnkFamilyNOAChildSchedule at 107 has a tmp form, tmpFamilyNOAChildSchedule,
                ' much further down at GetView603. Each name has its own view, and neither lookup
                ' consults the other.
                view = GetView107()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOARequiredDocument") Then
                view = GetView108()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyST101") Then
                view = GetView109()
            ElseIf (extentName = "CAREDataStoreContainer.tmpFamilyEmploymentScheduleDetail") Then
                ' Names starting with tmp are dispatched exactly like the permanent sets beside
                ' them. For example, tmpScheduleDetail (GetView115) and tblScheduleDetail
                ' (GetView61) are different keys with separate views, and nothing here links one
                ' to the other.
                view = GetView110()
            ElseIf (extentName = "CAREDataStoreContainer.tmpFamilyEmploymentScheduleDetailDay") Then
                view = GetView111()
            ElseIf (extentName = "CAREDataStoreContainer.tmpFamilySchoolScheduleDetail") Then
                view = GetView112()
            ElseIf (extentName = "CAREDataStoreContainer.tmpFamilySchoolScheduleDetailDay") Then
                view = GetView113()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkScheduleDetailDay") Then
                ' tlnkScheduleDetailDay sits between the tmp entries. Its position only affects
                ' how many comparisons its lookup costs, not which view it receives.
                view = GetView114()
            ElseIf (extentName = "CAREDataStoreContainer.tmpScheduleDetail") Then
                view = GetView115()
            ElseIf (extentName = "CAREDataStoreContainer.tmpScheduleDetailDay") Then
                ' The CAREEntities name ScheduleDetailDaysTemp at GetView383 is a separate key
                ' from this one. If either set is renamed in the model, only the lookup whose
                ' string changed breaks, and that set alone falls through to Nothing.
                view = GetView116()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkChildNoCareReason") Then
                view = GetView117()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpNoCareReason") Then
                view = GetView118()
            ElseIf (extentName = "CAREDataStoreContainer.tblChildTransfer") Then
                view = GetView119()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkChildLOA") Then
                view = GetView120()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpImmunization") Then
                view = GetView121()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkChildImmunization") Then
                view = GetView122()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkChildSpecialNeed") Then
                view = GetView123()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpSpecialNeed") Then
                view = GetView124()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkProviderNonOperationalDays") Then
                ' The same trailing name gets a different view under each container and prefix.
                ' tlnkProviderNonOperationalDays here is GetView125,
                ' CAREEntities.ProviderNonOperationalDays is GetView392, and the timp and Import
                ' forms are GetView643 and GetView644.
                view = GetView125()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkChildProgram") Then
                view = GetView126()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpNOATemplate") Then
                ' tlkpNOATemplate (127) and tlkpProviderNOATemplate (575) are separate keys about
                ' 450 branches apart. The second lookup costs 576 comparisons, more than four
                ' times this one's 128.
                view = GetView127()
            ElseIf (extentName = "CAREDataStoreContainer.tblARLedger") Then
                view = GetView128()
            ElseIf (extentName = "CAREDataStoreContainer.tblCashReceiptResult") Then
                view = GetView129()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpPaymentMethod") Then
                view = GetView130()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpTransactionType") Then
                view = GetView131()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpUserPreference") Then
                view = GetView132()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpUserPreferenceCategory") Then
                view = GetView133()
            ElseIf (extentName = "CAREDataStoreContainer.tblAuditLog") Then
                ' tblAuditLog is followed by three tlkpAuditLog sets, Action, Category and Item,
                ' at 135 to 137. CAREEntities lists AuditLogEntries and the same three endings at
                ' 401 to 404 in the same relative order, but nothing here depends on that order.
                view = GetView134()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpAuditLogAction") Then
                view = GetView135()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpAuditLogCategory") Then
                view = GetView136()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpAuditLogItem") Then
                view = GetView137()
            ElseIf (extentName = "CAREDataStoreContainer.tblAPLedger") Then
                ' tblAPLedger (138) and tblARLedger (128) differ in one character but are whole
                ' keys with separate views. The archive names tarcAPLedger and tarcARLedger at 184
                ' and 185 are two more keys.
                view = GetView138()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyFeeQueue") Then
                view = GetView139()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkProviderLog") Then
                view = GetView140()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpProgramGroup") Then
                view = GetView141()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkProgramGroupProgram") Then
                view = GetView142()
            ElseIf (extentName = "CAREDataStoreContainer.tblTimeSheet") Then
                ' tblTimeSheet (143) sits far from tblTimeSheetResult (25). CAREEntities uses
                ' AttendanceSheet for this area, for example AttendanceSheets at GetView410. A
                ' search for TimeSheet therefore finds only CAREDataStoreContainer branches and
                ' the FK_tblTimeSheetResult_ keys.
                view = GetView143()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpTimeSheetStatus") Then
                view = GetView144()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpTimeSheetStatusGroup") Then
                view = GetView145()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkTimeSheetStatusGroupProgram") Then
                view = GetView146()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkTimeSheetTimeSheetStatus") Then
                view = GetView147()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpAccountCode") Then
                view = GetView148()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpAgeBracket") Then
                view = GetView149()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpCD9608Reason") Then
                view = GetView150()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpCertificateType") Then
                view = GetView151()
            ElseIf (extentName = "CAREDataStoreContainer.tblScheduleFee") Then
                view = GetView152()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpFixedFeeType") Then
                view = GetView153()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpFTCutoffProgram") Then
                ' tlkpFTCutoffProgram (154) and tlkpFTCutoff (559) are separate keys more than 400
                ' branches apart. The CAREEntities keys FullTimeCutoffsByProgram (421) and
                ' FullTimeCutoffs (560) are two more, each reached only by its exact string.
                view = GetView154()
            ElseIf (extentName = "CAREDataStoreContainer.tblOtherRateType") Then
                ' tblOtherRateType (155) and tlkpOtherRateType (571) differ only in their prefix,
                ' and each has its own view. The CAREEntities keys ScheduleOtherRates (422) and
                ' OtherRateDescriptions (572) are matched on their own wording.
                view = GetView155()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpNOACategory") Then
                view = GetView156()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpNOAFormat") Then
                ' tlkpNOACategory, tlkpNOAFormat and tlkpNOAType (156 to 158) all begin with
                ' tlkpNOA, as does tlkpNOATemplate at GetView127. Because each is compared whole,
                ' none of them can stand in for another.
                view = GetView157()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpNOAType") Then
                view = GetView158()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpProviderRequiredDocument") Then
                view = GetView159()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpRequiredDocument") Then
                view = GetView160()
            ElseIf (extentName = "CAREDataStoreContainer.tblRateBook") Then
                ' The three tblRateBook names at 161 to 163 grow by suffix.
                ' tlkpRateBookDetailDescription at 164 has a different prefix and is a fourth
                ' independent key.
                view = GetView161()
            ElseIf (extentName = "CAREDataStoreContainer.tblRateBookDetail") Then
                view = GetView162()
            ElseIf (extentName = "CAREDataStoreContainer.tblRateBookDetailRate") Then
                view = GetView163()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpRateBookDetailDescription") Then
                view = GetView164()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpRegionalMarketRate") Then
                view = GetView165()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpRMRMultiplier") Then
                view = GetView166()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpSchoolDistrict") Then
                view = GetView167()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpSchoolDistrictVacation") Then
                view = GetView168()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpSchoolTrackVacation") Then
                view = GetView169()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpTemplateSchoolTrack") Then
                view = GetView170()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpTemplateSchoolTrackVacation") Then
                ' On the CAREEntities side the word order is reversed, as in SchoolTrackTemplates
                ' (437) and SchoolTrackVacationTemplates (438). Keys are compared whole, so
                ' nothing here relies on word order being the same in both containers.
                view = GetView171()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpParticipantOtherDocuments_ST110A") Then
                view = GetView172()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpProviderOtherDocuments_ST110A") Then
                view = GetView173()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpTrustlineResults") Then
                view = GetView174()
            ElseIf (extentName = "CAREDataStoreContainer.tcertCertificate") Then
                ' tcert is one more prefix the chain treats as plain text. tcertCertificate (175)
                ' and tcertCertificateImage (228) are separate keys 53 branches apart.
                view = GetView175()
            ElseIf (extentName = "CAREDataStoreContainer.tcertSchedule") Then
                view = GetView176()
            ElseIf (extentName = "CAREDataStoreContainer.tblAttendanceHistory") Then
                view = GetView177()
            ElseIf (extentName = "CAREDataStoreContainer.tblAttendanceHistoryDetail") Then
                view = GetView178()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyFeeAdjustmentResult") Then
                view = GetView179()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkChildRace") Then
                view = GetView180()
            ElseIf (extentName = "CAREDataStoreContainer.tblClassroomLog") Then
                ' tblClassroomLog (181) and tblClassroomTeacher (182) extend tblClassroom at
                ' GetView26. The CAREEntities keys use other endings, ClassroomLogNotes and
                ' ClassroomTeachers at 448 and 449, so the two sides share no exact string here.
                view = GetView181()
            ElseIf (extentName = "CAREDataStoreContainer.tblClassroomTeacher") Then
                view = GetView182()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkProviderProgram") Then
                view = GetView183()
            ElseIf (extentName = "CAREDataStoreContainer.tarcAPLedger") Then
                view = GetView184()
            ElseIf (extentName = "CAREDataStoreContainer.tarcARLedger") Then
                view = GetView185()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyReminder") Then
                view = GetView186()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpAccreditation") Then
                view = GetView187()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpQRISParticipation") Then
                view = GetView188()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkProviderRequestDocumentation") Then
                view = GetView189()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkProviderRequestDocumentationDetail") Then
                view = GetView190()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpRemittanceDelivery") Then
                view = GetView191()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkProviderNOARequiredDocument") Then
                view = GetView192()
            ElseIf (extentName = "CAREDataStoreContainer.tblScheduleCompliance") Then
                view = GetView193()
            ElseIf (extentName = "CAREDataStoreContainer.tblScheduleComplianceTask") Then
                view = GetView194()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOAParticipantOtherDocuments_ST110A") Then
                ' This key and tlkpParticipantOtherDocuments_ST110A at GetView172 share an ending
                ' but differ in prefix, so they get different views, 195 and 172.
                view = GetView195()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOAProviderOtherDocuments_ST110A") Then
                view = GetView196()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkProviderReminder") Then
                view = GetView197()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_DALLAFEN_Default_ST111") Then
                ' The _Default_ notice names are listed here as ST111, ST113, ST114, ST110, ST115,
                ' not in numeric order. The ST112 pair only appears at GetView669 and GetView670.
                ' Because every name is distinct, this order affects only how many comparisons
                ' each lookup costs.
                view = GetView198()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_DALLAFEN_Default_ST113") Then
                view = GetView199()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_DALLAFEN_Default_ST114") Then
                view = GetView200()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_DALLAFEN_Default_ST110") Then
                view = GetView201()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_DALLAFEN_Default_ST115") Then
                view = GetView202()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyPaymentPlan") Then
                view = GetView203()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpPhoneCarrier") Then
                view = GetView204()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpFamilyNoteType") Then
                view = GetView205()
            ElseIf (extentName = "CAREDataStoreContainer.tblFixedPayment") Then
                view = GetView206()
            ElseIf (extentName = "CAREDataStoreContainer.tblFixedPaymentResult") Then
                view = GetView207()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkProviderPaymentAlert") Then
                view = GetView208()
            ElseIf (extentName = "CAREDataStoreContainer.tATSFamilyLogin") Then
                ' tATS is read as ordinary text at the start of the set name, like tbl or tlkp.
                ' The CAREEntities keys FamilyATSLogins and ProviderATSLogins at 476 and 477 are
                ' separate entries.
                view = GetView209()
            ElseIf (extentName = "CAREDataStoreContainer.tATSProviderLogin") Then
                view = GetView210()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyDivisionHistory") Then
                view = GetView211()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyIncomeCalculation") Then
                ' tlnkFamilyIncomeCalculation (212) and tsysIncomeCalculationMethod (691) share
                ' the words IncomeCalculation but differ in prefix and ending. Their lookups cost
                ' 213 and 692 comparisons.
                view = GetView212()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyIncomeCalculationDetail") Then
                view = GetView213()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilySecurity") Then
                ' tlnkFamilySecurity and tlnkProviderSecurity (214, 215) sit well apart from
                ' tlnkSecurity at GetView20. Whole-name equality alone decides which of the three
                ' views a set gets.
                view = GetView214()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkProviderSecurity") Then
                view = GetView215()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpproviderNoteType") Then
                ' Written here with a lower-case p after the prefix, unlike the neighbouring
                ' names. The string must stay identical to the set name in the model, or the
                ' lookup falls through to Nothing.
                view = GetView216()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkproviderCommunication") Then
                ' Also has a lower-case p after the prefix. This entry and tlkpproviderNoteType
                ' above it are kept exactly as the model names them.
                view = GetView217()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkChildEmergencyContact") Then
                view = GetView218()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_VALSATRO_ST106_Denied") Then
                ' This is the only VALSATRO name in the first CAREDataStoreContainer block. The
                ' other VALSATRO keys, ST106, ST112 and ST106_Termination, come only after
                ' GetView700, and each ending, with or without _Denied or _Termination, is a
                ' separate key.
                view = GetView219()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyServiceNeed") Then
                view = GetView220()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyServiceNeedSchedule") Then
                view = GetView221()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyPaymentPlanQueue") Then
                view = GetView222()
            ElseIf (extentName = "CAREDataStoreContainer.tblSchedulePaymentNote") Then
                view = GetView223()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyServiceNeedScheduleDetail") Then
                ' The ServiceNeed names are not contiguous. tblFamilyServiceNeed and its Schedule
                ' are at 220 and 221, two other sets follow, and the ScheduleDetail comes at 224.
                ' Their positions affect only lookup cost.
                view = GetView224()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyServiceNeedContacts") Then
                view = GetView225()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpProviderNonOperationalDayType") Then
                view = GetView226()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOAImage") Then
                view = GetView227()
            ElseIf (extentName = "CAREDataStoreContainer.tcertCertificateImage") Then
                view = GetView228()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpSchoolHours") Then
                view = GetView229()
            ElseIf (extentName = "CAREDataStoreContainer.tblProviderPaymentWaivedDelinquentFee") Then
                view = GetView230()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyFeeProjectionResult") Then
                view = GetView231()
            ElseIf (extentName = "CAREDataStoreContainer.tblFENVARIO8501Queue") Then
                ' This name and CAREEntities.FENVARIO8501Queue at GetView499 differ only by the
                ' container and the tbl prefix. Those two differences are enough to make them
                ' separate keys.
                view = GetView232()
            ElseIf (extentName = "CAREDataStoreContainer.tblProviderDirectDepositNotification") Then
                ' Last entry of the first CAREDataStoreContainer block. More
                ' CAREDataStoreContainer names come back from GetView501 on, so one container's
                ' view numbers do not form a single contiguous range.
                view = GetView233()
            ElseIf (extentName = "CAREEntities.Families") Then
                ' First CAREEntities entry, and the worked example from the key line:
                ' "CAREEntities.Families" is the 235th comparison and returns GetView234.
                view = GetView234()
            ElseIf (extentName = "CAREEntities.FamilyIncomeFeeHistories") Then
                view = GetView235()
            ElseIf (extentName = "CAREEntities.IncomeCalculators") Then
                view = GetView236()
            ElseIf (extentName = "CAREEntities.FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory") Then
                ' Names starting with FK_ are in the CAREEntities container. AssociationSet also
                ' derives from EntitySetBase, so relationship sets reach this method the same way
                ' entity sets do and need their own branches. This entry and the one after it
                ' share the tblIncomeCalculator prefix but get separate views, 237 and 238.
                view = GetView237()
            ElseIf (extentName = "CAREEntities.FK_tblIncomeCalculator_tlkpPayPeriod") Then
                view = GetView238()
            ElseIf (extentName = "CAREEntities.BillingCategories") Then
                view = GetView239()
            ElseIf (extentName = "CAREEntities.Divisions") Then
                view = GetView240()
            ElseIf (extentName = "CAREEntities.Ethnicities") Then
                view = GetView241()
            ElseIf (extentName = "CAREEntities.FamilyMembers") Then
                view = GetView242()
            ElseIf (extentName = "CAREEntities.Genders") Then
                view = GetView243()
            ElseIf (extentName = "CAREEntities.IncomeSources") Then
                view = GetView244()
            ElseIf (extentName = "CAREEntities.NativeLanguages") Then
                view = GetView245()
            ElseIf (extentName = "CAREEntities.PayPeriods") Then
                view = GetView246()
            ElseIf (extentName = "CAREEntities.Relationships") Then
                view = GetView247()
            ElseIf (extentName = "CAREEntities.TerminationReasons") Then
                view = GetView248()
            ElseIf (extentName = "CAREEntities.FamilyIncomes") Then
                view = GetView249()
            ElseIf (extentName = "CAREEntities.Counties") Then
                ' Counties here and CAREDataStoreContainer.tsysFIPSCounty at GetView14 have
                ' different text after the container name. Nothing in this method relates them,
                ' and each is found only by its own string.
                view = GetView250()
            ElseIf (extentName = "CAREEntities.Groups") Then
                view = GetView251()
            ElseIf (extentName = "CAREEntities.Users") Then
                ' CAREEntities.Users and CAREEntities.aspnetUsers (GetView505) are separate keys
                ' in the same container. The first costs 253 comparisons and the second 506.
                view = GetView252()
            ElseIf (extentName = "CAREEntities.FK_tlkpUser_tlkpDivision") Then
                ' The two FK_tlkpUser_ entries differ only in their last segment. Each must keep
                ' its own view number, since a relationship set with no branch here returns
                ' Nothing.
                view = GetView253()
            ElseIf (extentName = "CAREEntities.FK_tlkpUser_tlkpGroup") Then
                view = GetView254()
            ElseIf (extentName = "CAREEntities.Objects") Then
                view = GetView255()
            ElseIf (extentName = "CAREEntities.ObjectControls") Then
                view = GetView256()
            ElseIf (extentName = "CAREEntities.ObjectTypes") Then
                view = GetView257()
            ElseIf (extentName = "CAREEntities.SecurityRights") Then
                view = GetView258()
            ElseIf (extentName = "CAREEntities.Children") Then
                view = GetView259()
            ElseIf (extentName = "CAREEntities.Providers") Then
                ' The distance from CAREDataStoreContainer.tblProvider (GetView22) to this key is
                ' 238, while from tblFamily to Families it is 234. The four FK_ branches listed so
                ' far under CAREEntities, at 237, 238, 253 and 254, make up the difference of
                ' four.
                view = GetView260()
            ElseIf (extentName = "CAREEntities.Schedules") Then
                view = GetView261()
            ElseIf (extentName = "CAREEntities.Races") Then
                view = GetView262()
            ElseIf (extentName = "CAREEntities.ProviderPaymentEntries") Then
                view = GetView263()
            ElseIf (extentName = "CAREEntities.FK_tblTimeSheetResult_tblChild") Then
                ' All ten FK_tblTimeSheetResult_ names (GetView264 to GetView273) need separate
                ' branches. A shared prefix does not make them interchangeable. If one were
                ' dropped, only that relationship set would return Nothing and the others would be
                ' unaffected.
                view = GetView264()
            ElseIf (extentName = "CAREEntities.FK_tblTimeSheetResult_tblFamily") Then
                view = GetView265()
            ElseIf (extentName = "CAREEntities.FK_tblTimeSheetResult_tblProvider") Then
                view = GetView266()
            ElseIf (extentName = "CAREEntities.FK_tblTimeSheetResult_tblSchedule") Then
                view = GetView267()
            ElseIf (extentName = "CAREEntities.FK_tblTimeSheetResult_tlkpUser") Then
                view = GetView268()
            ElseIf (extentName = "CAREEntities.FK_tblTimeSheetResult_tlkpCareTime") Then
                view = GetView269()
            ElseIf (extentName = "CAREEntities.FK_tblTimeSheetResult_tlkpPaymentType") Then
                view = GetView270()
            ElseIf (extentName = "CAREEntities.FK_tblTimeSheetResult_tlkpRateType") Then
                view = GetView271()
            ElseIf (extentName = "CAREEntities.FK_tblTimeSheetResult_tblProgram") Then
                view = GetView272()
            ElseIf (extentName = "CAREEntities.FK_tblTimeSheetResult_tblScheduleDetail") Then
                ' This is the tenth FK_tblTimeSheetResult_ key. Its 274 comparisons make it the
                ' costliest of that group, and the Classrooms set after it takes 275.
                view = GetView273()
            ElseIf (extentName = "CAREEntities.Classrooms") Then
                view = GetView274()
            ElseIf (extentName = "CAREEntities.ChildStatuses") Then
                view = GetView275()
            ElseIf (extentName = "CAREEntities.Eligibilities") Then
                view = GetView276()
            ElseIf (extentName = "CAREEntities.NeedStatuses") Then
                view = GetView277()
            ElseIf (extentName = "CAREEntities.ProviderTypes") Then
                view = GetView278()
            ElseIf (extentName = "CAREEntities.SchoolTracks") Then
                view = GetView279()
            ElseIf (extentName = "CAREEntities.FamilyStatuses") Then
                view = GetView280()
            ElseIf (extentName = "CAREEntities.ChildStatusEntries") Then
                view = GetView281()
            ElseIf (extentName = "CAREEntities.FamilyNeedStatuses") Then
                view = GetView282()
            ElseIf (extentName = "CAREEntities.FamilyStatusEntries") Then
                ' FamilyStatuses (280) and FamilyStatusEntries (283) differ only after the shared
                ' word FamilyStatus. Neither can match the other's branch, and FamilyNeedStatuses,
                ' listed between them, is a third separate key.
                view = GetView283()
            ElseIf (extentName = "CAREEntities.Schools") Then
                view = GetView284()
            ElseIf (extentName = "CAREEntities.ChildSchools") Then
                view = GetView285()
            ElseIf (extentName = "CAREEntities.FamilyContacts") Then
                view = GetView286()
            ElseIf (extentName = "CAREEntities.ContactTypes") Then
                view = GetView287()
            ElseIf (extentName = "CAREEntities.FamilyCompliances") Then
                view = GetView288()
            ElseIf (extentName = "CAREEntities.FamilyComplianceTasks") Then
                view = GetView289()
            ElseIf (extentName = "CAREEntities.ComplianceTasks") Then
                view = GetView290()
            ElseIf (extentName = "CAREEntities.Specialists") Then
                view = GetView291()
            ElseIf (extentName = "CAREEntities.FamilySpecialists") Then
                view = GetView292()
            ElseIf (extentName = "CAREEntities.SpecialistUsers") Then
                view = GetView293()
            ElseIf (extentName = "CAREEntities.FamilyDocuments") Then
                view = GetView294()
            ElseIf (extentName = "CAREEntities.DocumentCategories") Then
                view = GetView295()
            ElseIf (extentName = "CAREEntities.FamilyEmployments") Then
                view = GetView296()
            ElseIf (extentName = "CAREEntities.FamilySchools") Then
                view = GetView297()
            ElseIf (extentName = "CAREEntities.IndustryTypes") Then
                view = GetView298()
            ElseIf (extentName = "CAREEntities.FamilySocialWorkers") Then
                view = GetView299()
            ElseIf (extentName = "CAREEntities.ProviderCompliances") Then
                view = GetView300()
            ElseIf (extentName = "CAREEntities.ProviderComplianceTasks") Then
                view = GetView301()
            ElseIf (extentName = "CAREEntities.ProviderDocuments") Then
                view = GetView302()
            ElseIf (extentName = "CAREEntities.ProviderGAINs") Then
                view = GetView303()
            ElseIf (extentName = "CAREEntities.ProviderGarnishments") Then
                view = GetView304()
            ElseIf (extentName = "CAREEntities.CareTimes") Then
                view = GetView305()
            ElseIf (extentName = "CAREEntities.PaymentTypes") Then
                view = GetView306()
            ElseIf (extentName = "CAREEntities.RateTypes") Then
                view = GetView307()
            ElseIf (extentName = "CAREEntities.Programs") Then
                view = GetView308()
            ElseIf (extentName = "CAREEntities.ScheduleDetails") Then
                view = GetView309()
            ElseIf (extentName = "CAREEntities.FK_tblScheduleDetail_tblProgram") Then
                ' The four FK_tblScheduleDetail_ names follow the ScheduleDetails set directly.
                ' They are still matched independently of it: finding ScheduleDetails says nothing
                ' about its relationship sets.
                view = GetView310()
            ElseIf (extentName = "CAREEntities.FK_tblScheduleDetail_tblSchedule") Then
                view = GetView311()
            ElseIf (extentName = "CAREEntities.FK_tblScheduleDetail_tlkpPaymentType") Then
                view = GetView312()
            ElseIf (extentName = "CAREEntities.FK_tblScheduleDetail_tlkpRateType") Then
                view = GetView313()
            ElseIf (extentName = "CAREEntities.FamilyFeeEntries") Then
                ' FamilyFeeEntries (314) is one of several CAREEntities keys beginning with
                ' FamilyFee, including FamilyFeeHistoryItems (395) and FamilyFeeQueueItems (406).
                ' Only the full string chooses among them.
                view = GetView314()
            ElseIf (extentName = "CAREEntities.ProviderPaymentQueueItems") Then
                view = GetView315()
            ElseIf (extentName = "CAREEntities.FK_tblProviderPaymentQueue_tblChild") Then
                ' The eleven FK_tblProviderPaymentQueue_ names run from GetView316 to GetView326.
                ' Each is a complete key on its own, and none of them depends on the
                ' ProviderPaymentQueueItems branch just above.
                view = GetView316()
            ElseIf (extentName = "CAREEntities.FK_tblProviderPaymentQueue_tblFamily") Then
                view = GetView317()
            ElseIf (extentName = "CAREEntities.FK_tblProviderPaymentQueue_tblProgram") Then
                view = GetView318()
            ElseIf (extentName = "CAREEntities.FK_tblProviderPaymentQueue_tblProvider") Then
                view = GetView319()
            ElseIf (extentName = "CAREEntities.FK_tblProviderPaymentQueue_tblSchedule") Then
                view = GetView320()
            ElseIf (extentName = "CAREEntities.FK_tblProviderPaymentQueue_tblScheduleDetail") Then
                view = GetView321()
            ElseIf (extentName = "CAREEntities.FK_tblProviderPaymentQueue_tlkpCareTime") Then
                ' This key and FK_tblTimeSheetResult_tlkpCareTime at GetView269 end the same way.
                ' The middle segment alone is what separates view 322 from view 269.
                view = GetView322()
            ElseIf (extentName = "CAREEntities.FK_tblProviderPaymentQueue_tlkpPaymentType") Then
                view = GetView323()
            ElseIf (extentName = "CAREEntities.FK_tblProviderPaymentQueue_tlkpRateType") Then
                view = GetView324()
            ElseIf (extentName = "CAREEntities.FK_tblProviderPaymentQueue_tlkpUser") Then
                view = GetView325()
            ElseIf (extentName = "CAREEntities.FK_tblProviderPaymentQueue_tlkpUser_Locked") Then
                ' This name differs from the previous one only by the trailing _Locked. GetView325
                ' and GetView326 must stay attached to their own strings. A full-string comparison
                ' is what keeps the shorter name from matching the longer one.
                view = GetView326()
            ElseIf (extentName = "CAREEntities.AttendanceEntries") Then
                view = GetView327()
            ElseIf (extentName = "CAREEntities.FK_tblAttendance_tblChild") Then
                ' The FK_tblAttendance_ names (GetView328 to GetView331) sit after
                ' AttendanceEntries. The AttendanceEntryDetails set after them has no FK_ branches
                ' in this chain.
                view = GetView328()
            ElseIf (extentName = "CAREEntities.FK_tblAttendance_tblProvider") Then
                view = GetView329()
            ElseIf (extentName = "CAREEntities.FK_tblAttendance_tlkpCareTime") Then
                view = GetView330()
            ElseIf (extentName = "CAREEntities.FK_tblAttendance_tlkpPaymentType") Then
                view = GetView331()
            ElseIf (extentName = "CAREEntities.AttendanceEntryDetails") Then
                view = GetView332()
            ElseIf (extentName = "CAREEntities.ProviderStatuses") Then
                view = GetView333()
            ElseIf (extentName = "CAREEntities.ProviderStatusEntries") Then
                view = GetView334()
            ElseIf (extentName = "CAREEntities.ChildAbsences") Then
                view = GetView335()
            ElseIf (extentName = "CAREEntities.AbsenceTypes") Then
                view = GetView336()
            ElseIf (extentName = "CAREEntities.ScheduleStatuses") Then
                ' ScheduleStatuses appears only under CAREEntities in this chain. No
                ' CAREDataStoreContainer name contains ScheduleStatus, so there is no key on the
                ' other side for it.
                view = GetView337()
            ElseIf (extentName = "CAREEntities.ProviderClassifications") Then
                view = GetView338()
            ElseIf (extentName = "CAREEntities.RMRDescriptions") Then
                view = GetView339()
            ElseIf (extentName = "CAREEntities.FamilyEligibilities") Then
                view = GetView340()
            ElseIf (extentName = "CAREEntities.Employers") Then
                view = GetView341()
            ElseIf (extentName = "CAREEntities.FamilyEmploymentSchedules") Then
                view = GetView342()
            ElseIf (extentName = "CAREEntities.FamilyEmploymentScheduleDetails") Then
                view = GetView343()
            ElseIf (extentName = "CAREEntities.FamilyEmploymentScheduleDetailDays") Then
                view = GetView344()
            ElseIf (extentName = "CAREEntities.FamilyEmploymentContacts") Then
                view = GetView345()
            ElseIf (extentName = "CAREEntities.FamilyCaseNotes") Then
                ' FamilyCaseNotes costs 347 comparisons. The word Notes also ends
                ' ImportFamilyNotes at GetView634, a different key whose lookup passes this branch
                ' without matching.
                view = GetView346()
            ElseIf (extentName = "CAREEntities.FamilySchoolContacts") Then
                view = GetView347()
            ElseIf (extentName = "CAREEntities.FamilySchoolSchedules") Then
                view = GetView348()
            ElseIf (extentName = "CAREEntities.FamilySchoolScheduleDetails") Then
                view = GetView349()
            ElseIf (extentName = "CAREEntities.FamilySchoolScheduleDetailDays") Then
                view = GetView350()
            ElseIf (extentName = "CAREEntities.FamilyReviewDates") Then
                view = GetView351()
            ElseIf (extentName = "CAREEntities.UserDivisions") Then
                view = GetView352()
            ElseIf (extentName = "CAREEntities.Properties") Then
                ' Properties (353) and ObjectControlProperties (354) share an ending. Full-string
                ' equality keeps the shorter key from matching the longer name.
                view = GetView353()
            ElseIf (extentName = "CAREEntities.ObjectControlProperties") Then
                view = GetView354()
            ElseIf (extentName = "CAREEntities.FamilyNOAs") Then
                ' Start of the CAREEntities notice sets. Several of the names below do not share
                ' wording with the CAREDataStoreContainer notice names, so the two sides cannot be
                ' lined up by text.
                view = GetView355()
            ElseIf (extentName = "CAREEntities.FamilyNOA_TALREVAN_ST106_Denied") Then
                ' CAREEntities drops the tlnk prefix in these notice names.
                ' CAREEntities.FamilyNOA_TALREVAN_ST106_Denied (356) and
                ' CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST106_Denied (89) differ in both
                ' container and prefix.
                view = GetView356()
            ElseIf (extentName = "CAREEntities.FamilyNOA_TALREVAN_ST106_InitialApproval") Then
                view = GetView357()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST109") Then
                ' From GetView358, the CAREEntities notice names have an extra segment that the
                ' CAREDataStoreContainer names for GetView91 onward lack. Matching either side
                ' depends only on its own exact string.
                view = GetView358()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST110") Then
                view = GetView359()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST111") Then
                view = GetView360()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST112") Then
                view = GetView361()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST113") Then
                view = GetView362()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST114") Then
                view = GetView363()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST115") Then
                ' ST115 closes this TALREVAN run, and its lookup costs 365 comparisons. The
                ' CAREDataStoreContainer key tlnkFamilyNOA_TALREVAN_ST115 at GetView97 has no
                ' DALLAFEN segment and is a different string.
                view = GetView364()
            ElseIf (extentName = "CAREEntities.FamilyNOA_ELRATIA_ST106_Denied") Then
                view = GetView365()
            ElseIf (extentName = "CAREEntities.FamilyNOA_ELRATIA_ST106_InitialApproval") Then
                view = GetView366()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_ELRATIA_ST110") Then
                ' Like the CAREDataStoreContainer group at GetView100 to GetView105, this
                ' CAREEntities group runs from ST110 to ST115 with no ST109 entry.
                view = GetView367()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_ELRATIA_ST111") Then
                view = GetView368()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_ELRATIA_ST112") Then
                view = GetView369()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_ELRATIA_ST113") Then
                view = GetView370()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_ELRATIA_ST114") Then
                view = GetView371()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_ELRATIA_ST115") Then
                view = GetView372()
            ElseIf (extentName = "CAREEntities.tlnkFamilyNOAChildProviders") Then
                ' This CAREEntities name keeps the tlnk prefix. It differs from
                ' CAREDataStoreContainer.tlnkFamilyNOAChildProvider only by the container and a
                ' trailing s, and both differences are part of the key.
                view = GetView373()
            ElseIf (extentName = "CAREEntities.tlnkFamilyNOAChildSchedules") Then
                view = GetView374()
            ElseIf (extentName = "CAREEntities.tlnkFamilyNOARequiredDocuments") Then
                view = GetView375()
            ElseIf (extentName = "CAREEntities.FamilyCalWorksHistory_Details") Then
                ' FamilyCalWorksHistory_Details appears once. No CAREDataStoreContainer name in
                ' the chain contains CalWorksHistory, so this CAREEntities key has no partner
                ' string on the other side.
                view = GetView376()
            ElseIf (extentName = "CAREEntities.FamilyEmploymentScheduleDetailsTemp") Then
                ' On this side the temporary sets are marked by a Temp suffix, where the
                ' CAREDataStoreContainer names use a tmp prefix. Neither marker changes how the
                ' chain handles them.
                view = GetView377()
            ElseIf (extentName = "CAREEntities.FamilyEmploymentScheduleDetailDaysTemp") Then
                view = GetView378()
            ElseIf (extentName = "CAREEntities.FamilySchoolScheduleDetailsTemp") Then
                view = GetView379()
            ElseIf (extentName = "CAREEntities.FamilySchoolScheduleDetailDaysTemp") Then
                view = GetView380()
            ElseIf (extentName = "CAREEntities.ScheduleDetailDays") Then
                ' ScheduleDetailDays has no Temp suffix and sits between the Temp entries. Its
                ' view, GetView381, is separate from ScheduleDetailDaysTemp at GetView383.
                view = GetView381()
            ElseIf (extentName = "CAREEntities.ScheduleDetailsTemp") Then
                view = GetView382()
            ElseIf (extentName = "CAREEntities.ScheduleDetailDaysTemp") Then
                view = GetView383()
            ElseIf (extentName = "CAREEntities.ChildNoCareReasons") Then
                view = GetView384()
            ElseIf (extentName = "CAREEntities.NoCareReasons") Then
                view = GetView385()
            ElseIf (extentName = "CAREEntities.ChildTransfers") Then
                view = GetView386()
            ElseIf (extentName = "CAREEntities.ChildLOAs") Then
                ' ChildLOAs (387) and ImportChildLOAs (612) differ only by the Import prefix, and
                ' each returns its own view. The same holds for ChildRaces and ImportChildRaces
                ' (447, 616), ChildSchools and ImportChildSchools (285, 618), and
                ' ChildSpecialNeeds and ImportChildSpecialNeeds (390, 620).
                view = GetView387()
            ElseIf (extentName = "CAREEntities.Immunizations") Then
                view = GetView388()
            ElseIf (extentName = "CAREEntities.ChildImmunizations") Then
                view = GetView389()
            ElseIf (extentName = "CAREEntities.ChildSpecialNeeds") Then
                view = GetView390()
            ElseIf (extentName = "CAREEntities.SpecialNeeds") Then
                view = GetView391()
            ElseIf (extentName = "CAREEntities.ProviderNonOperationalDays") Then
                view = GetView392()
            ElseIf (extentName = "CAREEntities.ChildPrograms") Then
                view = GetView393()
            ElseIf (extentName = "CAREEntities.FamilyNOATemplates") Then
                ' FamilyNOATemplates is GetView394. ProviderNOATemplates is a different key, much
                ' later at GetView576, with the CAREDataStoreContainer set tlkpProviderNOATemplate
                ' just before it.
                view = GetView394()
            ElseIf (extentName = "CAREEntities.FamilyFeeHistoryItems") Then
                view = GetView395()
            ElseIf (extentName = "CAREEntities.CashReceiptEntries") Then
                view = GetView396()
            ElseIf (extentName = "CAREEntities.PaymentMethods") Then
                view = GetView397()
            ElseIf (extentName = "CAREEntities.TransactionTypes") Then
                view = GetView398()
            ElseIf (extentName = "CAREEntities.UserPreferences") Then
                view = GetView399()
            ElseIf (extentName = "CAREEntities.UserPreferenceCategories") Then
                view = GetView400()
            ElseIf (extentName = "CAREEntities.AuditLogEntries") Then
                view = GetView401()
            ElseIf (extentName = "CAREEntities.AuditLogActions") Then
                view = GetView402()
            ElseIf (extentName = "CAREEntities.AuditLogCategories") Then
                view = GetView403()
            ElseIf (extentName = "CAREEntities.AuditLogItems") Then
                view = GetView404()
            ElseIf (extentName = "CAREEntities.ProviderPaymentHistoryItems") Then
                ' ProviderPaymentHistoryItems (405) and ProviderPaymentHistoryArchiveItems (451)
                ' differ by the word Archive in the middle. Neither is the start of the other, and
                ' each has its own view.
                view = GetView405()
            ElseIf (extentName = "CAREEntities.FamilyFeeQueueItems") Then
                view = GetView406()
            ElseIf (extentName = "CAREEntities.ProviderLogs") Then
                view = GetView407()
            ElseIf (extentName = "CAREEntities.ProgramGroups") Then
                ' ProgramGroups (408) and ProgramGroupPrograms (409) follow the order of
                ' tlkpProgramGroup and tlnkProgramGroupProgram at 141 and 142. The distance of 267
                ' between the two pairs comes from branch order, not from any rule in this method.
                view = GetView408()
            ElseIf (extentName = "CAREEntities.ProgramGroupPrograms") Then
                view = GetView409()
            ElseIf (extentName = "CAREEntities.AttendanceSheets") Then
                view = GetView410()
            ElseIf (extentName = "CAREEntities.AttendanceSheetStatuses") Then
                view = GetView411()
            ElseIf (extentName = "CAREEntities.AttendanceSheetStatusGroups") Then
                view = GetView412()
            ElseIf (extentName = "CAREEntities.AttendanceSheetStatusGroupPrograms") Then
                view = GetView413()
            ElseIf (extentName = "CAREEntities.AttendanceSheetStatusEntries") Then
                view = GetView414()
            ElseIf (extentName = "CAREEntities.AccountCodes") Then
                view = GetView415()
            ElseIf (extentName = "CAREEntities.AgeBrackets") Then
                view = GetView416()
            ElseIf (extentName = "CAREEntities.CD9608Reasons") Then
                view = GetView417()
            ElseIf (extentName = "CAREEntities.CertificateReportTypes") Then
                view = GetView418()
            ElseIf (extentName = "CAREEntities.ScheduleFixedFees") Then
                ' ScheduleFixedFees (419) and ImportScheduleFixedFees (648) differ only by the
                ' Import prefix. The import lookup costs 649 comparisons, against 420 here.
                view = GetView419()
            ElseIf (extentName = "CAREEntities.FixedFeeTypes") Then
                view = GetView420()
            ElseIf (extentName = "CAREEntities.FullTimeCutoffsByProgram") Then
                view = GetView421()
            ElseIf (extentName = "CAREEntities.ScheduleOtherRates") Then
                view = GetView422()
            ElseIf (extentName = "CAREEntities.FamilyNOACategories") Then
                view = GetView423()
            ElseIf (extentName = "CAREEntities.FamilyNOAFormatItems") Then
                view = GetView424()
            ElseIf (extentName = "CAREEntities.FamilyNOATypes") Then
                view = GetView425()
            ElseIf (extentName = "CAREEntities.ProviderRequiredDocuments") Then
                view = GetView426()
            ElseIf (extentName = "CAREEntities.FamilyRequiredDocuments") Then
                ' FamilyRequiredDocuments (427) and ProviderRequiredDocuments (426) are adjacent.
                ' Swapping them would change each lookup by one comparison and nothing else.
                view = GetView427()
            ElseIf (extentName = "CAREEntities.RateBooks") Then
                view = GetView428()
            ElseIf (extentName = "CAREEntities.RateBookDetails") Then
                view = GetView429()
            ElseIf (extentName = "CAREEntities.RateBookDetailRates") Then
                view = GetView430()
            ElseIf (extentName = "CAREEntities.RateBookDetailDescriptions") Then
                view = GetView431()
            ElseIf (extentName = "CAREEntities.RegionalMarketRates") Then
                view = GetView432()
            ElseIf (extentName = "CAREEntities.RMRMultipliers") Then
                view = GetView433()
            ElseIf (extentName = "CAREEntities.SchoolDistricts") Then
                view = GetView434()
            ElseIf (extentName = "CAREEntities.SchoolDistrictVacations") Then
                view = GetView435()
            ElseIf (extentName = "CAREEntities.SchoolTrackVacations") Then
                view = GetView436()
            ElseIf (extentName = "CAREEntities.SchoolTrackTemplates") Then
                view = GetView437()
            ElseIf (extentName = "CAREEntities.SchoolTrackVacationTemplates") Then
                view = GetView438()
            ElseIf (extentName = "CAREEntities.FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocuments") Then
                ' The two _ST110A report names differ only by ParticipantOtherDocuments versus
                ' ProviderOtherDocuments. The ST110A names at GetView462 and GetView463 are a
                ' different pair of keys with their own views.
                view = GetView439()
            ElseIf (extentName = "CAREEntities.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocuments") Then
                view = GetView440()
            ElseIf (extentName = "CAREEntities.TrustlineResults") Then
                ' TrustlineResults here and tlkpTrustlineResults at GetView174 differ only by
                ' container and prefix. This lookup costs 442 comparisons, and the other 175.
                view = GetView441()
            ElseIf (extentName = "CAREEntities.Certificates") Then
                view = GetView442()
            ElseIf (extentName = "CAREEntities.CertificateSchedules") Then
                view = GetView443()
            ElseIf (extentName = "CAREEntities.AttendanceHistoryItems") Then
                view = GetView444()
            ElseIf (extentName = "CAREEntities.AttendanceHistoryDetailItems") Then
                ' AttendanceHistoryDetailItems (445) and tmpAttendanceHistoryDetails (712) are two
                ' different CAREEntities keys. Their lookups cost 446 and 713 comparisons, and
                ' neither can land on the other's view.
                view = GetView445()
            ElseIf (extentName = "CAREEntities.FamilyFeeAdjustmentItems") Then
                view = GetView446()
            ElseIf (extentName = "CAREEntities.ChildRaces") Then
                view = GetView447()
            ElseIf (extentName = "CAREEntities.ClassroomLogNotes") Then
                view = GetView448()
            ElseIf (extentName = "CAREEntities.ClassroomTeachers") Then
                view = GetView449()
            ElseIf (extentName = "CAREEntities.ProviderPrograms") Then
                view = GetView450()
            ElseIf (extentName = "CAREEntities.ProviderPaymentHistoryArchiveItems") Then
                view = GetView451()
            ElseIf (extentName = "CAREEntities.FamilyFeeHistoryArchiveItems") Then
                view = GetView452()
            ElseIf (extentName = "CAREEntities.FamilyReminders") Then
                view = GetView453()
            ElseIf (extentName = "CAREEntities.AccreditationStatuses") Then
                view = GetView454()
            ElseIf (extentName = "CAREEntities.QRISParticipationStatuses") Then
                view = GetView455()
            ElseIf (extentName = "CAREEntities.ProviderRequestsForDocumentation") Then
                ' Requests is plural here, while the next key,
                ' ProviderRequestForDocumentationRequiredDocuments, uses the singular Request.
                ' Each string matches only as written.
                view = GetView456()
            ElseIf (extentName = "CAREEntities.ProviderRequestForDocumentationRequiredDocuments") Then
                view = GetView457()
            ElseIf (extentName = "CAREEntities.RemittanceDeliveryTypes") Then
                view = GetView458()
            ElseIf (extentName = "CAREEntities.ScheduleProviderRequiredDocuments") Then
                view = GetView459()
            ElseIf (extentName = "CAREEntities.ScheduleCompliances") Then
                view = GetView460()
            ElseIf (extentName = "CAREEntities.ScheduleComplianceTasks") Then
                view = GetView461()
            ElseIf (extentName = "CAREEntities.FamilyNOAParticipantOtherDocuments_ST110A") Then
                ' These ST110A names look like the report entries at GetView439 and GetView440 but
                ' are separate strings. Each pair returns its own views.
                view = GetView462()
            ElseIf (extentName = "CAREEntities.FamilyNOAProviderOtherDocuments_ST110A") Then
                view = GetView463()
            ElseIf (extentName = "CAREEntities.ProviderReminders") Then
                view = GetView464()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_Default_ST111") Then
                ' The CAREEntities _Default_ names keep the same non-numeric order as the
                ' CAREDataStoreContainer ones at GetView198 to GetView202: ST111, ST113, ST114,
                ' ST110, ST115. Order affects only cost.
                view = GetView465()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_Default_ST113") Then
                view = GetView466()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_Default_ST114") Then
                view = GetView467()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_Default_ST110") Then
                view = GetView468()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_Default_ST115") Then
                view = GetView469()
            ElseIf (extentName = "CAREEntities.FamilyPaymentPlans") Then
                view = GetView470()
            ElseIf (extentName = "CAREEntities.PhoneCarriers") Then
                view = GetView471()
            ElseIf (extentName = "CAREEntities.FamilyNoteTypes") Then
                view = GetView472()
            ElseIf (extentName = "CAREEntities.FixedPayments") Then
                view = GetView473()
            ElseIf (extentName = "CAREEntities.FixedPaymentResults") Then
                view = GetView474()
            ElseIf (extentName = "CAREEntities.ProviderPaymentAlerts") Then
                view = GetView475()
            ElseIf (extentName = "CAREEntities.FamilyATSLogins") Then
                view = GetView476()
            ElseIf (extentName = "CAREEntities.ProviderATSLogins") Then
                view = GetView477()
            ElseIf (extentName = "CAREEntities.FamilyDivisionHistoryItems") Then
                view = GetView478()
            ElseIf (extentName = "CAREEntities.FamilyIncomeCalculations") Then
                view = GetView479()
            ElseIf (extentName = "CAREEntities.FamilyIncomeCalculationDetails") Then
                view = GetView480()
            ElseIf (extentName = "CAREEntities.FamilySecurities") Then
                view = GetView481()
            ElseIf (extentName = "CAREEntities.ProviderSecurities") Then
                view = GetView482()
            ElseIf (extentName = "CAREEntities.ProviderNoteTypes") Then
                ' The CAREDataStoreContainer key at GetView216 is spelled tlkpproviderNoteType.
                ' This CAREEntities key is compared only against its own spelling, so changing
                ' either string affects just one lookup.
                view = GetView483()
            ElseIf (extentName = "CAREEntities.ProviderContacts") Then
                view = GetView484()
            ElseIf (extentName = "CAREEntities.ChildEmergencyContacts") Then
                view = GetView485()
            ElseIf (extentName = "CAREEntities.FamilyNOA_VALSATRO_ST106_Denied") Then
                ' Unlike the later VALSATRO keys, this _Denied key sits inside the unbroken
                ' CAREEntities block. It comes 267 branches after the similar
                ' CAREDataStoreContainer name at GetView219.
                view = GetView486()
            ElseIf (extentName = "CAREEntities.FamilyServiceNeeds") Then
                view = GetView487()
            ElseIf (extentName = "CAREEntities.FamilyServiceNeedSchedules") Then
                view = GetView488()
            ElseIf (extentName = "CAREEntities.FamilyPaymentPlanQueues") Then
                view = GetView489()
            ElseIf (extentName = "CAREEntities.SchedulePaymentNotes") Then
                view = GetView490()
            ElseIf (extentName = "CAREEntities.FamilyServiceNeedScheduleDetails") Then
                view = GetView491()
            ElseIf (extentName = "CAREEntities.FamilyServiceNeedContacts") Then
                view = GetView492()
            ElseIf (extentName = "CAREEntities.ProviderNonOperationalDayTypes") Then
                view = GetView493()
            ElseIf (extentName = "CAREEntities.FamilyNOAImages") Then
                view = GetView494()
            ElseIf (extentName = "CAREEntities.CertificateImages") Then
                view = GetView495()
            ElseIf (extentName = "CAREEntities.SchoolHours") Then
                view = GetView496()
            ElseIf (extentName = "CAREEntities.ProviderPaymentWaivedDelinquentFees") Then
                view = GetView497()
            ElseIf (extentName = "CAREEntities.FamilyFeeProjectionResults") Then
                view = GetView498()
            ElseIf (extentName = "CAREEntities.FENVARIO8501Queue") Then
                view = GetView499()
            ElseIf (extentName = "CAREEntities.ProviderDirectDepositNotifications") Then
                ' Last entry of the unbroken CAREEntities block that started at GetView234. After
                ' this point the two containers are mixed together.
                view = GetView500()
            ElseIf (extentName = "CAREDataStoreContainer.aspnet_Users") Then
                ' From here on, CAREDataStoreContainer and CAREEntities entries are interleaved,
                ' usually one of each side by side. Code that assumes view numbers are grouped by
                ' container does not hold past GetView500.
                view = GetView501()
            ElseIf (extentName = "CAREDataStoreContainer.aspnet_Membership") Then
                ' The four aspnet_ keys of CAREDataStoreContainer (501 to 504) come as one block
                ' before the four CAREEntities aspnet keys (505 to 508). They are not interleaved
                ' pair by pair like the sets starting at GetView509.
                view = GetView502()
            ElseIf (extentName = "CAREDataStoreContainer.aspnet_Roles") Then
                view = GetView503()
            ElseIf (extentName = "CAREDataStoreContainer.aspnet_UsersInRoles") Then
                view = GetView504()
            ElseIf (extentName = "CAREEntities.aspnetUsers") Then
                ' The CAREEntities aspnet names drop the underscore, as in aspnetUsers,
                ' aspnetMemberships and aspnetRoles. Each string has to match the model exactly,
                ' so no underscore is added or removed when comparing.
                view = GetView505()
            ElseIf (extentName = "CAREEntities.aspnetMemberships") Then
                view = GetView506()
            ElseIf (extentName = "CAREEntities.aspnetRoles") Then
                view = GetView507()
            ElseIf (extentName = "CAREEntities.aspnet_UsersInRoles") Then
                ' aspnet_UsersInRoles keeps its underscore and has the same set name as the
                ' CAREDataStoreContainer entry four branches up. Only the container part of the
                ' key separates GetView504 from GetView508.
                view = GetView508()
            ElseIf (extentName = "CAREDataStoreContainer.tblSystemSetup") Then
                ' The one-to-one interleaving starts here with tblSystemSetup and SystemSetups. It
                ' is not strict, though: several later groups list two sets from one container
                ' before two from the other.
                view = GetView509()
            ElseIf (extentName = "CAREEntities.SystemSetups") Then
                view = GetView510()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpMonth") Then
                ' From GetView509 to GetView530 the containers alternate one to one. In this run
                ' each CAREDataStoreContainer key has an odd number and each CAREEntities key the
                ' even number after it, until the pattern breaks at GetView531.
                view = GetView511()
            ElseIf (extentName = "CAREEntities.Months") Then
                view = GetView512()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpYear") Then
                view = GetView513()
            ElseIf (extentName = "CAREEntities.Years") Then
                view = GetView514()
            ElseIf (extentName = "CAREDataStoreContainer.tblCalworksCaseLoad_Header") Then
                view = GetView515()
            ElseIf (extentName = "CAREEntities.CalWORKsCaseloadReportHeaders") Then
                ' The names on these two branches spell the same words differently,
                ' CalworksCaseLoad and CalWORKsCaseload. The container already separates them, and
                ' each string must stay exactly as the model spells it.
                view = GetView516()
            ElseIf (extentName = "CAREDataStoreContainer.tblCD9400_Header") Then
                view = GetView517()
            ElseIf (extentName = "CAREEntities.CD9400ReportHeaders") Then
                view = GetView518()
            ElseIf (extentName = "CAREDataStoreContainer.tblCD9608B_Header") Then
                ' tblCD9608B_Header (519) and tlkpCD9608Reason (150) both contain CD9608 but are
                ' separate keys. So is CAREEntities.CD9608BReportHeaders on the next branch.
                view = GetView519()
            ElseIf (extentName = "CAREEntities.CD9608BReportHeaders") Then
                view = GetView520()
            ElseIf (extentName = "CAREDataStoreContainer.tblCDD801A_Header") Then
                view = GetView521()
            ElseIf (extentName = "CAREEntities.CDD801AReportHeaders") Then
                view = GetView522()
            ElseIf (extentName = "CAREDataStoreContainer.tblFENVARIO8501_Accounting") Then
                view = GetView523()
            ElseIf (extentName = "CAREEntities.FENVARIO8501ReportAccountingEntries") Then
                view = GetView524()
            ElseIf (extentName = "CAREDataStoreContainer.tblFENVARIO9500Center_Header") Then
                view = GetView525()
            ElseIf (extentName = "CAREEntities.FENVARIO9500AttendanceReportHeaders") Then
                view = GetView526()
            ElseIf (extentName = "CAREDataStoreContainer.tblFENVARIO9516D_Header") Then
                view = GetView527()
            ElseIf (extentName = "CAREEntities.FENVARIO9516DReportHeaders") Then
                view = GetView528()
            ElseIf (extentName = "CAREDataStoreContainer.tblCW115_Header") Then
                view = GetView529()
            ElseIf (extentName = "CAREEntities.CW115ReportHeaders") Then
                view = GetView530()
            ElseIf (extentName = "CAREDataStoreContainer.tblAgency") Then
                ' Two CAREDataStoreContainer names come before two CAREEntities names here,
                ' breaking the alternation. Order still has no effect on which view each name
                ' gets.
                view = GetView531()
            ElseIf (extentName = "CAREDataStoreContainer.tblAgencyImage") Then
                view = GetView532()
            ElseIf (extentName = "CAREEntities.Agencies") Then
                view = GetView533()
            ElseIf (extentName = "CAREEntities.AgencyImages") Then
                ' After the Agency group, one-to-one alternation resumes at GetView535. From there
                ' to GetView554, CAREDataStoreContainer keys again take the odd numbers.
                view = GetView534()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpBankAccount") Then
                view = GetView535()
            ElseIf (extentName = "CAREEntities.BankAccounts") Then
                view = GetView536()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpOption") Then
                view = GetView537()
            ElseIf (extentName = "CAREEntities.SystemOptions") Then
                view = GetView538()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpAgeGroup") Then
                view = GetView539()
            ElseIf (extentName = "CAREEntities.AgeGroups") Then
                view = GetView540()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpTimeSheetReportFormat") Then
                view = GetView541()
            ElseIf (extentName = "CAREEntities.AttendanceSheetReportFormatItems") Then
                view = GetView542()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpCaseNumber") Then
                view = GetView543()
            ElseIf (extentName = "CAREEntities.CaseNumbers") Then
                ' CaseNumbers (544), CaseNumberInputMasks (566) and FamilyCaseNumbers (680) are
                ' three CAREEntities keys containing CaseNumber. tlkpCaseNumber, tblCaseNumberMask
                ' and tlnkFamilyCaseNumber are their CAREDataStoreContainer neighbours at 543, 565
                ' and 679. Each of the six has its own branch.
                view = GetView544()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpCertificateText") Then
                view = GetView545()
            ElseIf (extentName = "CAREEntities.CertificateTexts") Then
                view = GetView546()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpCheckFormat") Then
                view = GetView547()
            ElseIf (extentName = "CAREEntities.CheckReportFormatItems") Then
                ' CheckReportFormatItems (548) and Checks (586) are separate CAREEntities keys, as
                ' are tlkpCheckFormat (547) and tblCheck (585) under CAREDataStoreContainer. Each
                ' of the four needs its own branch.
                view = GetView548()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpDirectDepositAccountType") Then
                view = GetView549()
            ElseIf (extentName = "CAREEntities.DirectDepositAccountTypes") Then
                view = GetView550()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpExportFormat") Then
                view = GetView551()
            ElseIf (extentName = "CAREEntities.VoucherExportFormats") Then
                view = GetView552()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpFamilyFeeFormat") Then
                view = GetView553()
            ElseIf (extentName = "CAREEntities.FamilyFeeStatementReportFormatItems") Then
                view = GetView554()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpFoodProgramEligibility") Then
                ' Again two CAREDataStoreContainer entries come before their two CAREEntities
                ' entries. The view numbers run 555 to 558 in branch order, regardless of
                ' container.
                view = GetView555()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpFoodProgramEligibilityStatus") Then
                view = GetView556()
            ElseIf (extentName = "CAREEntities.FoodProgramEligibilities") Then
                view = GetView557()
            ElseIf (extentName = "CAREEntities.FoodProgramEligibilityStatuses") Then
                view = GetView558()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpFTCutoff") Then
                view = GetView559()
            ElseIf (extentName = "CAREEntities.FullTimeCutoffs") Then
                view = GetView560()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpHoliday") Then
                view = GetView561()
            ElseIf (extentName = "CAREEntities.Holidays") Then
                view = GetView562()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpIncomeAssessment") Then
                view = GetView563()
            ElseIf (extentName = "CAREEntities.IncomeAssessments") Then
                view = GetView564()
            ElseIf (extentName = "CAREDataStoreContainer.tblCaseNumberMask") Then
                view = GetView565()
            ElseIf (extentName = "CAREEntities.CaseNumberInputMasks") Then
                view = GetView566()
            ElseIf (extentName = "CAREDataStoreContainer.tblFamilyFeeDescription") Then
                ' tblFamilyFeeDescription and tsysFamilyFee are two separate keys with different
                ' prefixes. The two CAREEntities entries after them are matched on their own
                ' names, FamilyFeeDescriptions and FamilyFeeSchedules.
                view = GetView567()
            ElseIf (extentName = "CAREDataStoreContainer.tsysFamilyFee") Then
                view = GetView568()
            ElseIf (extentName = "CAREEntities.FamilyFeeDescriptions") Then
                view = GetView569()
            ElseIf (extentName = "CAREEntities.FamilyFeeSchedules") Then
                ' After this four-branch group, strict alternation resumes at GetView571, with the
                ' CAREDataStoreContainer key on each odd number. It runs unbroken to GetView712.
                view = GetView570()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpOtherRateType") Then
                view = GetView571()
            ElseIf (extentName = "CAREEntities.OtherRateDescriptions") Then
                view = GetView572()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpPovertyThreshold") Then
                view = GetView573()
            ElseIf (extentName = "CAREEntities.PovertyThresholds") Then
                view = GetView574()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpProviderNOATemplate") Then
                view = GetView575()
            ElseIf (extentName = "CAREEntities.ProviderNOATemplates") Then
                view = GetView576()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpRank") Then
                view = GetView577()
            ElseIf (extentName = "CAREEntities.Ranks") Then
                view = GetView578()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpScheduleMemo") Then
                view = GetView579()
            ElseIf (extentName = "CAREEntities.ScheduleMemos") Then
                view = GetView580()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpTimeSheetText") Then
                view = GetView581()
            ElseIf (extentName = "CAREEntities.AttendanceSheetTexts") Then
                view = GetView582()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpVendorType") Then
                view = GetView583()
            ElseIf (extentName = "CAREEntities.VendorTypes") Then
                view = GetView584()
            ElseIf (extentName = "CAREDataStoreContainer.tblCheck") Then
                view = GetView585()
            ElseIf (extentName = "CAREEntities.Checks") Then
                view = GetView586()
            ElseIf (extentName = "CAREDataStoreContainer.tblPersonalRights_Header") Then
                view = GetView587()
            ElseIf (extentName = "CAREEntities.PersonalRightsReportHeaders") Then
                view = GetView588()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpProviderPaymentQueueDisplay") Then
                view = GetView589()
            ElseIf (extentName = "CAREEntities.ProviderPaymentQueueDisplayItems") Then
                view = GetView590()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpVoucherHistoryDisplay") Then
                view = GetView591()
            ElseIf (extentName = "CAREEntities.VoucherHistoryDisplayItems") Then
                view = GetView592()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST110A") Then
                ' ST110A and ST110B (593, 595) are listed far from the other TALREVAN notices at
                ' 89 to 97. tlnkFamilyNOA_TALREVAN_ST110 at GetView92 is a shorter, different key
                ' that the ST110A lookup passes without matching.
                view = GetView593()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST110A") Then
                view = GetView594()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST110B") Then
                view = GetView595()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST110B") Then
                view = GetView596()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpSearchFormControl") Then
                view = GetView597()
            ElseIf (extentName = "CAREEntities.SearchFormControls") Then
                view = GetView598()
            ElseIf (extentName = "CAREDataStoreContainer.tblTeacherSchedule") Then
                view = GetView599()
            ElseIf (extentName = "CAREEntities.TeacherSchedules") Then
                view = GetView600()
            ElseIf (extentName = "CAREDataStoreContainer.tmpFamilyNOAChildProvider") Then
                ' The tmp keys at 601 to 604 keep the tmp prefix in both containers.
                ' CAREEntities.tmpFamilyNOAChildProviders differs from this one by container and a
                ' trailing s.
                view = GetView601()
            ElseIf (extentName = "CAREEntities.tmpFamilyNOAChildProviders") Then
                view = GetView602()
            ElseIf (extentName = "CAREDataStoreContainer.tmpFamilyNOAChildSchedule") Then
                view = GetView603()
            ElseIf (extentName = "CAREEntities.tmpFamilyNOAChildSchedules") Then
                view = GetView604()
            ElseIf (extentName = "CAREDataStoreContainer.timpAttendanceHistory") Then
                ' The timp names (GetView605 to GetView648) each pair with an Import name on the
                ' CAREEntities side in the next branch. Each is still matched on its own full
                ' string.
                view = GetView605()
            ElseIf (extentName = "CAREEntities.ImportAttendanceHistories") Then
                view = GetView606()
            ElseIf (extentName = "CAREDataStoreContainer.timpChild") Then
                view = GetView607()
            ElseIf (extentName = "CAREEntities.ImportChildren") Then
                ' ImportChildren (608) and Children (259) are separate CAREEntities keys. The
                ' import lookup costs 609 comparisons, more than twice the 260 for Children.
                view = GetView608()
            ElseIf (extentName = "CAREDataStoreContainer.timpChildAbsence") Then
                view = GetView609()
            ElseIf (extentName = "CAREEntities.ImportChildAbsences") Then
                view = GetView610()
            ElseIf (extentName = "CAREDataStoreContainer.timpChildLOA") Then
                view = GetView611()
            ElseIf (extentName = "CAREEntities.ImportChildLOAs") Then
                view = GetView612()
            ElseIf (extentName = "CAREDataStoreContainer.timpChildNoCareReason") Then
                view = GetView613()
            ElseIf (extentName = "CAREEntities.ImportChildNoCareReasons") Then
                view = GetView614()
            ElseIf (extentName = "CAREDataStoreContainer.timpChildRace") Then
                view = GetView615()
            ElseIf (extentName = "CAREEntities.ImportChildRaces") Then
                view = GetView616()
            ElseIf (extentName = "CAREDataStoreContainer.timpChildSchool") Then
                view = GetView617()
            ElseIf (extentName = "CAREEntities.ImportChildSchools") Then
                view = GetView618()
            ElseIf (extentName = "CAREDataStoreContainer.timpChildSpecialNeed") Then
                view = GetView619()
            ElseIf (extentName = "CAREEntities.ImportChildSpecialNeeds") Then
                view = GetView620()
            ElseIf (extentName = "CAREDataStoreContainer.timpClassroom") Then
                view = GetView621()
            ElseIf (extentName = "CAREEntities.ImportClassrooms") Then
                view = GetView622()
            ElseIf (extentName = "CAREDataStoreContainer.timpFamily") Then
                view = GetView623()
            ElseIf (extentName = "CAREEntities.ImporFamilies") Then
                ' This key is spelled ImporFamilies, without the t used by the other Import names.
                ' The comparison is exact, so the string must stay as the model spells it for the
                ' set to get GetView624.
                view = GetView624()
            ElseIf (extentName = "CAREDataStoreContainer.timpFamilyEligibility") Then
                view = GetView625()
            ElseIf (extentName = "CAREEntities.ImportFamilyEligibilities") Then
                view = GetView626()
            ElseIf (extentName = "CAREDataStoreContainer.timpFamilyEmployment") Then
                view = GetView627()
            ElseIf (extentName = "CAREEntities.ImportFamilyEmployments") Then
                view = GetView628()
            ElseIf (extentName = "CAREDataStoreContainer.timpFamilyIncome") Then
                view = GetView629()
            ElseIf (extentName = "CAREEntities.ImportFamilyIncomes") Then
                view = GetView630()
            ElseIf (extentName = "CAREDataStoreContainer.timpFamilyNeedStatus") Then
                view = GetView631()
            ElseIf (extentName = "CAREEntities.ImportFamilyNeedStatus") Then
                ' This name is singular, ImportFamilyNeedStatus, unlike most of the plural Import
                ' names. Only this exact spelling reaches GetView632.
                view = GetView632()
            ElseIf (extentName = "CAREDataStoreContainer.timpFamilyNotes") Then
                view = GetView633()
            ElseIf (extentName = "CAREEntities.ImportFamilyNotes") Then
                view = GetView634()
            ElseIf (extentName = "CAREDataStoreContainer.timpFamilySchool") Then
                view = GetView635()
            ElseIf (extentName = "CAREEntities.ImportFamilySchools") Then
                view = GetView636()
            ElseIf (extentName = "CAREDataStoreContainer.timpFamilySpecialist") Then
                view = GetView637()
            ElseIf (extentName = "CAREEntities.ImportFamilySpecialists") Then
                view = GetView638()
            ElseIf (extentName = "CAREDataStoreContainer.timpProvider") Then
                view = GetView639()
            ElseIf (extentName = "CAREEntities.ImportProviders") Then
                view = GetView640()
            ElseIf (extentName = "CAREDataStoreContainer.timpProviderLog") Then
                view = GetView641()
            ElseIf (extentName = "CAREEntities.ImportProviderLogs") Then
                view = GetView642()
            ElseIf (extentName = "CAREDataStoreContainer.timpProviderNonOperationalDays") Then
                view = GetView643()
            ElseIf (extentName = "CAREEntities.ImportProviderNonOperationalDays") Then
                view = GetView644()
            ElseIf (extentName = "CAREDataStoreContainer.timpSchedule") Then
                view = GetView645()
            ElseIf (extentName = "CAREEntities.ImportSchedules") Then
                view = GetView646()
            ElseIf (extentName = "CAREDataStoreContainer.timpScheduleFixedFee") Then
                view = GetView647()
            ElseIf (extentName = "CAREEntities.ImportScheduleFixedFees") Then
                ' This is the last of the timp and Import pairs. The 22 pairs fill GetView605 to
                ' GetView648, and the timp key always has the odd number.
                view = GetView648()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST106_Termination") Then
                ' Termination is a third ST106 ending after Denied and InitialApproval. Its keys
                ' at 649 and 650 are far from those at 89, 90, 356 and 357, and a lookup for this
                ' one costs 650 comparisons.
                view = GetView649()
            ElseIf (extentName = "CAREEntities.FamilyNOA_TALREVAN_ST106_Termination") Then
                ' Like FamilyNOA_TALREVAN_ST106_Denied at 356, this CAREEntities key has no
                ' DALLAFEN segment. A name that includes that segment would not match here.
                view = GetView650()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_ZENROVEX_Default_Approval") Then
                ' The six ZENROVEX_Default pairs run from GetView651 to GetView662, one
                ' CAREDataStoreContainer name followed by one CAREEntities name. Approval, Change,
                ' DelinquentFee, Denial, Recertification and Termination are each separate keys.
                view = GetView651()
            ElseIf (extentName = "CAREEntities.FamilyNOA_ZENROVEX_Default_Approval") Then
                view = GetView652()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_ZENROVEX_Default_Change") Then
                view = GetView653()
            ElseIf (extentName = "CAREEntities.FamilyNOA_ZENROVEX_Default_Change") Then
                view = GetView654()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee") Then
                view = GetView655()
            ElseIf (extentName = "CAREEntities.FamilyNOA_ZENROVEX_Default_DelinquentFee") Then
                view = GetView656()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_ZENROVEX_Default_Denial") Then
                view = GetView657()
            ElseIf (extentName = "CAREEntities.FamilyNOA_ZENROVEX_Default_Denial") Then
                view = GetView658()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_ZENROVEX_Default_Recertification") Then
                view = GetView659()
            ElseIf (extentName = "CAREEntities.FamilyNOA_ZENROVEX_Default_Recertification") Then
                view = GetView660()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_ZENROVEX_Default_Termination") Then
                view = GetView661()
            ElseIf (extentName = "CAREEntities.FamilyNOA_ZENROVEX_Default_Termination") Then
                ' The ZENROVEX Termination key is separate from the TALREVAN and VALSATRO
                ' Termination keys at 649, 650, 707 and 708. The ending word alone never decides a
                ' branch.
                view = GetView662()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpSpecialistWorkerNumber") Then
                view = GetView663()
            ElseIf (extentName = "CAREEntities.SpecialistWorkerNumbers") Then
                view = GetView664()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpIntakeTransactionType") Then
                ' tlkpIntakeTransactionType (665) and tlkpTransactionType (131) share an ending
                ' but are distinct keys. Their lookups cost 666 and 132 comparisons.
                view = GetView665()
            ElseIf (extentName = "CAREEntities.IntakeTransactionTypes") Then
                view = GetView666()
            ElseIf (extentName = "CAREDataStoreContainer.tblProgramTransfer") Then
                ' tblProgramTransfer (667) and tblChildTransfer (119) share the Transfer ending
                ' but are separate keys. This one costs 668 comparisons.
                view = GetView667()
            ElseIf (extentName = "CAREEntities.ProgramTransfers") Then
                view = GetView668()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_DALLAFEN_Default_ST112") Then
                ' This _Default_ST112 pair comes long after the other _Default_ notices at
                ' GetView198 to GetView202 and GetView465 to GetView469. Distance in the chain
                ' only adds comparisons; the result is the same.
                view = GetView669()
            ElseIf (extentName = "CAREEntities.FamilyNOA_DALLAFEN_Default_ST112") Then
                view = GetView670()
            ElseIf (extentName = "CAREDataStoreContainer.tblFENVARIO8501_Header") Then
                ' The CAREEntities name on the next branch is singular, FENVARIO8501ReportHeader. The
                ' accounting entries at GetView524 use a plural name, and each string is matched
                ' as written.
                view = GetView671()
            ElseIf (extentName = "CAREEntities.FENVARIO8501ReportHeader") Then
                view = GetView672()
            ElseIf (extentName = "CAREDataStoreContainer.tblFoodProgramApplicationReport_Header") Then
                view = GetView673()
            ElseIf (extentName = "CAREEntities.FoodProgramApplicationReportHeaders") Then
                view = GetView674()
            ElseIf (extentName = "CAREDataStoreContainer.tblFENVARIO9500_Accounting") Then
                ' tblFENVARIO9500_Accounting (675) and tblFENVARIO8501_Accounting (523) differ
                ' only in their digits. The digits are part of the compared string, so neither
                ' lookup can land on the other's view.
                view = GetView675()
            ElseIf (extentName = "CAREEntities.FENVARIO9500ReportAccountingEntries") Then
                view = GetView676()
            ElseIf (extentName = "CAREDataStoreContainer.tsysLock") Then
                view = GetView677()
            ElseIf (extentName = "CAREEntities.Locks") Then
                view = GetView678()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyCaseNumber") Then
                view = GetView679()
            ElseIf (extentName = "CAREEntities.FamilyCaseNumbers") Then
                view = GetView680()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpEducationLevel") Then
                view = GetView681()
            ElseIf (extentName = "CAREEntities.EducationLevels") Then
                view = GetView682()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpMaritalStatus") Then
                view = GetView683()
            ElseIf (extentName = "CAREEntities.MaritalStatus") Then
                ' MaritalStatus is singular on the CAREEntities side, as the model names it.
                ' Adding an s would miss this branch.
                view = GetView684()
            ElseIf (extentName = "CAREDataStoreContainer.tblCCB18_Header") Then
                view = GetView685()
            ElseIf (extentName = "CAREEntities.CCB18ReportHeaders") Then
                view = GetView686()
            ElseIf (extentName = "CAREDataStoreContainer.tsysConfirmationImage") Then
                view = GetView687()
            ElseIf (extentName = "CAREEntities.ConfirmationImageIDs") Then
                view = GetView688()
            ElseIf (extentName = "CAREDataStoreContainer.tsysIncomePeriod") Then
                view = GetView689()
            ElseIf (extentName = "CAREEntities.IncomePeriods") Then
                view = GetView690()
            ElseIf (extentName = "CAREDataStoreContainer.tsysIncomeCalculationMethod") Then
                view = GetView691()
            ElseIf (extentName = "CAREEntities.IncomeCalculationMethods") Then
                view = GetView692()
            ElseIf (extentName = "CAREDataStoreContainer.tblFENVARIO8501DORTANOR_Accounting") Then
                ' The DORTANOR keys, at 693 to 696 and 699 to 702, add one segment to the
                ' FENVARIO8501 and FENVARIO9500 names. They never match the shorter accounting and
                ' header keys at 523, 524, 671, 672, 675 and 676, and those never match them.
                view = GetView693()
            ElseIf (extentName = "CAREEntities.FENVARIO8501DORTANORReportAccountingEntries") Then
                view = GetView694()
            ElseIf (extentName = "CAREDataStoreContainer.tblFENVARIO8501DORTANOR_Header") Then
                view = GetView695()
            ElseIf (extentName = "CAREEntities.FENVARIO8501DORTANORReportHeader") Then
                view = GetView696()
            ElseIf (extentName = "CAREDataStoreContainer.tblSubsidizedProvider_Header") Then
                view = GetView697()
            ElseIf (extentName = "CAREEntities.SubsidizedProviderReportHeaders") Then
                view = GetView698()
            ElseIf (extentName = "CAREDataStoreContainer.tblFENVARIO9500DORTANOR_Header") Then
                ' In the FENVARIO9500DORTANOR group the header pair (699, 700) comes before the
                ' accounting pair (701, 702). That is the reverse of the FENVARIO8501DORTANOR
                ' group at 693 to 696, and order affects only cost.
                view = GetView699()
            ElseIf (extentName = "CAREEntities.FENVARIO9500DORTANORReportHeader") Then
                view = GetView700()
            ElseIf (extentName = "CAREDataStoreContainer.tblFENVARIO9500DORTANOR_Accounting") Then
                view = GetView701()
            ElseIf (extentName = "CAREEntities.FENVARIO9500DORTANORReportAccountingEntries") Then
                view = GetView702()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_VALSATRO_ST106") Then
                ' tlnkFamilyNOA_VALSATRO_ST106 is the bare form of the _Denied key at GetView219
                ' and the _Termination key at GetView707. All three are separate keys, and a name
                ' ending at ST106 matches only this one.
                view = GetView703()
            ElseIf (extentName = "CAREEntities.FamilyNOA_VALSATRO_ST106") Then
                view = GetView704()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_VALSATRO_ST112") Then
                view = GetView705()
            ElseIf (extentName = "CAREEntities.FamilyNOA_VALSATRO_ST112") Then
                view = GetView706()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkFamilyNOA_VALSATRO_ST106_Termination") Then
                view = GetView707()
            ElseIf (extentName = "CAREEntities.FamilyNOA_VALSATRO_ST106_Termination") Then
                view = GetView708()
            ElseIf (extentName = "CAREDataStoreContainer.tblCalendar") Then
                view = GetView709()
            ElseIf (extentName = "CAREEntities.Calendars") Then
                view = GetView710()
            ElseIf (extentName = "CAREDataStoreContainer.tmpAttendanceHistoryDetail") Then
                ' This CAREEntities name keeps the tmp prefix, unlike the Temp-suffix names at
                ' GetView377 to GetView383. Only the container part tells it apart from the
                ' CAREDataStoreContainer entry above.
                view = GetView711()
            ElseIf (extentName = "CAREEntities.tmpAttendanceHistoryDetails") Then
                ' This CAREEntities key ends in an s that
                ' CAREDataStoreContainer.tmpAttendanceHistoryDetail lacks. So it differs from that
                ' entry by the trailing s as well as by the container.
                view = GetView712()
            ElseIf (extentName = "CAREDataStoreContainer.tbl9600Report") Then
                ' Two CAREDataStoreContainer names (GetView713, GetView714) come before the two
                ' CAREEntities names MELRATIA9600 and MELRATIA9600Image. Each of the four has its own
                ' branch.
                view = GetView713()
            ElseIf (extentName = "CAREDataStoreContainer.tbl9600ReportImage") Then
                view = GetView714()
            ElseIf (extentName = "CAREEntities.MELRATIA9600") Then
                view = GetView715()
            ElseIf (extentName = "CAREEntities.MELRATIA9600Image") Then
                view = GetView716()
            ElseIf (extentName = "CAREDataStoreContainer.tblProviderPaymentRMRAlert") Then
                view = GetView717()
            ElseIf (extentName = "CAREEntities.ProviderPaymentRMRAlerts") Then
                ' ProviderPaymentRMRAlerts (718) and ProviderPaymentAlerts (475) differ only by
                ' RMR in the middle. This lookup passes the other key's branch, 243 branches
                ' earlier, without matching.
                view = GetView718()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpSMSTemplate") Then
                view = GetView719()
            ElseIf (extentName = "CAREEntities.SMSTemplates") Then
                view = GetView720()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpZipCodeGroup") Then
                ' The zip code sets close the chain with another two-and-two group: 721 and 722
                ' for CAREDataStoreContainer, then 723 and 724 for CAREEntities. The final pair at
                ' 725 and 726 goes back to one of each.
                view = GetView721()
            ElseIf (extentName = "CAREDataStoreContainer.tlnkZipCodeGroupZip") Then
                view = GetView722()
            ElseIf (extentName = "CAREEntities.ZipCodeGroups") Then
                view = GetView723()
            ElseIf (extentName = "CAREEntities.ZipcodeGroupZips") Then
                ' ZipcodeGroupZips has a lower-case c, while ZipCodeGroups two branches up has a
                ' capital C. Each branch matches only its own spelling.
                view = GetView724()
            ElseIf (extentName = "CAREDataStoreContainer.tlkpGradeLevel") Then
                ' Second to last branch, found after 726 comparisons. A set added after GetView726
                ' and before the Else leaves the cost of every existing lookup unchanged, while
                ' inserting it higher adds one comparison to every set below it.
                view = GetView725()
            ElseIf (extentName = "CAREEntities.GradeLevels") Then
                ' This is the last branch, and reaching it takes 727 comparisons, the most of any
                ' known set. A set placed after it would cost one comparison more.
                view = GetView726()
            Else
                ' No branch matched. The method returns Nothing instead of throwing, so an
                ' unknown, misspelled or renamed set is reported to Entity Framework as having no
                ' view here.
                view = Nothing
            End If
            ' Single exit point. view holds either the result of exactly one GetViewN call or
            ' Nothing.
            Return view
        End Function
    End Class
End Namespace
