' Checks that the Spanish family certificate prints rows from its certificate-text sub-report,
' which reads the database, next to a main report fed only by an in-memory DataSet. A certificate
' text with a unique Spanish text is saved first through the entity context. The report is then
' bound to the one-row table and given its parameters. Finally the rendered PDF text is searched
' for the outputs of both reports and their order.
Imports System.Data
Imports CAREData

''' <summary>
''' A sub-report with its own data: the Spanish family certificate fills its certificate-text sub-report, in the
''' provider footer, from srptCertificate_Text_Spanish on the database (tools/db.sh), while the main report runs
''' over the DataSet the test builds.
''' </summary>
Public Class SubReportTest

    <Fact>
    Public Sub CertificateTextSubReportPrintsItsOwnRowsInTheProviderFooter()
        Dim spanish = "Texto " & TestData.UniqueText()
        Using db As New CAREEntities
            ' The unique Spanish text is the string the PDF is searched for, so a certificate row
            ' left by an earlier run cannot make the assertions pass.
            db.CertificateTexts.AddObject(New CertificateText With {.Text = "Text " & spanish, .CertificateTextSpanish = spanish, .Amendment = False})
            db.SaveChanges()
        End Using

        Dim ds As New DataSet()
        Dim t = ds.Tables.Add("TableName")
        ' Every column named here is added untyped (string), and BirthDate and PaidByParent are
        ' added afterwards with their own types; the row below fills only a handful, leaving the
        ' rest DBNull.
        For Each c In ("RateBook,Dinner,SeverelyHandicapped,Evening,Saturday,Variable,RateType,StartTime,StopTime,Hours,WeeklyHours," &
                       "FullTimeRate,PartTimeRate,FullTimeCoPay,PartTimeCoPay,ProgramCode,ScheduleDetailID,Sunday,Monday,Tuesday,Wednesday," &
                       "Thursday,Friday,Weekend,SpecialNeeds,ExceptionalNeeds,Breakfast,Lunch,Snack,ProviderID,ProviderPayeeName,ProviderType," &
                       "Memo,FeeAmount,FeeDate,AboveRMR,NonZeroCoPay,PayEnrolled,PayActual,SiblingDiscount,SpecialistLastNameSort,ScheduleType," &
                       "TotalHours,SpecialistFirstNameSort,ProgramSort,ParentLastNameSort,AgencyName,Address1,AgencyCSZ,SpecialistName,FamilyID," &
                       "ParentPrintAddress,ParentPrintCityStateZip,PartTimeFee,FullTimeFee,FeeRateTypeSpanish,ChildID,StartDate,StopDate,GroupID," &
                       "AgencyPhone,Extension,ParentFirstName,ParentLastName,FirstName,LastName,ProviderAddress1,ProviderAddress2,ProviderCity," &
                       "ProviderState,ProviderZipCode").Split(","c)
            t.Columns.Add(c)
        Next
        t.Columns.Add("BirthDate", GetType(Date))
        t.Columns.Add("PaidByParent", GetType(Boolean))
        Dim row = t.NewRow()
        row("ProviderID") = "42"
        row("ProviderPayeeName") = "Sunny Days Center"
        row("FirstName") = "Ann"
        row("LastName") = "Lee"
        row("ParentFirstName") = "Mia"
        row("ParentLastName") = "Lee"
        row("BirthDate") = New Date(2018, 5, 1)
        row("PaidByParent") = True
        row("GroupID") = "1"
        t.Rows.Add(row)

        Dim report As New CAREWeb.CertificateFamilyReport_Default_Windows_Spanish() With {.DataSource = ds, .DataMember = "TableName"}
        ' Each parameter is written as Key=Value and split at the "=", so a value must not itself
        ' hold one; PromptUser False keeps the report from asking for it.
        For Each p In {"_CertificateHideScheduleStop=False", "_ReportTitle=1", "_RateExceedsRMR=False", "_NonZeroCoPay=False"}
            Dim kv = p.Split("="c)
            report.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {.Key = kv(0), .Value = kv(1), .PromptUser = False})
        Next
        ' PdfText renders the report and gives back the text the assertions below search.
        Dim text = ReportTests.PdfText(report)

        ' The parent's own row, then the sub-report's row below it in the provider footer.
        Assert.Contains("Sunny Days Center", text)
        Assert.Contains(spanish, text)
        Assert.True(text.IndexOf(spanish) > text.IndexOf("Sunny Days Center"))
    End Sub
End Class
