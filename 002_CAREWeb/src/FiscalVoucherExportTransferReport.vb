' Code-behind for a section report that groups export and transfer rows and shows only the
' columns, subtotals and headers that match each row's type. DataInitialize declares calculated
' fields, and FetchData fills them for each record from other bound fields. The detail, group
' header and group footer Format handlers each show or hide their tagged controls by a bitwise
' test against the row's type value. The footer handler also keeps provider and type values from
' the previous footer in class fields, and uses them to decide where pages break.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing.Printing


Partial Public Class FiscalVoucherExportTransferReport

    ''' <summary>
    ''' These values carry over from one footer Format call to the next, so the footer handler can
    ''' compare each group with the previous one; they start at 0.
    ''' </summary>
    Dim currentProvider As Integer = 0
    Dim previousProvider As Integer = 0
    Dim currentETT As Integer = 0
    Dim previousETT As Integer = 0

    ''' <summary>
    ''' Flipped on every footer Format call, so it is False on the first, third and later
    ''' odd-numbered footers.
    ''' </summary>
    Dim flagHeader As Boolean = False
    '-------------------------------------------------------------------------------
    ' FiscalVoucherExportTransferReport_DataInitialize
    ' Set the data fields to be used on the report (ie... create those "fields")
    '
    ' Revision History: 
    ' 3/21/24 - adapted from rptFunderEnrollHistory_DataInitialize
    '-------------------------------------------------------------------------------
    Private Sub FiscalVoucherExportTransferReport_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        ' Fields added here must exist before FetchData assigns them.
        Me.Fields.Add("ReportMonth")
        Me.Fields.Add("StartStop")
        Me.Fields.Add("ChildNameDetail")
        Me.Fields.Add("ServiceDetail")


    End Sub 'FiscalVoucherExportTransferReport_DataInitialize

    '-------------------------------------------------------------------------------
    ' FiscalVoucherExportTransferReport_FetchData
    ' bind values or formulas to the new data field that was created above
    '
    ' Revision History: 
    ' 3/21/24 - adapted from rptFunderEnrollHistory_FetchData
    '-------------------------------------------------------------------------------
    Private Sub FiscalVoucherExportTransferReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData



        ' Joins the current month value, year and fiscal year into one caption, such as "M, Y for
        ' FY F"; empty parts become empty strings.
        Fields("ReportMonth").Value = DefaultIfEmpty(Fields("ReportMonth").Value, "") & ", " & DefaultIfEmpty(Fields("ReportYear").Value, "") & " for FY " & DefaultIfEmpty(Fields("FiscalYear").Value, "")

        ' Builds the same month/year text that ServiceDetail gets below.
        Fields("StartStop").Value = DefaultIfEmpty(Fields("ServiceMonth").Value, "") & "/" & DefaultIfEmpty(Fields("ServiceYear").Value, "")
        Fields("ChildNameDetail").Value = FixName(Fields("FirstName").Value, Fields("LastName").Value, 2)
        Fields("ServiceDetail").Value = DefaultIfEmpty(Fields("ServiceMonth").Value, "") & "/" & DefaultIfEmpty(Fields("ServiceYear").Value, "")
    End Sub

    '-----------------------------------------------------------------------
    'Detail1_Format
    'Show the correct column based on the order of export and transfer
    'Revision History
    '6/26/24 - created
    '-----------------------------------------------------------------------
    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail1.Format
        ' Controls with an empty Tag are never changed; tagged ones are shown when the tag's
        ' ExportTransferType value shares a bit with the row's type.
        For Each rptControl As ARControl In Detail1.Controls
            If DefaultIfEmpty(rptControl.Tag, "") <> "" Then
                ' The bitwise And is nonzero when any bit matches: a tag of 2 with a type of 3
                ' gives 2 and is shown, while a tag of 1 with a type of 2 gives 0 and is hidden.
                If CInt(GetTag(rptControl.Tag, "ExportTransferType")) And txtExportTransferType.Value Then
                    rptControl.Visible = True
                Else
                    rptControl.Visible = False
                End If
            End If
        Next

    End Sub

    '-----------------------------------------------------------------------
    'ExportTransferTypeFooter_Format
    'Show the correct sub total and total depending on whether the export/transfer subgroup
    'is Export or Transfer
    'Revision History
    '6/26/24 - created
    '-----------------------------------------------------------------------
    Private Sub ExportTransferTypeFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ExportTransferTypeFooter.Format
        For Each rptControl As ARControl In ExportTransferTypeFooter.Controls
            If DefaultIfEmpty(rptControl.Tag, "") <> "" Then
                If CInt(GetTag(rptControl.Tag, "ExportTransferType")) And txtExportTransferType_Footer.Value Then
                    rptControl.Visible = True
                Else
                    rptControl.Visible = False
                End If
            End If
        Next
        ' Missing IDs become -1, which still differs from the starting value of 0, so the first
        ' footer counts as a provider change.
        currentProvider = DefaultIfEmpty(Fields("ProviderID").Value, -1)
        currentETT = DefaultIfEmpty(Fields("ExportTransferType").Value, -1)

        ' Once set, this page-break setting stays on later footers until the type-change branch
        ' below sets it back.
        If Not (currentProvider = previousProvider) Then
            Me.ExportTransferTypeFooter.NewPage = NewPage.After
        End If

        ' Runs only on odd-numbered footers, because flagHeader is False only then; it clears a
        ' page break set just above.
        If Not (currentETT = previousETT) And Not flagHeader Then
            Me.ExportTransferTypeFooter.NewPage = NewPage.None

        End If
        ' The previous values must be stored after both comparisons, or each group would be
        ' compared with itself.
        flagHeader = Not flagHeader
        previousETT = currentETT
        previousProvider = currentProvider
    End Sub
    '-----------------------------------------------------------------------
    'ExportTransferTypeHeader_Format
    'Show the correct transfer/export type header
    'Revision History
    '6/26/24 - created
    '-----------------------------------------------------------------------

    Private Sub ExportTransferTypeHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ExportTransferTypeHeader.Format
        ' Applies the same bitwise tag test as the detail section, using the header's own type
        ' box.
        For Each rptControl As ARControl In ExportTransferTypeHeader.Controls
            If DefaultIfEmpty(rptControl.Tag, "") <> "" Then
                If CInt(GetTag(rptControl.Tag, "ExportTransferType")) And txtExportTransferType_Header.Value Then
                    rptControl.Visible = True
                Else
                    rptControl.Visible = False
                End If
            End If
        Next
    End Sub
End Class
