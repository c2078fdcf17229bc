' Renders one NOA subreport per certificate record of a parent section report. The subreport class
' and stored procedure are chosen from the _ReportFormat and _ProviderNOAReportFormat parameters
' and the record's Spanish flag. ReportStart runs first: it caches the provider format code in
' noaFormat and sets the parent page margins once, using the first record's Spanish field.
' Detail_Format then runs for each record. It creates a fresh subreport, fills it with a DataSet
' from the chosen procedure keyed by certificate ID and user ID, copies the needed parameters into
' it and hands it to the subNOA control.
Imports System
Imports System.Collections.Generic
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Imports GrapeCity.ActiveReports.Export.Pdf
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports System.Data.SqlClient

Partial Public Class ProviderNOAReport_Bulk

    ''' <summary>
    ''' Holds _ReportFormat as a Byte, captured at the end of ReportStart.
    ''' </summary>
    Private reportFormat As Byte

    ''' <summary>
    ''' Provider format code taken from _ProviderNOAReportFormat. It is set in ReportStart, which
    ''' fires before any Detail.Format, then read by Detail_Format to pick the subreport class and
    ''' forwarded to that subreport.
    ''' </summary>
    Private noaFormat As Integer
    ' Subreport container
    Private WithEvents noaReport As GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Builds the subreport for the current certificate record, chooses its procedure, loads its
    ''' data and parameters, and attaches it to subNOA.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Certificate ID of the current detail record; it keys both the procedure call and the
        ' parameters given to the subreport.
        Dim certID As Integer = txtCertificateID.Value
        ' Language is read per record here, so each certificate's subreport can differ in language
        ' even though the parent margins were fixed from the first record.
        Dim isSpanish As Boolean = chkSpanish.Checked
        ' Filled in by the branch below with the procedure matching the chosen subreport family.
        Dim procName As String = ""
        Dim procParams As New List(Of SqlParameter)

        ' Pass the certID to the subreport for it to use in querying the database
        procParams.Add(New SqlParameter("@criCertificateID", certID))

        ' Use the current parent report's noaFormat to determine which subreport should be run.
        ' NOTE: There is a separate set of NOA subreports for Termination NOAs
        Dim noaReportFormat = CType(Parameters("_ReportFormat").Value, String)
        ' The String value is compared against the numbers 0 and 1. 0 picks the regular subreports
        ' with srptProviderNOA, and 1 picks the termination subreports with
        ' srptProviderNOATerm_CARENET.
        Select Case noaReportFormat
            Case 0
                If isSpanish Then
                    ' Codes 3 and 7, and any other unlisted code, fall back to
                    ' ProviderNOAReport_Spanish. Code 6 uses the same Placer class as the English
                    ' branch.
                    Select Case noaFormat
                        Case 1
                            noaReport = New ProviderNOAReport_Spanish
                        Case 2
                            noaReport = New ProviderNOAReport_Evvavik_Spanish
                        Case 4
                            noaReport = New ProviderNOAReport_TALREVAN_Spanish
                        Case 6
                            noaReport = New ProviderNOAReport_Placer
                        Case 5
                            noaReport = New ProviderNOAReport_MIVORIA_Spanish
                        Case 8
                            noaReport = New ProviderNOAReport_Windows_Spanish
                        Case Else
                            noaReport = New ProviderNOAReport_Spanish
                    End Select
                Else
                    ' Unlisted codes, including 3 and 7, use the default ProviderNOAReport.
                    Select Case noaFormat
                        Case 1
                            noaReport = New ProviderNOAReport
                        Case 2
                            noaReport = New ProviderNOAReport_Evvavik
                        Case 4
                            noaReport = New ProviderNOAReport_TALREVAN
                        Case 6
                            noaReport = New ProviderNOAReport_Placer
                        Case 5
                            noaReport = New ProviderNOAReport_MIVORIA
                        Case 8
                            noaReport = New ProviderNOAReport_Windows
                        Case Else
                            noaReport = New ProviderNOAReport
                    End Select
                End If

                procName = "srptProviderNOA"
            Case 1
                ' Language only matters for code 4 here. For example, format 4 with Spanish set
                ' gives ProviderNOATerminationReport_TALREVAN_Spanish, while every other code uses
                ' one class for both languages. Code 5 and other unlisted codes use
                ' ProviderNOATerminationReport.
                Select Case noaFormat
                    Case 1
                        noaReport = New ProviderNOATerminationReport
                    Case 2
                        noaReport = New ProviderNOATerminationReport_Evvavik
                    Case 4
                        If isSpanish Then
                            noaReport = New ProviderNOATerminationReport_TALREVAN_Spanish
                        Else
                            noaReport = New ProviderNOATerminationReport_TALREVAN
                        End If
                    Case 6
                        noaReport = New ProviderNOATerminationReport_Placer
                    Case 7
                        noaReport = New ProviderNOATerminationReport_GARNOBEX
                    Case 8
                        noaReport = New ProviderNOATerminationReport_Windows
                    Case Else
                        noaReport = New ProviderNOATerminationReport
                End Select

                procName = "srptProviderNOATerm_CARENET"

        End Select

        ' Runs the selected procedure under the _UserID parameter with @criCertificateID as its
        ' only argument, so each detail record makes its own database call.
        Dim dataset = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet(procName, CInt(Parameters("_UserID").Value), procParams.ToArray)
        noaReport.DataSource = dataset
        ' The subreport binds to the table named "TableName" within the returned DataSet.
        noaReport.DataMember = "TableName"

        ' The certificate ID is passed twice, under @criCertificateID typed as String and under
        ' _CertificateID typed as BigInt. PromptUser False keeps the subreport from asking for
        ' either.
        noaReport.Parameters.Add(New Parameter With {
            .Key = "@criCertificateID",
            .Type = Parameter.DataType.String,
            .Value = certID,
            .PromptUser = False
        })
        noaReport.Parameters.Add(New Parameter With {
            .Key = "_CertificateID",
            .Type = Parameter.DataType.BigInt,
            .Value = certID,
            .PromptUser = False
        })

        ' Set the Provider NOA format
        noaReport.Parameters.Add(New Parameter With {
            .Key = "_ProviderNOAReportFormat",
            .Type = Parameter.DataType.BigInt,
            .Value = noaFormat,
            .PromptUser = False
        })

        ' Set the Include All Children format
        noaReport.Parameters.Add(New Parameter With {
            .Key = "_IncludeAllChildren",
            .Type = Parameter.DataType.BigInt,
            .Value = Parameters("_IncludeAllChildren").Value,
            .PromptUser = False
        })

        ' A new instance is assigned for every record, so each certificate renders its own
        ' subreport with its own data. Reassigning the WithEvents field also moves the ReportEnd
        ' handler to that instance.
        subNOA.Report = noaReport
    End Sub

    ''' <summary>
    ''' Runs once before any detail section, so noaFormat is ready for Detail_Format and the margins
    ''' apply to the whole parent report.
    ''' </summary>
    Private Sub ProviderNOAReport_Bulk_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        ' No control is bound yet, so the language is the first certificate's Spanish field.
        Dim isSpanish As Boolean = Utilities.DefaultIfEmpty(Me.Fields("Spanish").Value, False)
        Me.noaFormat = CType(Me.Parameters("_ProviderNOAReportFormat").Value, Integer)

        Dim noaReportFormat = CType(Parameters("_ReportFormat").Value, String)
        ' Margins depend on report family, provider code and the first record's language. For
        ' example, _ReportFormat 1 with code 6 gives Top 0 and Left, Right and Bottom 0.25.
        Select Case noaReportFormat
            Case 0
                If isSpanish Then
                    ' Code 8 has no case here, so Spanish format 8 takes the Else margins: 1.0 top
                    ' and bottom, 0.5 on the sides.
                    Select Case noaFormat
                        Case 1
                            Me.PageSettings.Margins.Top = 1.0F
                            Me.PageSettings.Margins.Left = 0.5F
                            Me.PageSettings.Margins.Right = 0.5F
                            Me.PageSettings.Margins.Bottom = 1.0F
                        Case 2
                            Me.PageSettings.Margins.Top = 1.0F
                            Me.PageSettings.Margins.Left = 0.5F
                            Me.PageSettings.Margins.Right = 0.5F
                            Me.PageSettings.Margins.Bottom = 1.0F
                        Case 4
                            Me.PageSettings.Margins.Top = 0.25F
                            Me.PageSettings.Margins.Left = 0.25F
                            Me.PageSettings.Margins.Right = 0.25F
                            Me.PageSettings.Margins.Bottom = 0.25F
                        Case 6
                            Me.PageSettings.Margins.Top = 0.0F
                            Me.PageSettings.Margins.Left = 0.0F
                            Me.PageSettings.Margins.Right = 0.0F
                            Me.PageSettings.Margins.Bottom = 0.0F
                        Case 5
                            Me.PageSettings.Margins.Top = 0.254F
                            Me.PageSettings.Margins.Left = 0.25F
                            Me.PageSettings.Margins.Right = 0.25F
                            Me.PageSettings.Margins.Bottom = 0.5F
                        Case Else
                            Me.PageSettings.Margins.Top = 1.0F
                            Me.PageSettings.Margins.Left = 0.5F
                            Me.PageSettings.Margins.Right = 0.5F
                            Me.PageSettings.Margins.Bottom = 1.0F
                    End Select

                Else
                    ' English code 8 likewise lands in Else, giving 0.25 on all four sides. Codes
                    ' 1 and 2 differ only in the bottom margin, 0.75 against 1.0.
                    Select Case noaFormat
                        Case 1
                            Me.PageSettings.Margins.Top = 1.0F
                            Me.PageSettings.Margins.Left = 0.5F
                            Me.PageSettings.Margins.Right = 0.5F
                            Me.PageSettings.Margins.Bottom = 0.75F
                        Case 2
                            Me.PageSettings.Margins.Top = 1.0F
                            Me.PageSettings.Margins.Left = 0.5F
                            Me.PageSettings.Margins.Right = 0.5F
                            Me.PageSettings.Margins.Bottom = 1.0F
                        Case 4
                            Me.PageSettings.Margins.Top = 0.05F
                            Me.PageSettings.Margins.Left = 0.25F
                            Me.PageSettings.Margins.Right = 0.25F
                            Me.PageSettings.Margins.Bottom = 0.05F
                        Case 6
                            Me.PageSettings.Margins.Top = 0.0F
                            Me.PageSettings.Margins.Left = 0.25F
                            Me.PageSettings.Margins.Right = 0.25F
                            Me.PageSettings.Margins.Bottom = 0.25F
                        Case 5
                            Me.PageSettings.Margins.Top = 0.25F
                            Me.PageSettings.Margins.Left = 0.25F
                            Me.PageSettings.Margins.Right = 0.25F
                            Me.PageSettings.Margins.Bottom = 0.5F
                        Case Else
                            Me.PageSettings.Margins.Top = 0.25F
                            Me.PageSettings.Margins.Left = 0.25F
                            Me.PageSettings.Margins.Right = 0.25F
                            Me.PageSettings.Margins.Bottom = 0.25F
                    End Select
                End If
            Case 1

                ' Codes 5, 7 and 8 have no case and use the Else margins, 0.2 top and 0.25
                ' elsewhere. Both branches of code 4 set the same 0.25 on all sides.
                Select Case noaFormat
                    Case 1
                        Me.PageSettings.Margins.Top = 1.0F
                        Me.PageSettings.Margins.Left = 0.25F
                        Me.PageSettings.Margins.Right = 0.25F
                        Me.PageSettings.Margins.Bottom = 0.65F
                    Case 2
                        Me.PageSettings.Margins.Top = 1.0F
                        Me.PageSettings.Margins.Left = 0.25F
                        Me.PageSettings.Margins.Right = 0.25F
                        Me.PageSettings.Margins.Bottom = 0.65F
                    Case 4
                        If isSpanish Then
                            Me.PageSettings.Margins.Top = 0.25F
                            Me.PageSettings.Margins.Left = 0.25F
                            Me.PageSettings.Margins.Right = 0.25F
                            Me.PageSettings.Margins.Bottom = 0.25F
                        Else
                            Me.PageSettings.Margins.Top = 0.25F
                            Me.PageSettings.Margins.Left = 0.25F
                            Me.PageSettings.Margins.Right = 0.25F
                            Me.PageSettings.Margins.Bottom = 0.25F
                        End If
                    Case 6
                        Me.PageSettings.Margins.Top = 0.0F
                        Me.PageSettings.Margins.Left = 0.25F
                        Me.PageSettings.Margins.Right = 0.25F
                        Me.PageSettings.Margins.Bottom = 0.25F
                    Case Else
                        Me.PageSettings.Margins.Top = 0.2F
                        Me.PageSettings.Margins.Left = 0.25F
                        Me.PageSettings.Margins.Right = 0.25F
                        Me.PageSettings.Margins.Bottom = 0.25F
                End Select

        End Select

        ' The cast requires a value convertible to Byte (0 to 255), or the conversion throws.
        Me.reportFormat = CType(Me.Parameters("_ReportFormat").Value, Byte)
    End Sub

    ''' <summary>
    ''' Handles ReportEnd of whichever subreport instance noaReport currently holds; the body does
    ''' nothing.
    ''' </summary>
    Private Sub rpt_ReportEnd(ByVal sender As Object, ByVal e As EventArgs) Handles noaReport.ReportEnd
        ' subreport has ended
    End Sub
End Class
