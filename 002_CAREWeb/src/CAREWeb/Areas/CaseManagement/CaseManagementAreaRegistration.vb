' Registers the CaseManagement area's URL routes, each mapping an address pattern to a controller,
' an action and named values. Routing tries routes in the order they are added and takes the first
' that fits, so fixed or more specific patterns sit above broader ones that would also match them,
' and the generic controller/action/id route comes last. Most child, family, provider and schedule
' routes name their controller and take the action from the address. The parent record's key goes
' in a segment ahead of the action, and an optional record ID comes at the end. Braced names
' become the parameter names the controllers receive, so renaming a segment changes what the
' action is bound with.
Imports System.Web.Mvc

Namespace CAREWeb.Areas.CaseManagement
    Public Class CaseManagementAreaRegistration : Inherits AreaRegistration

        ''' <summary>
        ''' The area name is used to find this area's controllers and views.
        ''' </summary>
        Public Overrides ReadOnly Property AreaName() As String
            Get
                Return "CaseManagement"
            End Get
        End Property

        Public Overrides Sub RegisterArea(ByVal context As AreaRegistrationContext)
            ' These detail routes must come before CaseManagementHome, whose optional segments
            ' would otherwise read Home/ReturnFamilyDetail/5 as RecordType ReturnFamilyDetail and
            ' Page 5.
            context.MapRoute("FamilyDetail", "CaseManagement/Home/ReturnFamilyDetail/{FamilyID}",
                                  New With {.controller = "Home", .action = "ReturnFamilyDetail"})
            context.MapRoute("ChildDetail", "CaseManagement/Home/ReturnChildDetail/{ChildID}",
                                  New With {.controller = "Home", .action = "ReturnChildDetail"})

            context.MapRoute("ProviderDetail", "CaseManagement/Home/ReturnProviderDetail/{ProviderID}",
                  New With {.controller = "Home", .action = "ReturnProviderDetail"})

            ' Search sits above CaseManagementHome for the same reason. RecordType and Query may
            ' be left off and Page defaults to 1, so a bare Home/Search address calls Search for
            ' page 1.
            context.MapRoute("Search", "CaseManagement/Home/Search/{RecordType}/{Page}/{Query}",
                            New With {.controller = "Home", .action = "Search", .RecordType = UrlParameter.Optional,
                                      .Query = UrlParameter.Optional, .Page = 1})
            ' Any other Home address with up to three further segments lands on Dashboard; for
            ' example, Home/X/2 gives RecordType X and Page 2.
            context.MapRoute("CaseManagementHome", "CaseManagement/Home/{RecordType}/{Page}/{Query}",
                           New With {.controller = "Home", .action = "Dashboard", .RecordType = UrlParameter.Optional,
                                     .Query = UrlParameter.Optional, .Page = 1})
            ' Neither RecordType nor Page has a default here, so both must be in the address.
            context.MapRoute("CaseManagementDashboardPage", "CaseManagement/DashboardPage/{RecordType}/{Page}",
                            New With {.controller = "Home", .action = "DashboardPage"})
            ' Reminders pages default to page 1, so CaseManagement/Reminders shows the first page.
            context.MapRoute("CaseManagementReminders", "CaseManagement/Reminders/{Page}",
                            New With {.action = "Reminders", .controller = "Home", .Page = 1})
            context.MapRoute("CaseManagementProviderReminders", "CaseManagement/Reminders_Provider/{Page}",
                            New With {.action = "Reminders_Provider", .controller = "Home", .Page = 1})
            context.MapRoute("CaseManagementSMSReminders", "CaseManagement/Reminders_SMS/{Page}",
                            New With {.action = "Reminders_SMS", .controller = "Home", .Page = 1})
            ' A report's name may hold a slash (Evening/Weekend Schedules): the rest of the address is the name.
            context.MapRoute("CaseManagementAddFavorite", "CaseManagement/AddFavorite/{*ReportName}", New With {.Action = "AddFavorite", .controller = "Home"})
            context.MapRoute("CaseManagementRemoveFavorite", "CaseManagement/RemoveFavorite/{*ReportName}", New With {.Action = "RemoveFavorite", .controller = "Home"})
            context.MapRoute("CaseManagementHomeDefault", "CaseManagement/Home", New With {.Action = "Home", .controller = "Home"})

            ' Fixed addresses like this one are mapped explicitly because the default route at the
            ' end would otherwise read About as a controller name.
            context.MapRoute("AboutCARE", "CaseManagement/About", New With {.Action = "About", .controller = "Home"})

            context.MapRoute("History", "CaseManagement/ViewUpdateActivity", New With {.Action = "ViewUpdateActivity", .controller = "Home"})

            context.MapRoute("ImportE-List", "CaseManagement/ImportEListRecord", New With {.Action = "ImportEListRecord", .controller = "Home"})

            context.MapRoute("UpdateImportEListRecord", "CaseManagement/UpdateImportEListRecord", New With {.Action = "UpdateImportEListRecord", .controller = "Home"})

            context.MapRoute("ValidateDuplicate_EList", "CaseManagement/ValidateDuplicate_EList", New With {.Action = "ValidateDuplicate_EList", .controller = "Home"})
            context.MapRoute("ImportExportCAREData", "CaseManagement/ImportExportCARERecords", New With {.Action = "ImportExportCARERecords", .controller = "Home"})

            context.MapRoute("UpdateImportCARERecords", "CaseManagement/UpdateImportCARERecords", New With {.Action = "UpdateImportCARERecords", .controller = "Home"})
            context.MapRoute("UpdateExportCARERecords", "CaseManagement/UpdateExportCARERecords", New With {.Action = "UpdateExportCARERecords", .controller = "Home"})

            ' The action segment has no default and must be given. For example,
            ' Child/12/Absences/Edit/3 calls Edit on ChildAbsence with childID 12 and
            ' childAbsenceID 3, and leaving off the last segment passes no absence ID.
            context.MapRoute("ChildAbsence", "CaseManagement/Child/{childID}/Absences/{action}/{childAbsenceID}",
                                   New With {.controller = "ChildAbsence", .childAbsenceID = UrlParameter.Optional})

            ' Unlike the absence route, this route and most of those below name the parent key
            ' parentId and the record key id.
            context.MapRoute("ChildImmunization", "CaseManagement/Child/{parentId}/Immunization/{action}/{id}",
                        New With {.controller = "ChildImmunization", .id = UrlParameter.Optional})

            context.MapRoute("ChildNoCareReason", "CaseManagement/Child/{parentId}/NoCareReason/{action}/{id}",
                        New With {.controller = "ChildNoCareReason", .id = UrlParameter.Optional})

            context.MapRoute("ChildProgram", "CaseManagement/Child/{parentId}/Program/{action}/{id}",
                        New With {.controller = "ChildProgram", .id = UrlParameter.Optional})

            context.MapRoute("ChildProgramSchedule", "CaseManagement/Child/{parentId}/ProgramSchedule/{action}/{id}",
                      New With {.controller = "ChildProgramSchedule", .id = UrlParameter.Optional})

            context.MapRoute("ChildRace", "CaseManagement/Child/{parentId}/Race/{action}/{id}",
                             New With {.controller = "ChildRace", .id = UrlParameter.Optional})

            context.MapRoute("ChildSchool", "CaseManagement/Child/{parentId}/School/{action}/{id}",
                        New With {.controller = "ChildSchool", .id = UrlParameter.Optional})

            context.MapRoute("ChildSpecialNeed", "CaseManagement/Child/{childID}/SpecialNeeds/{action}/{childSpecialNeedID}",
                                   New With {.controller = "ChildSpecialNeed", .childSpecialNeedID = UrlParameter.Optional})

            context.MapRoute("ChildStatusEntry", "CaseManagement/Child/{parentId}/Status/{action}/{id}",
                        New With {.controller = "ChildStatusEntry", .id = UrlParameter.Optional})
            ' The address segment need not match the controller name: this child route is served
            ' by FixedPayment.
            context.MapRoute("ChildFixedPayment", "CaseManagement/Child/{parentId}/FixedPayment/{action}/{id}",
                       New With {.controller = "FixedPayment", .id = UrlParameter.Optional})

            context.MapRoute("FamilyCaseNote", "CaseManagement/Family/{familyID}/CaseNotes/{action}/{familyCaseNoteID}",
                                             New With {.controller = "FamilyCaseNote", .familyCaseNoteID = UrlParameter.Optional})
            ' Specialist addresses carry a required SpecialistDisplay segment between the family
            ' ID and the action.
            context.MapRoute("FamilySpecialist", "CaseManagement/Family/{familyID}/Specialists/{SpecialistDisplay}/{action}/{familySpecialistID}",
                                             New With {.controller = "FamilySpecialist", .familySpecialistID = UrlParameter.Optional})


            context.MapRoute("FamilyIncomeFeeHistory", "CaseManagement/Family/{parentId}/IncomeFee/{action}/{id}",
            New With {.controller = "FamilyIncomeFeeHistory", .id = UrlParameter.Optional})

            ' This must stay above FamilyIncome, which would read the member ID as id.
            context.MapRoute("FamilyMemberLookup", "CaseManagement/IncomeFee/{parentId}/Income/ReturnFamilyMemberName/{familyMemberID}",
                                   New With {.controller = "FamilyIncome", .action = "ReturnFamilyMemberName"})

            ' Income routes hang off IncomeFee rather than Family, with the value after IncomeFee
            ' passed as parentId.
            context.MapRoute("FamilyIncome", "CaseManagement/IncomeFee/{parentId}/Income/{action}/{id}",
            New With {.controller = "FamilyIncome", .id = UrlParameter.Optional})

            context.MapRoute("FamilyEligibility", "CaseManagement/Family/{parentId}/Eligibility/{action}/{id}",
                        New With {.controller = "FamilyEligibility", .id = UrlParameter.Optional})

            context.MapRoute("FamilyNeedStatus", "CaseManagement/Family/{parentId}/NeedStatus/{action}/{id}",
            New With {.controller = "FamilyNeedStatus", .id = UrlParameter.Optional})

            context.MapRoute("FamilyStatusEntry", "CaseManagement/Family/{parentId}/StatusEntry/{action}/{id}",
            New With {.controller = "FamilyStatusEntry", .id = UrlParameter.Optional})

            context.MapRoute("FamilySchool", "CaseManagement/Family/{familyID}/FamilySchool/{action}/{FamilySchoolID}",
                                             New With {.controller = "FamilySchool", .familySchoolID = UrlParameter.Optional})

            context.MapRoute("FamilyContact", "CaseManagement/Family/{familyID}/Contact/{action}/{familyContactID}",
             New With {.controller = "FamilyContact", .familyContactID = UrlParameter.Optional})

            context.MapRoute("FamilyCompliance", "CaseManagement/Family/{familyID}/Compliance/{action}/{familyComplianceID}",
                                                         New With {.controller = "FamilyCompliance", .familyComplianceID = UrlParameter.Optional})

            ' The task route sits above FamilyReminder so that a task address without its ID, such
            ' as Family/1/Reminders/5/Tasks/Edit, is not read as a reminder with action 5.
            context.MapRoute("FamilyComplianceTask", "CaseManagement/Family/{familyID}/Reminders/{familyComplianceID}/Tasks/{action}/{FamilyComplianceTaskID}",
                                                             New With {.controller = "FamilyComplianceTask", .FamilyComplianceTaskID = UrlParameter.Optional})

            ' Both the reminder ID and the reminder type may be left off, so Reminders followed by
            ' an action is enough.
            context.MapRoute("FamilyReminder", "CaseManagement/Family/{familyID}/Reminders/{action}/{familyReminderID}/{familyReminderType}",
                     New With {.controller = "FamilyReminder", .familyReminderID = UrlParameter.Optional, .familyReminderType = UrlParameter.Optional})

            context.MapRoute("FamilyATSLogin", "CaseManagement/Family/{parentId}/ATSLogin/{action}/{id}", New With {.controller = "FamilyATSLogin", .id = UrlParameter.Optional})

            context.MapRoute("ProviderClassroom", "CaseManagement/Provider/{parentId}/Classroom/{action}/{id}", New With {.controller = "ProviderClassroom", .id = UrlParameter.Optional})

            ' Classroom log notes and teachers are addressed under Classroom, with the value after
            ' Classroom passed as parentId.
            context.MapRoute("ProviderClassroomLogNote", "CaseManagement/Classroom/{parentId}/LogNotes/{action}/{id}", New With {.controller = "ProviderClassroomLogNote", .id = UrlParameter.Optional})

            context.MapRoute("ProviderClassroomTeacher", "CaseManagement/Classroom/{parentId}/Teachers/{action}/{id}", New With {.controller = "ProviderClassroomTeacher", .id = UrlParameter.Optional})

            context.MapRoute("ProviderDocument", "CaseManagement/Provider/{parentId}/Documents/{action}/{id}", New With {.controller = "ProviderDocument", .id = UrlParameter.Optional})

            context.MapRoute("ProviderGain", "CaseManagement/Provider/{parentId}/GAIN/{action}/{id}", New With {.controller = "ProviderGain", .id = UrlParameter.Optional})

            context.MapRoute("ProviderGarnishment", "CaseManagement/Provider/{parentId}/Garnishments/{action}/{id}", New With {.controller = "ProviderGarnishments", .id = UrlParameter.Optional})

            context.MapRoute("ProviderNonOpertionalDay", "CaseManagement/Provider/{parentId}/NonOperationalDays/{action}/{id}", New With {.controller = "ProviderNonOperationalDay", .id = UrlParameter.Optional})

            context.MapRoute("ProviderLogNotes", "CaseManagement/Provider/{parentId}/LogNotes/{action}/{id}", New With {.controller = "ProviderLogNotes", .id = UrlParameter.Optional})

            context.MapRoute("ProviderStatusEntries", "CaseManagement/Provider/{parentId}/Status/{action}/{id}",
            New With {.controller = "ProviderStatusEntry", .id = UrlParameter.Optional})

            ' The key segment here is spelled parentID; model binding matches names without regard
            ' to case, so a parentId parameter still receives it.
            context.MapRoute("ProviderRequestForDocumentation", "CaseManagement/Provider/{parentID}/RequestForDocumentation/{action}/{id}", New With {.controller = "ProviderRequestForDocumentation", .id = UrlParameter.Optional})

            ' Both the schedule id and ScheduleDetailView must be given; for example,
            ' Schedule/Enrollment/7/X calls Enrollment with id 7 and ScheduleDetailView X.
            context.MapRoute("ScheduleEnrollmentBase", "CaseManagement/Schedule/Enrollment/{id}/{ScheduleDetailView}",
                New With {.controller = "Schedule", .action = "Enrollment"})

            context.MapRoute("ProviderATSLogin", "CaseManagement/Provider/{parentId}/ATSLogin/{action}/{id}", New With {.controller = "ProviderATSLogin", .id = UrlParameter.Optional})

            ' Here parentId, ScheduleDetailView, action and paymentTypeCode are all required, in
            ' that order, and only the trailing id may be left off. The SaveScheduleChanges
            ' address below has one segment fewer, so it never matches this pattern.
            context.MapRoute("ScheduleEnrollment", "CaseManagement/Schedule/{parentId}/Enrollment/{ScheduleDetailView}/{action}/{paymentTypeCode}/{id}",
                New With {.controller = "ScheduleEnrollment", .id = UrlParameter.Optional})

            context.MapRoute("ScheduleEnrollment_SaveChanges", "CaseManagement/Schedule/{parentId}/Enrollment/SaveScheduleChanges/{ScheduleDetailView}",
            New With {.controller = "ScheduleEnrollment", .action = "SaveScheduleChanges"})

            context.MapRoute("ScheduleOtherRate", "CaseManagement/Schedule/{parentId}/OtherRates/{action}/{id}",
                New With {.controller = "ScheduleOtherRate", .id = UrlParameter.Optional})

            context.MapRoute("ScheduleNOACertificate", "CaseManagement/Schedule/{parentId}/NOACertificate/{action}/{id}",
                New With {.controller = "ScheduleNOACertificate", .id = UrlParameter.Optional})

            context.MapRoute("ScheduleFixedFee", "CaseManagement/Schedule/{parentId}/FixedFees/{action}/{id}",
                New With {.controller = "ScheduleFixedFee", .id = UrlParameter.Optional})

            ' This must stay above ScheduleRoute, which would read Schedule/Add/5 as action Add
            ' with id 5 instead of parentId 5.
            context.MapRoute("NewScheduleWithChild", "CaseManagement/Schedule/Add/{parentId}",
                New With {.controller = "Schedule", .action = "Add"})

            ' Any remaining Schedule address runs the named action on Schedule, with an optional
            ' id.
            context.MapRoute("ScheduleRoute", "CaseManagement/Schedule/{action}/{id}",
                New With {.controller = "Schedule", .id = UrlParameter.Optional})

            ' This catch-all for the rest of the area stays last because it matches any
            ' CaseManagement address with one to three further segments; the action defaults to
            ' Index and id is optional.
            context.MapRoute("CaseManagement_default", "CaseManagement/{controller}/{action}/{id}",
                New With {.action = "Index", .id = UrlParameter.Optional}
            )
        End Sub
    End Class
End Namespace
