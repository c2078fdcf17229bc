' Prints a batch of family notices, one per detail row of the outer section report, by choosing
' for each row a stored procedure and a matching layout and hosting that layout in the subNOA
' subreport control. At report start the ZENROVEX and DALLAFEN format settings are copied from the
' report parameters into fields. Detail_Format then combines those settings with the row's notice
' type, its language check box and its notice-kind check boxes to pick the procedure and layout
' pair. The chosen procedure runs with the row's notice ID, its data set becomes the subreport's
' data source, and the outer report's parameters are copied onto the subreport. Detail_Format also
' saves the row's family ID in a field, which PageFooter_Format reads to show it on Family Letter
' pages.
Option Strict Off

Imports System.Data.SqlClient

''' <summary>
''' The outer report supplies only the per-row keys and flags. Each notice's content comes from the
''' subreport that Detail_Format builds for that row.
''' </summary>
Public Class FamilyNOAReport_Bulk

    ''' <summary>
    ''' These hold the configured ZENROVEX and DALLAFEN formats, read once at report start and reused for
    ''' every row.
    ''' </summary>
    Dim noaFormatZENROVEX As Enumerations.FamilyNOAReport_ZENROVEX_Format
    Dim noaFormatZALDEMEX As Enumerations.FamilyNOAReport_ZALDEMEX_Format
    Dim noaFormatDALLAFEN As Enumerations.FamilyNOAReport_DALLAFEN_Format
    ''' <summary>
    ''' Written by Detail_Format for every row and read by PageFooter_Format. When the footer
    ''' formats, it therefore holds the family ID of the last detail row formatted before it.
    ''' </summary>
    Dim familyFooterID As Integer

    ''' <summary>
    ''' A fresh report instance is assigned here for each row. Because the field is declared
    ''' WithEvents, each new assignment moves the ReportEnd handler onto the new instance.
    ''' </summary>
    Private WithEvents noaReport As GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Runs once for each record of the outer report. It must leave noaReport fully built and
    ''' attached to subNOA, or, in the one Consortium case, hide the section, before the row prints.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' The notice ID comes from a bound text box on the row. It is used both as the stored
        ' procedure's key and as the subreport's @criNOAID parameter.
        Dim noaID As Integer = CInt(txtFamilyNOAID.Value)
        ' The Detail section is shared by every row, and the Consortium branch can hide it.
        ' Resetting it here keeps one hidden row from hiding all the rows after it.
        Detail.Visible = True

        ' The language is decided per row by this check box, unlike the format settings, which are
        ' fixed for the whole batch.
        Dim spanish As Boolean = chkSpanish.Checked

        ' Saved before any branch can exit, so that the footer still receives the ID when a row
        ' ends up hidden.
        familyFooterID = CInt(Fields("FamilyID").Value)

        'Format Fields for Parameter Block
        Dim fieldFormatProcedureName As String = ""

        ' The first parameter is the notice ID. Only the ST106 non-ELRATIA branch adds a second one.
        Dim [paramArray] As New List(Of SqlParameter)
        [paramArray].Add(New SqlParameter("@criNOAID", noaID))

        ' The type ID picks the agency family of layouts: 1 uses the ZENROVEX format, 2 and 4 the DALLAFEN
        ' format, 3 the request-for-documentation report, 5 the ZALDEMEX layout and 6 the family
        ' letter. Under Option Strict Off the comparison is late-bound, so the hidden text box
        ' value is converted before it is matched.
        Select Case txtFamilyNOATypeID.Value
            Case 1
                ' An enum value not listed below matches no Case and leaves both the procedure
                ' name and the report unassigned in this branch.
                Select Case noaFormatZENROVEX
                    Case Enumerations.FamilyNOAReport_ZENROVEX_Format.TALREVAN
                        fieldFormatProcedureName = "srptFamilyNOA_TALREVAN"
                        If spanish Then
                            noaReport = New FamilyNOAReport_ZENROVEX_TALREVANSpanish
                        Else
                            noaReport = New FamilyNOAReport_ZENROVEX_TALREVAN
                        End If
                    ' DradaBex has a single layout, so the language flag has no effect and the
                    ' notice prints in English.
                    Case Enumerations.FamilyNOAReport_ZENROVEX_Format.DradaBex
                        fieldFormatProcedureName = "srptFamilyNOA_MIRATIX"
                        noaReport = New FamilyNOAReport_ZENROVEX_DradaBex
                    Case Enumerations.FamilyNOAReport_ZENROVEX_Format.Standard
                        fieldFormatProcedureName = "srptFamilyNOA_Default"
                        If spanish Then
                            noaReport = New FamilyNOAReport_ZENROVEX_DefaultSpanish
                        Else
                            noaReport = New FamilyNOAReport_ZENROVEX_Default
                        End If
                    Case Enumerations.FamilyNOAReport_ZENROVEX_Format.StandardOriginal
                        fieldFormatProcedureName = "srptFamilyNOA_DefaultOriginal"
                        If spanish Then
                            noaReport = New FamilyNOAReport_ZENROVEX_DefaultOriginalSpanish
                        Else
                            noaReport = New FamilyNOAReport_ZENROVEX_DefaultOriginal
                        End If
                    ' StandardWindow loads the same procedure as Standard. Only the layout class
                    ' differs, so both layouts read the same data.
                    Case Enumerations.FamilyNOAReport_ZENROVEX_Format.StandardWindow
                        fieldFormatProcedureName = "srptFamilyNOA_Default"
                        If spanish Then
                            noaReport = New FamilyNOAReport_ZENROVEX_DefaultWindowSpanish
                        Else
                            noaReport = New FamilyNOAReport_ZENROVEX_DefaultWindow
                        End If
                    Case Enumerations.FamilyNOAReport_ZENROVEX_Format.Default_New
                        ' These flags come from the report's own parameters, not from the row's
                        ' check boxes. So every ZENROVEX Default_New notice in one batch gets the same
                        ' layout. The Ifs are not exclusive; when several flags are set, the last
                        ' one checked (Termination) wins, because each block overwrites both the
                        ' procedure name and the report.
                        If Utilities.DefaultIfEmpty(Parameters("@criInitialApproval").Value, False) Then
                            fieldFormatProcedureName = "srptFamilyNOA_ZENROVEX_Default_Approval"
                            If spanish Then
                                noaReport = New FamilyNOAReport_ZENROVEX_DefaultSpanish_Approval
                            Else
                                noaReport = New FamilyNOAReport_ZENROVEX_Default_Approval
                            End If
                        End If

                        If Utilities.DefaultIfEmpty(Parameters("@criChange").Value, False) Then
                            fieldFormatProcedureName = "srptFamilyNOA_ZENROVEX_Default_Change"
                            If spanish Then
                                noaReport = New FamilyNOAReport_ZENROVEX_DefaultSpanish_Change
                            Else
                                noaReport = New FamilyNOAReport_ZENROVEX_Default_Change
                            End If
                        End If

                        If Utilities.DefaultIfEmpty(Parameters("@criDelinquentFee").Value, False) Then
                            fieldFormatProcedureName = "srptFamilyNOA_ZENROVEX_Default_DelinquentFee"
                            If spanish Then
                                noaReport = New FamilyNOAReport_ZENROVEX_DefaultSpanish_DelinquentFees
                            Else
                                noaReport = New FamilyNOAReport_ZENROVEX_Default_DelinquentFees
                            End If
                        End If

                        If Utilities.DefaultIfEmpty(Parameters("@criDenied").Value, False) Then
                            fieldFormatProcedureName = "srptFamilyNOA_ZENROVEX_Default_Denial"
                            If spanish Then
                                noaReport = New FamilyNOAReport_ZENROVEX_DefaultSpanish_Denial
                            Else
                                noaReport = New FamilyNOAReport_ZENROVEX_Default_Denial
                            End If
                        End If

                        If Utilities.DefaultIfEmpty(Parameters("@criRecertification").Value, False) Then
                            fieldFormatProcedureName = "srptFamilyNOA_ZENROVEX_Default_Recertification"
                            If spanish Then
                                noaReport = New FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification
                            Else
                                noaReport = New FamilyNOAReport_ZENROVEX_Default_Recertification
                            End If
                        End If

                        If Utilities.DefaultIfEmpty(Parameters("@criTerminated").Value, False) Then
                            fieldFormatProcedureName = "srptFamilyNOA_ZENROVEX_Default_Termination"
                            If spanish Then
                                noaReport = New FamilyNOAReport_ZENROVEX_DefaultSpanish_Termination
                            Else
                                noaReport = New FamilyNOAReport_ZENROVEX_Default_Termination
                            End If
                        End If
                End Select
            Case 2
                ' Unlike the ZENROVEX Default_New flags, the check boxes below belong to the
                ' current row, so notices in one batch can differ. The blocks are not exclusive,
                ' and each one overwrites both the name and the report, so the last checked flag
                ' in source order wins.
                Select Case noaFormatDALLAFEN
                    ' VALSATRO shares this branch, and with it every TALREVAN procedure and
                    ' layout, apart from the ST112 override further down.
                    Case Enumerations.FamilyNOAReport_DALLAFEN_Format.TALREVAN, Enumerations.FamilyNOAReport_DALLAFEN_Format.VALSATRO
                        If chkChange.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_TALREVAN_ST114"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST114
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVAN_ST114
                            End If
                        End If
                        If chkDenied.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_TALREVAN_ST111"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST111
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVAN_ST111
                            End If
                        End If
                        If chkInitialApproval.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_TALREVAN_ST112"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST112
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVAN_ST112
                            End If
                        End If
                        ' VALSATRO, as its single print: the TALREVAN procedures and layouts, but its own ST112.
                        If chkInitialApproval.Checked AndAlso noaFormatDALLAFEN = Enumerations.FamilyNOAReport_DALLAFEN_Format.VALSATRO Then
                            fieldFormatProcedureName = "srptFamilyNOA_VALSATRO_ST112"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST112
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_VALSATRO_ST112
                            End If
                        End If
                        ' Terminated comes after Change, Denied and InitialApproval. A row with
                        ' both Denied and Terminated checked therefore prints the ST113 notice.
                        If chkTerminated.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_TALREVAN_ST113"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST113
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVAN_ST113
                            End If
                        End If
                        ' ReqRcpt, ReqChange and Checklist each have a procedure and layout pair
                        ' of their own (ST110, ST110B and ST110A). Of the three, Checklist is
                        ' tested last.
                        If chkReqRcpt.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_TALREVAN_ST110"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVAN_ST110
                            End If
                        End If

                        If chkReqChange.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_TALREVAN_ST110B"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110B
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVAN_ST110B
                            End If
                        End If

                        If chkChecklist.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_TALREVAN_ST110A"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110A
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVAN_ST110A
                            End If
                        End If

                        If chkPaymentChange.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_TALREVAN_ST115"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST115
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVAN_ST115
                            End If
                        End If
                        ' Referral is the last flag before Ineligibility. For example, a row with
                        ' Change and Referral checked first gets the ST114 pair and then has it
                        ' replaced by ST109.
                        If chkReferral.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_TALREVAN_ST109"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST109
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVAN_ST109
                            End If
                        End If
                        ' Ineligibility is tested last, so it overrides every other flag. It is
                        ' also the only notice here whose Spanish version loads its own procedure;
                        ' the other Spanish layouts reuse the English procedure.
                        If chkIneligibility.Checked Then
                            If spanish Then
                                fieldFormatProcedureName = "srptFamilyNOA_TALREVAN_ST116_Spanish"
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST116
                            Else
                                fieldFormatProcedureName = "srptFamilyNOA_TALREVAN_ST116"
                                noaReport = New FamilyNOAReport_DALLAFEN_TALREVAN_ST116
                            End If
                        End If
                    ' The ELRATIA branch has no blocks for ReqChange or Checklist, so a row with
                    ' only those flags checked gets no assignment here. Determination, which the
                    ' TALREVAN branch ignores, is handled here.
                    Case Enumerations.FamilyNOAReport_DALLAFEN_Format.ELRATIA
                        If chkChange.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_ELRATIA_ST114"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST114
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIA_ST114
                            End If
                        End If
                        If chkDenied.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_ELRATIA_ST111"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST111
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIA_ST111
                            End If
                        End If
                        If chkInitialApproval.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_ELRATIA_ST112"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST112
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIA_ST112
                            End If
                        End If
                        If chkTerminated.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_ELRATIA_ST113"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST113
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIA_ST113
                            End If
                        End If
                        ' Determination and ReqRcpt both load srptFamilyNOA_ELRATIA_ST110 and the same
                        ' layouts. When both are set, the result is identical either way.
                        If chkDetermination.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_ELRATIA_ST110"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST110
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIA_ST110
                            End If
                        End If
                        If chkReqRcpt.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_ELRATIA_ST110"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST110
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIA_ST110
                            End If
                        End If
                        If chkPaymentChange.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_ELRATIA_ST115"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST115
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIA_ST115
                            End If
                        End If
                        If chkReferral.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_ELRATIA_ST109"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST109
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIA_ST109
                            End If
                        End If
                        ' As in the TALREVAN branch, Ineligibility comes last, wins over every
                        ' other flag, and switches the procedure name for Spanish.
                        If chkIneligibility.Checked Then
                            If spanish Then
                                fieldFormatProcedureName = "srptFamilyNOA_ELRATIA_ST116_Spanish"
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST116
                            Else
                                fieldFormatProcedureName = "srptFamilyNOA_ELRATIA_ST116"
                                noaReport = New FamilyNOAReport_DALLAFEN_ELRATIA_ST116
                            End If
                        End If
                    ' Consortium has one procedure and one layout with no Spanish variant, and it
                    ' ignores every flag except Determination.
                    Case Enumerations.FamilyNOAReport_DALLAFEN_Format.Consortium
                        If Not chkDetermination.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_RivDALLAFEN"
                            noaReport = New FamilyNOAReport_DALLAFEN_Consortium
                        Else
                            ' The sub exits before the data load and before subNOA is set, so no
                            ' subreport is built for this row. Nothing prints for it, because the
                            ' section is hidden until the next row's reset.
                            Detail.Visible = False
                            Exit Sub
                        End If
                    Case Enumerations.FamilyNOAReport_DALLAFEN_Format.Standard
                        ' In the Standard DALLAFEN format, Change, Denied, Terminated and
                        ' PaymentChange all load srptFamilyNOA_ST111. They differ only in the
                        ' layout class. Those four, and InitialApproval, have no Spanish variant
                        ' and print in English whatever the language flag says.
                        If chkChange.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_ST111"
                            noaReport = New FamilyNOAReport_DALLAFEN_Default_ST114
                        End If
                        If chkDenied.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_ST111"
                            noaReport = New FamilyNOAReport_DALLAFEN_Default_ST111
                        End If
                        If chkInitialApproval.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_ST112"
                            noaReport = New FamilyNOAReport_DALLAFEN_Default_ST112
                        End If
                        If chkTerminated.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_ST111"
                            noaReport = New FamilyNOAReport_DALLAFEN_Default_ST113
                        End If
                        ' Only Determination, Referral and Ineligibility pick a layout by language
                        ' in this format. Inside this block the order of the two assignments does
                        ' not matter.
                        If chkDetermination.Checked Then
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_DefaultSpanish_ST110
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_Default_ST110
                            End If
                            fieldFormatProcedureName = "srptFamilyNOA_ST110"
                        End If
                        If chkPaymentChange.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_ST111"
                            noaReport = New FamilyNOAReport_DALLAFEN_Default_ST115
                        End If
                        If chkReferral.Checked Then
                            fieldFormatProcedureName = "srptFamilyNOA_ST109"
                            If spanish Then
                                noaReport = New FamilyNOAReport_DALLAFEN_DefaultSpanish_ST109
                            Else
                                noaReport = New FamilyNOAReport_DALLAFEN_Default_ST109
                            End If
                        End If
                        ' Tested last, so it overrides every other flag. As in the other DALLAFEN
                        ' formats, Spanish here uses a separate procedure.
                        If chkIneligibility.Checked Then
                            If spanish Then
                                fieldFormatProcedureName = "srptFamilyNOA_ST116_Spanish"
                                noaReport = New FamilyNOAReport_DALLAFEN_DefaultSpanish_ST116
                            Else
                                fieldFormatProcedureName = "srptFamilyNOA_ST116"
                                noaReport = New FamilyNOAReport_DALLAFEN_Default_ST116
                            End If
                        End If
                End Select
            ' The request-for-documentation report takes neither the format settings nor the
            ' language flag.
            Case 3
                fieldFormatProcedureName = "srptRequestForDocumentation"
                noaReport = New FamilyRequestForDocumentationReport
            ' ST106 notices are chosen by the DALLAFEN format setting alone. The row's check boxes
            ' play no part.
            Case 4
                Select Case noaFormatDALLAFEN
                    Case Enumerations.FamilyNOAReport_DALLAFEN_Format.ELRATIA
                        fieldFormatProcedureName = "srptFamilyNOA_ELRATIA_ST106"
                        If spanish Then
                            noaReport = New FamilyNOAReport_DALLAFEN_ELRATIA_ST106
                        Else
                            noaReport = New FamilyNOAReport_DALLAFEN_ELRATIA_ST106
                        End If
                    Case Enumerations.FamilyNOAReport_DALLAFEN_Format.VALSATRO
                        ' The Boolean value makes SqlParameter infer a bit parameter. The
                        ' procedure gets the same language choice that picks the layout below.
                        [paramArray].Add(New SqlParameter("@criSpanish", spanish))
                        fieldFormatProcedureName = "srptFamilyNOA_VALSATRO_ST106"
                        If spanish Then
                            noaReport = New FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST106
                        Else
                            noaReport = New FamilyNOAReport_DALLAFEN_VALSATRO_ST106
                        End If
                    Case Else
                        ' Only the ST106 procedures other than ELRATIA's receive the language. Every
                        ' other procedure gets @criNOAID alone.
                        [paramArray].Add(New SqlParameter("@criSpanish", spanish))
                        fieldFormatProcedureName = "srptFamilyNOA_TALREVAN_ST106"
                        If spanish Then
                            noaReport = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST106
                        Else
                            noaReport = New FamilyNOAReport_DALLAFEN_TALREVAN_ST106
                        End If
                End Select
            Case 5
                'FamiltNOAID = 6 is actually a Family Letter.
                fieldFormatProcedureName = "srptFamilyNOA_ZALDEMEX_Default"
                If spanish Then
                    noaReport = New FamilyNOAReport_ZALDEMEX_DefaultSpanish
                Else
                    noaReport = New FamilyNOAReport_ZALDEMEX_Default
                End If
            ' Family letters have one layout with no language variant. They are also the only type
            ' whose page footer shows the family ID.
            Case 6
                fieldFormatProcedureName = "srptFamilyLetter"
                noaReport = New FamilyLetterReport
        End Select

        ' A new database helper runs the chosen procedure once per row, so a batch of N notices
        ' makes N procedure calls. The parameter list holds @criNOAID, plus @criSpanish in the
        ' ST106 branches that add it.
        noaReport.DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet(fieldFormatProcedureName, [paramArray].ToArray)
        ' The subreport reads its rows from the data set member named "TableName".
        noaReport.DataMember = "TableName"
        ' The row's notice ID is also passed as a typed Int32 report parameter, so the subreport
        ' can read it without a prompt. PromptUser is False on every forwarded parameter, so the
        ' viewer never asks the user for these values.
        noaReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {.Key = "@criNOAID", .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.Int32, .Value = noaID, .PromptUser = False})
        ' Each settings parameter of the outer report is copied by key onto the new subreport,
        ' typed as String, so that every notice in the batch is rendered with the same settings.
        noaReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {.Key = "_ActionName", .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.String, .Value = Parameters("_ActionName").Value, .PromptUser = False})
        noaReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {.Key = "_FamilyFeeSchedule", .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.String, .Value = Parameters("_FamilyFeeSchedule").Value, .PromptUser = False})
        noaReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {.Key = "_FirstPageOnly", .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.String, .Value = Parameters("_FirstPageOnly").Value, .PromptUser = False})
        noaReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {.Key = "_ShowFamilyFeeProjection", .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.String, .Value = Parameters("_ShowFamilyFeeProjection").Value, .PromptUser = False})
        noaReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {.Key = "_ShowFamilyFeeProjection_ZALDEMEX", .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.String, .Value = Parameters("_ShowFamilyFeeProjection_ZALDEMEX").Value, .PromptUser = False})
        ' The format settings are forwarded as the raw parameter values, not as the enum fields
        ' read at report start.
        noaReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {.Key = "_NOAFormatZENROVEX", .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.String, .Value = Parameters("_NOAFormatZENROVEX").Value, .PromptUser = False})
        noaReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {.Key = "_NOAFormatDALLAFEN", .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.String, .Value = Parameters("_NOAFormatDALLAFEN").Value, .PromptUser = False})
        noaReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {.Key = "_NOAFormatFRD", .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.String, .Value = Parameters("_NOAFormatFRD").Value, .PromptUser = False})
        ' A constant 1 marks every subreport as part of a bulk run. It is not copied from the
        ' outer report's parameters.
        noaReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {.Key = "_BulkGeneration", .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.String, .Value = 1, .PromptUser = False})
        ' Attaching the report to the subreport control is the last step, after its data source
        ' and parameters are set, so subNOA renders the fully configured notice for this row.
        subNOA.Report = noaReport

    End Sub

    Private Sub FamilyNOAReport_Bulk_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Read once, so Detail_Format does not re-read the parameters on every row. Under Option
        ' Strict Off the parameter value is converted to the enum implicitly, and a value that
        ' cannot be converted throws here at report start.
        noaFormatZENROVEX = Parameters("_NOAFormatZENROVEX").Value
        noaFormatDALLAFEN = Parameters("_NOAFormatDALLAFEN").Value
    End Sub

    Private Sub rpt_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles noaReport.ReportEnd
    End Sub


    ''' <summary>
    ''' Runs for each page. It pairs the type of the current record with the family ID saved by
    ''' Detail_Format.
    ''' </summary>
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        'Always show FamilyID in Family Letters for external distributors.
        If Fields("FamilyNOATypeID").Value = 6 Then
            lblFamilyID.Visible = True
            txtFamilyID.Visible = True
            txtFamilyID.Value = familyFooterID
        Else
            ' Hidden for every other notice type. Because the footer is shared across pages, both
            ' controls must be set explicitly on every page, or the state from a previous letter
            ' page would carry over.
            lblFamilyID.Visible = False
            txtFamilyID.Visible = False
        End If
    End Sub
End Class
