''' <summary>
''' Manages certificates linked to schedules, adding permission checks on top of the base
''' entity-list repository. Each public read or write first checks view, add or delete rights
''' through SecurityValidations. Create, Delete and Update first look up the schedule's family
''' division, family and provider through SetFamilyDivisionID; Create and Delete then check division
''' and data-restriction rights. Reads load each certificate together with its report type and
''' schedule links. Creation runs through the InsertCertificate routine and then reloads the new row
''' with Find. Defaults for new certificates come from system options read through
''' DatabaseUtilities.
''' </summary>
Public Class ScheduleNOACertificateRepository
    Inherits EntityListRepository(Of Certificate)

    ''' <summary>
    ''' Holds the validator built in the constructor; the same instance is set as PrimaryValidator,
    ''' which Create runs before inserting.
    ''' </summary>
    Public ScheduleNOACertificateValidations As ScheduleNOACertificateValidator

    ''' <summary>
    ''' The validator is built only after base construction because it takes Me. SetFamilyDivisionID
    ''' runs before Initialize, so the schedule's division, family and provider are already set when
    ''' Initialize runs. With the default scheduleID of 0 and no matching schedule, those fields are
    ''' left unchanged.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional ByVal scheduleID As Integer = 0)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "ScheduleNOACertificateForm"
        ' These messages are passed to the HasAddRights, HasDeleteRights, HasEditRights and
        ' HasViewRights checks and come back through ErrorSummary when a check fails.
        Me.CannotAddMessage = "You do not have permission to add a new rate."
        Me.CannotDeleteMessage = "You do not have permission to delete rates."
        Me.CannotEditMessage = "You do not have permission to edit rates."
        Me.CannotViewMessage = "You do not have permission to view rates."


        ScheduleNOACertificateValidations = New ScheduleNOACertificateValidator(Me)
        Me.PrimaryValidator = ScheduleNOACertificateValidations

        Me.EntityGroup = "ScheduleFixedFees"

        SetFamilyDivisionID(scheduleID)
        Initialize()
    End Sub

    ''' <summary>
    ''' Returns Nothing when no certificate has the given ID. Throws ModelValidationException when
    ''' the user lacks view rights.
    ''' </summary>
    Public Overrides Function Find(ByVal id As Integer) As Certificate
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Me.Entities.Certificates.Include("CertificateReportType").Include("CertificateSchedules").Where(Function(e) e.ID = id).FirstOrDefault()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional ByVal parentId As Integer = 0) As List(Of Certificate)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' parentId is a schedule ID. Only certificates that have a CertificateSchedules row
            ' for that schedule are kept. The newest CreationDate comes first, and ties are broken
            ' by the higher ID.
            Return Me.Entities.Certificates.Include("CertificateReportType").Include("CertificateSchedules").Where(Function(i) Me.Entities.CertificateSchedules.Where(Function(s) s.ScheduleID = parentId).Select(Function(s) s.CertificateID).Contains(i.ID)).OrderByDescending(Function(e) e.CreationDate).ThenByDescending(Function(e) e.ID).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function [New]() As Certificate
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' Builds an unsaved certificate whose report type comes from the mapped
            ' CertificateFormat option and whose PrintAddress comes from its own system option.
            Return New Certificate() With {.CertificateReportTypeID = GetCertificateOptionMappedID(), .PrintAddress = GetPrintAddressOption()}
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Checks run in a fixed order: add rights, division, the family restriction, the provider
    ''' restriction, custom properties, then the primary validator. The first check that fails
    ''' throws with its own message. The division check is computed before the add-rights check but
    ''' is reported only after it.
    ''' </summary>
    Public Overloads Function Create(ByVal record As Certificate, ParentId As Integer) As Certificate
        ' oEntity is typed Object, so the property reads further down are late-bound and depend on
        ' record's runtime type.
        Dim oEntity = New Object
        record.CertificateSchedules.Add(New CertificateSchedule() With {.ScheduleID = ParentId})
        oEntity = record
        Dim sTableName As String = oEntity.GetType().Name
        ' Finds the conceptual-model entity set whose element type name matches the record's type.
        ' First throws InvalidOperationException when no set matches.
        Dim metadata = Entities.MetadataWorkspace.GetEntityContainer(Entities.DefaultContainerName, System.Data.Entity.Core.Metadata.Edm.DataSpace.CSpace).BaseEntitySets.Where(Function(meta) meta.ElementType.Name = sTableName)
        Dim TableName = metadata.Select(Function(meta) meta.Name).First()

        Dim initValid = True

        ' Resets division, family and provider from ParentId. If that schedule does not exist, the
        ' values from the constructor stay in place.
        SetFamilyDivisionID(ParentId)
        If Not SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add") Then
            initValid = False
        End If

        Dim securityValid As Boolean = SecurityValidations.HasAddRights(CannotAddMessage, 0)

        If securityValid Then
            If initValid Then
                ' The numeric argument selects what the restriction applies to: 0 is paired with
                ' the family ID and 1 with the provider ID, as the two error messages show.
                Dim accessValid As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)

                If accessValid Then
                    Dim accessValidProv As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 1, UserProviderID)

                    If accessValidProv Then
                        Dim isCustomValid As Boolean = Me.CustomPropertiesValidations.Validate(oEntity)

                        If isCustomValid Then
                            Dim isValid As Boolean = Me.PrimaryValidator.Validate(record)

                            If isValid Then

                                Dim CreationDate As Date = oEntity.CreationDate
                                Dim EffectiveDate As Date = oEntity.EffectiveDate
                                Dim RequireActiveSchedule As Boolean = oEntity.RequireActiveSchedule
                                Dim Notes As String = oEntity.Notes
                                Dim CertificateReportTypeID As Byte = oEntity.CertificateReportTypeID
                                Dim PrintAddress As Byte = oEntity.PrintAddress
                                Dim Spanish As Boolean = oEntity.Spanish
                                Dim Amendment As Boolean = oEntity.Amendment
                                Dim IncludeAllChildren As Boolean = oEntity.IncludeAllChildren


                                ' ParentId and UserID go straight to the InsertCertificate
                                ' function import. The first value it returns is treated as the
                                ' new ID and re-read through Find, which applies the view-rights
                                ' check again.
                                Dim ID As Integer = Entities.InsertCertificate(ParentId, CreationDate, EffectiveDate, RequireActiveSchedule, Notes, CertificateReportTypeID, PrintAddress, Spanish, Amendment, IncludeAllChildren, UserID).FirstOrDefault()


                                Return Me.Find(ID)
                            Else

                                Throw New ModelValidation.ModelValidationException(Me.CreateExceptionMessage)

                            End If
                        Else

                            Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)

                        End If

                    Else

                        Throw New ModelValidation.ModelValidationException("You do not have permission to add data for this provider.")

                    End If


                Else

                    Throw New ModelValidation.ModelValidationException("You do not have permission to add data for this family.")

                End If

            Else

                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")

            End If
        Else

            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        End If

    End Function

    ''' <summary>
    ''' The division is taken from the certificate's first schedule link. With no link,
    ''' GetScheduleID returns 0, the lookup finds nothing, and the earlier division stays in place.
    ''' The spmCertificate_Delete routine does the removal, and True is returned once that call
    ''' finishes.
    ''' </summary>
    Public Overrides Function Delete(ByVal record As Certificate) As Boolean
        Dim initValid As Boolean = True
        SetFamilyDivisionID(GetScheduleID(record.ID))

        If Not SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete") Then
            initValid = False
        End If

        Dim securityValid As Boolean = SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0)

        If securityValid Then
            If initValid Then
                Me.Entities.spmCertificate_Delete(record.ID, UserID)
                Return True
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            ' Marks the validator invalid before throwing, so its ErrorSummary reflects the failed
            ' delete check.
            SecurityValidations.IsValid = False
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update(ByVal record As Certificate) As Certificate
        ' Sets the division context from the linked schedule, then leaves the rights checks and
        ' saving to the base Update.
        SetFamilyDivisionID(GetScheduleID(record.ID))

        Return MyBase.Update(record)
    End Function

    ''' <summary>
    ''' Returns Nothing when the schedule does not exist or has no start date.
    ''' </summary>
    Public Function getScheduleStartDate(ByVal ScheduleId As Integer) As Date?
        Return Me.Entities.Schedules.Where(Function(e) e.ID = ScheduleId).Select(Function(e) e.StartDate).FirstOrDefault()
    End Function


    Private Sub SetFamilyDivisionID(ByVal scheduleID As Integer)
        ' Include("Child.Family") loads the child and family with the schedule, so DivisionID and
        ' FamilyID can be read without extra queries. The fields change only when the schedule is
        ' found.
        Dim schedule As Schedule = Me.Entities.Schedules.Include("Child.Family").Where(Function(c) c.ID = scheduleID).FirstOrDefault
        If schedule IsNot Nothing Then
            familyDivisionID = schedule.Child.Family.DivisionID
            UserFamilyID = schedule.Child.FamilyID
            UserProviderID = schedule.ProviderID
        End If
    End Sub

    Private Function GetScheduleID(ByVal certificateID As Integer) As Integer
        ' Only the first link is used; if a certificate is linked to several schedules, the others
        ' are ignored here.
        Dim sch As CertificateSchedule = Me.Entities.CertificateSchedules.Where(Function(c) c.CertificateID = certificateID).FirstOrDefault
        If sch IsNot Nothing Then
            Return sch.ScheduleID
        Else
            Return 0
        End If
    End Function

    Public Function GetNOATemplateListing(ByVal NOATypeID As Integer, ByVal Spanish As Boolean) As List(Of ProviderNOATemplate)
        Return Me.CAREDataRepository.ProviderNOATemplates(NOATypeID, Spanish)
    End Function

    Public Function IsEffective(ByVal EffectiveDate As Date, ByVal ScheduleID As Integer) As Boolean
        ' Returns True only when the schedule exists and EffectiveDate falls between StartDate and
        ' StopDate, both ends inclusive. A missing start or stop date counts as open-ended, so a
        ' start before the effective date with no stop date gives True.
        Return Me.Entities.Schedules.Where(Function(e) e.ID = ScheduleID And (e.StartDate <= EffectiveDate Or e.StartDate = Nothing) And (e.StopDate >= EffectiveDate Or e.StopDate = Nothing)).FirstOrDefault IsNot Nothing
    End Function


    ''' <summary>
    ''' The flag is passed to the routine as 1 for assigned documents or 0 for unassigned ones, and
    ''' the rows are sorted by Name.
    ''' </summary>
    Public Function RequiredDocuments(ByVal CertificateID As Integer, ByVal assigned As Boolean) As List(Of ProviderRequiredDocument)

        If assigned Then
            Return Me.Entities.ScheduleProviderRequestDocumentation_RequiredDocuments(CertificateID, 1).OrderBy(Function(e) e.Name).ToList()
        Else
            'not assigned
            Return Me.Entities.ScheduleProviderRequestDocumentation_RequiredDocuments(CertificateID, 0).OrderBy(Function(e) e.Name).ToList()
        End If
    End Function

    ''' <summary>
    ''' Replaces the certificate's whole document set. Every existing row is deleted, then one row
    ''' is added per ID, and both steps are saved in a single SaveChanges. For example, existing
    ''' {4,7} with documentIDs {"7","9"} ends as {7,9}. An empty array leaves no documents. A
    ''' non-numeric ID makes CInt throw before anything is saved.
    ''' </summary>
    Public Function UpdateDocuments(ByVal CertificateID As Integer, ByVal documentIDs As String(), Optional ByVal ScheduleID As Integer = 0) As Boolean
        'add form provider documents related to this certification
        'remove any docs not selected for this certificate
        Dim docs = (From e In Me.Entities.ScheduleProviderRequiredDocuments Where e.CertificateID = CertificateID)
        For Each doc In docs
            Me.Entities.DeleteObject(doc)
        Next

        'add selected items
        If documentIDs.Count > 0 Then
            Dim d As ScheduleProviderRequiredDocuments
            For Each documentID As String In documentIDs
                d = New ScheduleProviderRequiredDocuments() With {
                    .ProviderRequiredDocumentID = CInt(documentID),
                    .CertificateID = CertificateID
                }
                Me.Entities.ScheduleProviderRequiredDocuments.AddObject(d)
            Next
        End If

        Me.Entities.SaveChanges()
        Return True

    End Function

    Public Function GetCertificateOptionID() As Integer
        Dim db As New DatabaseUtilities(CType(Me.Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
        ' Returns the raw CertificateFormat option, or 0 when the option is empty.
        Return CInt(Utilities.DefaultIfEmpty(db.GetSystemOption("CertificateFormat"), 0))
    End Function

    Public Function GetCertificateOptionMappedID() As Integer
        Dim db As New DatabaseUtilities(CType(Me.Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
        ' TemplateChoiceId is Object, so each comparison is late-bound. Option 3 maps to 5 and
        ' option 8 to 12. An empty option becomes 0, falls through to the final branch, and gives
        ' 2, the same as option 1.
        Dim TemplateChoiceId As Object = Utilities.DefaultIfEmpty(db.GetSystemOption("CertificateFormat"), 0)
        If (TemplateChoiceId = 1) Then
            Return 2

        ElseIf (TemplateChoiceId = 2) Then
            Return 3

        ElseIf (TemplateChoiceId = 3) Then
            Return 5


        ElseIf (TemplateChoiceId = 4) Then
            Return 6


        ElseIf (TemplateChoiceId = 5) Then
            Return 8

        ElseIf (TemplateChoiceId = 6) Then
            Return 9
        ElseIf (TemplateChoiceId = 7) Then
            Return 11

        ElseIf (TemplateChoiceId = 8) Then
            Return 12
        ElseIf (TemplateChoiceId = 9) Then
            Return 13
        ElseIf (TemplateChoiceId = 10) Then
            Return 14
        ElseIf (TemplateChoiceId = 11) Then
            Return 15
        Else ' 12 (the default certificate's Windows layouts), and no or an unknown format, which the reports print as the default
            Return 2
        End If


    End Function

    ''' <summary>
    ''' Returns Nothing for any FormatID without a case, including 9, 12 and 0.
    ''' </summary>
    Public Function GetCertificateOptionName(ByVal FormatID As Integer) As String
        Dim Format As String = Nothing

        Select Case FormatID
            Case 1
                Format = "Default"

            Case 2
                Format = "Combined"

            Case 3
                Format = "Lakeview Education Office"

            Case 4
                Format = "MIMEZA's RenroRio"

            Case 5
                Format = "Harbor Services"

            Case 6
                Format = "Sunflower"

            Case 7
                Format = "TALREVAN"

            Case 8
                Format = "GARNEVIA"

            Case 10
                Format = "Belvolin"

            Case 11
                Format = "Maple Region Education Office"
        End Select

        Return Format
    End Function

    Public Function GetPrintAddressOption() As Integer
        Dim db As New DatabaseUtilities(CType(Me.Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
        ' Follows the same pattern as GetCertificateOptionID and supplies the default PrintAddress
        ' used in New, or 0 when the option is empty.
        Return CInt(Utilities.DefaultIfEmpty(db.GetSystemOption("ProviderNOACertificateProviderAddress"), 0))
    End Function

End Class
