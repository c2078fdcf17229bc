' Fills a section report and its subreports. As each row is fetched, the phone and zip code fields
' are rewritten through Utilities helpers. When the report starts, its parameters become SQL
' parameters, and stored procedures run with them to fill seven subreports. The same parameter
' list feeds every subreport. Each employment/school subreport gets its own copy of that list with
' an extra parent-type parameter, set to 1 for one and 0 for the other, and is attached only when
' its first table has rows.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.Document

Partial Public Class NineDataElementsReport_Default

    ''' <summary>
    ''' Runs for each data row before it is bound, so the reformatted values replace the raw ones.
    ''' Each field is read, passed through a Utilities helper and written back into the same field.
    ''' </summary>
    Private Sub NineDataElementsReport_Default_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData

        Fields("PrimaryHomePhone").Value = Utilities.FixPhoneFormat(Fields("PrimaryHomePhone").Value)
        Fields("PrimaryCellPhone").Value = Utilities.FixPhoneFormat(Fields("PrimaryCellPhone").Value)
        Fields("SecondaryHomePhone").Value = Utilities.FixPhoneFormat(Fields("SecondaryHomePhone").Value)
        Fields("SecondaryCellPhone").Value = Utilities.FixPhoneFormat(Fields("SecondaryCellPhone").Value)
        Fields("ZipCode").Value = Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")

    End Sub

    Private Sub NineDataElementsReport_Default_ReportStart(sender As Object, e As System.EventArgs) Handles Me.ReportStart
        ' Start by capturing the parameters as Data.SqlClient.SqlParamters
        Dim sqlParameters As New List(Of System.Data.SqlClient.SqlParameter)
        ' Each report parameter is converted to its declared type. An empty result is swapped for
        ' DBNull.Value so the procedure receives a SQL NULL.
        For Each oParam In MyBase.Parameters
            sqlParameters.Add(New SqlClient.SqlParameter(oParam.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(oParam.Value, oParam.Type), DBNull.Value)))
        Next

        ' Each subreport gets a new DatabaseUtilities instance and its own ToArray copy of the
        ' shared list. All the procedures run here in ReportStart, before the main report renders.
        subChildBirthday.Report = New NineDataElementsReport_Default_ChildBirthday With {
            .DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptNineDataElements_Birthday", sqlParameters.ToArray),
            .DataMember = "TableName"
        }

        subChildHours.Report = New NineDataElementsReport_Default_ChildHours With {
            .DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptNineDataElements_Child", sqlParameters.ToArray),
            .DataMember = "TableName"
        }

        subNeedStatus.Report = New NineDataElementsReport_Default_NeedStatus With {
            .DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptNineDataElements_NeedStatus", sqlParameters.ToArray),
            .DataMember = "TableName"
        }

        subProvider.Report = New NineDataElementsReport_Default_Provider With {
            .DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptNineDataElements_Provider", sqlParameters.ToArray),
            .DataMember = "TableName"
        }

        subRates.Report = New NineDataElementsReport_Default_Rates With {
            .DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptNineDataElements_Rates", sqlParameters.ToArray),
            .DataMember = "TableName"
        }

        ' Two different School/Employer subreports/datasets
        Dim sqlParamsPrimary As New List(Of System.Data.SqlClient.SqlParameter)
        ' This is a new list, so adding the parent-type parameter leaves sqlParameters unchanged
        ' for the other subreports.
        sqlParamsPrimary.AddRange(sqlParameters)
        ' Parent type 1 selects the primary rows. The secondary block below calls the same
        ' procedure with 0.
        sqlParamsPrimary.Add(New SqlClient.SqlParameter("@criParentTypeID", 1))
        Dim srEmploymentSchoolPrimary As New NineDataElementsReport_Default_EmploymentSchool1 With {
            .DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptNineDataElements_EmploymentSchool", sqlParamsPrimary.ToArray),
            .DataMember = "TableName"
        }
        ' Copies the SQL parameters onto the subreport's own Parameters collection with prompting
        ' turned off. An empty value becomes an empty string, so the subreport can read the values
        ' without asking the user.
        For Each param In sqlParamsPrimary
            srEmploymentSchoolPrimary.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {.Key = param.ParameterName, .Type = param.SqlDbType, .Value = Utilities.DefaultIfEmpty(param.Value, ""), .PromptUser = False})
        Next
        ' With zero rows in the first table, subEmploymentSchoolHours is not given this report.
        If srEmploymentSchoolPrimary.DataSource.Tables(0).rows.count > 0 Then
            subEmploymentSchoolHours.Report = srEmploymentSchoolPrimary
        End If

        Dim sqlParamsSecondary As New List(Of System.Data.SqlClient.SqlParameter)
        sqlParamsSecondary.AddRange(sqlParameters)
        ' Repeats the primary steps with parent type 0 for the second employment/school subreport.
        sqlParamsSecondary.Add(New SqlClient.SqlParameter("@criParentTypeID", 0))
        Dim srEmploymentSchoolSecondary As New NineDataElementsReport_Default_EmploymentSchool2 With {
            .DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptNineDataElements_EmploymentSchool", sqlParamsSecondary.ToArray),
            .DataMember = "TableName"
        }
        For Each param In sqlParamsSecondary
            srEmploymentSchoolSecondary.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {.Key = param.ParameterName, .Type = param.SqlDbType, .Value = Utilities.DefaultIfEmpty(param.Value, ""), .PromptUser = False})
        Next
        ' The row check works the same way here, leaving subEmploymentSchoolHours2 unassigned when
        ' the secondary result is empty.
        If srEmploymentSchoolSecondary.DataSource.Tables(0).rows.count > 0 Then
            subEmploymentSchoolHours2.Report = srEmploymentSchoolSecondary
        End If
    End Sub
End Class
