' Builds a per-child immunization worksheet as an ActiveReports section report, with counted
' totals for each status and vaccine column. DataInitialize registers a calculated ChildName
' field, FetchData fills it for each record, and ReportStart uses the _Confidential parameter to
' choose between showing the child ID and showing the name. Each Detail1 format adds to running
' subtotal boxes, and the gfVaccinesCount format copies those subtotals into two sets of total
' controls and computes two sums. The footer reads whatever the detail events have accumulated by
' the time it formats, so that order of events carries the counts.
Imports GrapeCity.ActiveReports

Partial Public Class AnnualImmunizationReport_Worksheet
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Shown only when the report runs in confidential mode, in place of the name controls.
    ''' </summary>
    Private WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Its visibility follows the same rule as txtChildName: hidden when _Confidential is true.
    ''' </summary>
    Private WithEvents txt As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The lblTotal* labels are not computed here; gfVaccinesCount_Format copies the matching
    ''' txtSubTotal* value into each one.
    ''' </summary>
    Private WithEvents lblTotalHib As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalVar As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalHepB As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalMMR As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalDTP As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalPolio As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalOverDue As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalTME As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalCond As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalIEP As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalPME As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalPBE As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalAllReq As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The txtSubTotal* boxes act as counters: Detail1_Format adds 0 or 1 to each one per record,
    ''' and the footer reads the results.
    ''' </summary>
    Private WithEvents txtSubTotalHib As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubTotalVar As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubTotalHepB As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubTotalMMR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubTotalDTP As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubTotalPolio As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubTotalOverDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubTotalTME As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubTotalCond As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubTotalIEP As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubTotalPME As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubTotalPBE As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubTotalAllReq As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The _2 controls are a second copy of the totals and are declared as TextBoxes despite the
    ''' lbl prefix; the footer sums are computed from them, not from the first set.
    ''' </summary>
    Private WithEvents lblTotalCond_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalTME_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label103 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalOverDue_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Receives the sum of the children total and six status counts, computed in
    ''' gfVaccinesCount_Format.
    ''' </summary>
    Private WithEvents lblTotalAtoG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label108 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' The field must be added before any record is read so that FetchData can assign
    ''' Fields("ChildName") for every row.
    ''' </summary>
    Private Sub AnnualImmunizationReport_Worksheet_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("ChildName")
    End Sub

    Private Sub AnnualImmunizationReport_Worksheet_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Runs once per fetched record and combines LastName and FirstName through
        ' Utilities.FixName, passing 0 as its third argument.
        Fields("ChildName").Value = Utilities.FixName(Fields("LastName").Value, Fields("FirstName").Value, 0)
    End Sub

    Private Sub AnnualImmunizationReport_Worksheet_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' The three lines read the same parameter, so exactly one of ID or name is visible for any
        ' run.
        txtChildID.Visible = CBool(Parameters("_Confidential").Value)
        txtChildName.Visible = Not CBool(Parameters("_Confidential").Value)
        txt.Visible = Not CBool(Parameters("_Confidential").Value)
        Document.Printer.PrinterName = ""

    End Sub

    ''' <summary>
    ''' Runs when the vaccine-count section formats, so it sees the subtotals built up by the detail
    ''' rows formatted before it.
    ''' </summary>
    Private Sub gfVaccinesCount_Format(sender As Object, e As EventArgs) Handles gfVaccinesCount.Format

        lblTotalAllReq.Value = txtSubTotalAllReq.Value
        lblTotalPBE.Value = txtSubTotalPBE.Value
        lblTotalPME.Value = txtSubTotalPME.Value
        lblTotalIEP.Value = txtSubTotalIEP.Value
        lblTotalCond.Value = txtSubTotalCond.Value
        lblTotalTME.Value = txtSubTotalTME.Value
        lblTotalOverDue.Value = txtSubTotalOverDue.Value
        lblTotalPolio.Value = txtSubTotalPolio.Value
        lblTotalDTP.Value = txtSubTotalDTP.Value
        lblTotalMMR.Value = txtSubTotalMMR.Value
        lblTotalHepB.Value = txtSubTotalHepB.Value
        lblTotalVar.Value = txtSubTotalVar.Value
        lblTotalHib.Value = txtSubTotalHib.Value

        ' Fills the second set of totals; the sums below read only these _2 controls.
        txtTotalAllReq_2.Value = txtSubTotalAllReq.Value
        lblTotalPBE_2.Value = txtSubTotalPBE.Value
        lblTotalPME_2.Value = txtSubTotalPME.Value
        lblTotalIEP_2.Value = txtSubTotalIEP.Value
        lblTotalCond_2.Value = txtSubTotalCond.Value
        lblTotalTME_2.Value = txtSubTotalTME.Value
        lblTotalOverDue_2.Value = txtSubTotalOverDue.Value
        lblTotalPolio_2.Value = txtSubTotalPolio.Value
        lblTotalDTP_2.Value = txtSubTotalDTP.Value
        lblTotalMMR_2.Value = txtSubTotalMMR.Value
        lblTotalHepB_2.Value = txtSubTotalHepB.Value
        lblTotalVar_2.Value = txtSubTotalVar.Value
        lblTotalHib_2.Value = txtSubTotalHib.Value

        ' Missing-vaccine total covers only the six per-vaccine counts, each passed through
        ' DefaultIfEmpty with a 0 default and then CInt. Example: if Polio 2 and DTP 1 have values
        ' and the others give 0, the total is 3.
        lblTotalMissingVac.Value = CInt(Utilities.DefaultIfEmpty(lblTotalPolio_2.Value, 0)) + CInt(Utilities.DefaultIfEmpty(lblTotalDTP_2.Value, 0)) + CInt(Utilities.DefaultIfEmpty(lblTotalMMR_2.Value, 0)) + CInt(Utilities.DefaultIfEmpty(lblTotalHepB_2.Value, 0)) + CInt(Utilities.DefaultIfEmpty(lblTotalVar_2.Value, 0)) + CInt(Utilities.DefaultIfEmpty(lblTotalHib_2.Value, 0))

        ' Adds the children total to the PBE, PME, IEP, Cond, TME and OverDue counts; AllReq and
        ' the vaccine counts are left out. Example: if children is 10, PBE 1, OverDue 2 and the
        ' rest are 0, the result is 13.
        lblTotalAtoG.Value = CInt(Utilities.DefaultIfEmpty(lblTotalChildren_2.Value, 0)) + CInt(Utilities.DefaultIfEmpty(lblTotalPBE_2.Value, 0)) + CInt(Utilities.DefaultIfEmpty(lblTotalPME_2.Value, 0)) + CInt(Utilities.DefaultIfEmpty(lblTotalIEP_2.Value, 0)) + CInt(Utilities.DefaultIfEmpty(lblTotalCond_2.Value, 0)) + CInt(Utilities.DefaultIfEmpty(lblTotalTME_2.Value, 0)) + CInt(Utilities.DefaultIfEmpty(lblTotalOverDue_2.Value, 0))


    End Sub

    ''' <summary>
    ''' Counts presence, not value: any non-DBNull column adds 1, so a stored 0 or false still
    ''' counts. The NOTAllDTD column feeds the DTP subtotal.
    ''' </summary>
    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        txtSubTotalAllReq.Value += If(Fields("AllReqVac").Value Is DBNull.Value, 0, 1)
        txtSubTotalPBE.Value += If(Fields("PBE").Value Is DBNull.Value, 0, 1)
        txtSubTotalPME.Value += If(Fields("PME").Value Is DBNull.Value, 0, 1)
        txtSubTotalIEP.Value += If(Fields("IEP").Value Is DBNull.Value, 0, 1)
        txtSubTotalCond.Value += If(Fields("Cond").Value Is DBNull.Value, 0, 1)
        txtSubTotalTME.Value += If(Fields("TME").Value Is DBNull.Value, 0, 1)
        txtSubTotalOverDue.Value += If(Fields("OverDue").Value Is DBNull.Value, 0, 1)
        txtSubTotalPolio.Value += If(Fields("NOTALLPolio").Value Is DBNull.Value, 0, 1)
        txtSubTotalDTP.Value += If(Fields("NOTAllDTD").Value Is DBNull.Value, 0, 1)
        txtSubTotalMMR.Value += If(Fields("NOTAllMMR").Value Is DBNull.Value, 0, 1)
        txtSubTotalHepB.Value += If(Fields("NOTAllHep").Value Is DBNull.Value, 0, 1)
        txtSubTotalVar.Value += If(Fields("NOTAllVAR").Value Is DBNull.Value, 0, 1)
        txtSubTotalHib.Value += If(Fields("NOTAllHib").Value Is DBNull.Value, 0, 1)

    End Sub

End Class
