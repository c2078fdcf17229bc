' Builds a family request-for-documentation report whose layout depends on the _NOAFormatFRD
' parameter and whose wording follows each record's Spanish flag. ReportStart reads the parameter
' and sets which lines, text boxes and email controls are visible for formats 1, 2 and 3.
' DataInitialize registers the calculated fields that FetchData fills for every record. FetchData
' joins names, formats phone and zip values, assembles the one-line agency address, and loads a
' logo from image bytes. The group header and footer Format handlers then switch between English
' and Spanish labels for each group.
Partial Public Class FamilyRequestForDocumentationReport
    Private Sub PageFooter1_Format(sender As Object, e As EventArgs) Handles GroupFooter1.Format
        ' The footer's visibility is recomputed from the current record each time it formats. True
        ' shows only the Spanish declaration, representative, title and date-sent labels; False
        ' shows only their English counterparts.
        Dim bSpanish As Boolean = CBool(Me.Fields("Spanish").Value)

        lblDeclaration.Visible = Not bSpanish : lblAgencyRepresentative.Visible = Not bSpanish : lblTitle.Visible = Not bSpanish : lblTitleSpanish.Visible = bSpanish : lblDateSentFooter.Visible = Not bSpanish
        lblDeclarationSpanish.Visible = bSpanish : lblAgencyRepresentativeSpanish.Visible = bSpanish : lblDateSentFooterSpanish.Visible = bSpanish
    End Sub

    Private Sub FamilyRequestForDocumentationReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These are the calculated fields whose Value FetchData assigns for each record. The bound
        ' and calculated controls read them from there.
        Me.Fields.Add("CityStateZip")
        Me.Fields.Add("BananasPhoneNumber")
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("Phone")
        Me.Fields.Add("AgencyAdress")
        Me.Fields.Add("FamilyPhoneNumber")

    End Sub

    Private Sub FamilyRequestForDocumentationReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Dim sAgencyFax As String = ""
        ' The outer check covers a data source without an AgencyFaxNumber column. The inner check
        ' needs a non-null, non-blank value. Otherwise no ", Fax" suffix is added to the agency
        ' address.
        If Me.Fields("AgencyFaxNumber") IsNot Nothing Then
            If Me.Fields("AgencyFaxNumber").Value IsNot System.DBNull.Value AndAlso Me.Fields("AgencyFaxNumber").Value <> "" Then
                sAgencyFax = ", Fax " & Utilities.FormatField(Me.Fields("AgencyFaxNumber").Value, "PhoneNumber")
            End If
        End If
        ' CityState is used as delivered, followed by one space and the formatted zip. For
        ' example, CityState "Springfield, IL" gives "Springfield, IL " plus the formatted
        ' ZipCode.
        Me.Fields("CityStateZip").Value = Me.Fields("CityState").Value & " " & FormatField(Me.Fields("ZipCode").Value, "ZipCode")
        ' This reads FamilyPhoneNumber before it is reformatted in place further down, so
        ' BananasPhoneNumber is built from the raw value.
        Me.Fields("BananasPhoneNumber").Value = FormatField(Me.Fields("FamilyPhoneNumber").Value, "PhoneNumber")
        Me.Fields("FamilyName").Value = Me.Fields("PrimaryFirstName").Value & " " & Me.Fields("PrimaryLastName").Value

        Me.Fields("SpecialistName").Value = Me.Fields("FirstName").Value & " " & Me.Fields("LastName").Value
        Me.Fields("Phone").Value = FormatField(Me.Fields("Phone").Value, "PhoneNumber")

        '--- sets Agency Address field
        If DefaultIfEmpty(txtAgencyPhoneNumberExtension.Value, False) = False Then
            ' The order is: name, comma, Address1 and Address2 joined with no separator, comma,
            ' city/state/zip, four spaces, phone, extension, then the optional fax suffix. For
            ' example, AgencyName "A", Address1 "1 Main St" and an empty Address2 give "A, 1 Main
            ' St, " followed by the city/state/zip text.
            Me.Fields("AgencyAdress").Value = Me.Fields("AgencyName").Value & ", " & Me.Fields("AgencyAddress1").Value & Me.Fields("AgencyAddress2").Value & ", " & FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, FormatField(Me.Fields("AgencyZipCode").Value, "ZipCode"), False) & "    " & FormatField(Me.Fields("AgencyPhoneNumber").Value, "PhoneNumber") & "" & txtAgencyPhoneNumberExtension.Value & sAgencyFax
        Else
            Me.Fields("AgencyAdress").Value = Me.Fields("AgencyName").Value & ", " & Me.Fields("AgencyAddress1").Value & Me.Fields("AgencyAddress2").Value & ", " & FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, FormatField(Me.Fields("AgencyZipCode").Value, "ZipCode"), False) & "    " & FormatField(Me.Fields("AgencyPhoneNumber").Value, "PhoneNumber") & " Ext. " & txtAgencyPhoneNumberExtension.Value & sAgencyFax
        End If

        '-- sets Family Phone number field format
        Me.Fields("FamilyPhoneNumber").Value = FormatField(Me.Fields("FamilyPhoneNumber").Value, "PhoneNumber")


        ' The logo is set only when the Image field exists, is neither DBNull nor Nothing, and
        ' holds more than one byte. The MemoryStream stays open, because Image.FromStream needs
        ' its stream for the image's lifetime.
        If Me.Fields("Image") IsNot Nothing Then
            If Me.Fields("Image").Value IsNot System.DBNull.Value And Me.Fields("Image").Value IsNot Nothing Then
                Dim Im As Drawing.Image
                Dim bytes As Byte()
                bytes = CType(Me.Fields("Image").Value, Byte())
                If bytes.Length > 1 Then
                    Im = System.Drawing.Image.FromStream(New System.IO.MemoryStream(bytes))
                    LogoImage.Image = Im
                End If
            End If
        End If
    End Sub

    Private Sub FamilyRequestForDocumentationReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        '******************************************************************************
        ' DESCRIPTION: Toggles which controls appear on the report
        ' PARAMETERS:
        ' (IN) Spanish: Toggles Spanish text
        ' (IN) _NOAFormatFRD: Toggles what Shapes/Lines or others to appear or disappear
        '******************************************************************************
        Dim _NOAFormatFRD As Integer = Me.Parameters("_NOAFormatFRD").Value
        ' Spanish is left untyped, so the comparisons with False below rely on late-bound
        ' conversion.
        Dim Spanish = Me.Fields("Spanish").Value

        ' This is set before the Select, so the extension shows under every format, Case Else
        ' included.
        txtSpecialistExtension.Visible = True

        ' Formats 1 to 3 set every layout control explicitly and hide the unused language's
        ' labels. The footer handler sets those same labels again for each group.
        Select Case _NOAFormatFRD
            ' Format 1 is the only one that shows the raw family phone, Line1, and the email
            ' controls.
            Case 1 'BSS
                txtNOAText2.Visible = False
                lnRequiredDocument.Visible = True
                txtSpecialistExtension.Visible = True
                txtSpecialistName.Visible = True
                txtSpecialistPhoneNumber.Visible = True
                lblSpecialistExtension.Visible = True
                txtSpecialistPhoneNumber.Visible = True
                txtFamilyPhoneNumber.Visible = True
                txtBananasFamilyPhoneNumber.Visible = False
                Line1.Visible = True
                Line5.Visible = False

                If Spanish = False Then
                    lblDeclarationSpanish.Visible = False : lblDateSentFooterSpanish.Visible = False
                    lblAgencyRepresentativeSpanish.Visible = False : lblDateSentFooterSpanish.Visible = False
                    lblTitleSpanish.Visible = False

                Else
                    lblDeclaration.Visible = False : lblDateSentFooter.Visible = False
                    lblAgencyRepresentative.Visible = False : lblDateSentFooter.Visible = False
                    lblTitle.Visible = False

                End If

                'Email toggle
                cntrlEmail.Visible = True
                txtEmail.Visible = True

            ' Format 2 hides both family phone boxes, Line1, Line5 and the email controls.
            ' GroupHeader1_Format also checks for this value to choose the TALREVAN title.
            Case 2 'TALREVAN
                txtNOAText2.Visible = False
                lnRequiredDocument.Visible = True
                txtSpecialistExtension.Visible = True
                txtSpecialistName.Visible = True
                txtSpecialistPhoneNumber.Visible = True
                lblSpecialistExtension.Visible = True
                txtSpecialistName.Visible = True
                txtSpecialistPhoneNumber.Visible = True
                txtFamilyPhoneNumber.Visible = False
                txtBananasFamilyPhoneNumber.Visible = False
                Line1.Visible = False
                Line5.Visible = False

                If Spanish = False Then
                    lblDeclarationSpanish.Visible = False : lblDateSentFooterSpanish.Visible = False
                    lblAgencyRepresentativeSpanish.Visible = False : lblDateSentFooterSpanish.Visible = False
                    lblTitleSpanish.Visible = False

                Else
                    lblDeclaration.Visible = False : lblDateSentFooter.Visible = False
                    lblAgencyRepresentative.Visible = False : lblDateSentFooter.Visible = False
                    lblTitle.Visible = False

                End If

                'Email toggle
                cntrlEmail.Visible = False
                txtEmail.Visible = False

            ' Format 3 replaces txtNOAText with txtNOAText2 and shows the Bananas phone box
            ' instead of txtFamilyPhoneNumber. It also word-wraps the child list so long entries
            ' continue on new lines.
            Case 3 'MX
                txtChildList.WrapMode = GrapeCity.ActiveReports.Document.Section.WrapMode.WordWrap
                lnRequiredDocument.Visible = True
                txtSpecialistExtension.Visible = True
                txtSpecialistName.Visible = True
                txtSpecialistPhoneNumber.Visible = True
                lblSpecialistExtension.Visible = True
                txtSpecialistName.Visible = True
                txtSpecialistPhoneNumber.Visible = True
                txtBananasFamilyPhoneNumber.Visible = True
                txtFamilyPhoneNumber.Visible = False
                Line1.Visible = False
                txtNOAText.Visible = False
                txtNOAText2.Visible = True

                If Spanish = False Then
                    lblDeclarationSpanish.Visible = False : lblDateSentFooterSpanish.Visible = False
                    lblAgencyRepresentativeSpanish.Visible = False : lblDateSentFooterSpanish.Visible = False
                    lblTitleSpanish.Visible = False

                Else
                    lblDeclaration.Visible = False : lblDateSentFooter.Visible = False
                    lblAgencyRepresentative.Visible = False : lblDateSentFooter.Visible = False
                    lblTitle.Visible = False

                End If

                'Email toggle
                cntrlEmail.Visible = False
                txtEmail.Visible = False

            ' Any other value shows only the required-document line. Every other control keeps its
            ' designed visibility.
            Case Else
                lnRequiredDocument.Visible = True

        End Select

    End Sub

    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format
        Dim bSpanish As Boolean = CBool(Me.Fields("Spanish").Value)
        ' A value of 2 is the same TALREVAN case that ReportStart handles.
        Dim bTALREVAN As Boolean = CInt(Me.Parameters("_NOAFormatFRD").Value) = 2

        ' Together, these title assignments show at most one English title: lblReportTitle for
        ' English with a format other than 2, and lblReportTitleTALREVAN for English with format
        ' 2.
        lblReportTitle.Visible = Not bSpanish And Not bTALREVAN
        ' The TALREVAN and English titles have the same text and position, and only one of them is
        ' shown at a time.
        lblReportTitleTALREVAN.Visible = Not bSpanish And bTALREVAN
        lblDateSent.Visible = Not bSpanish
        lblDateDue.Visible = Not bSpanish

        lblReportTitleSpanish.Visible = bSpanish And Not bTALREVAN
        lblDateSentSpanish.Visible = bSpanish
        lblDateDueSpanish.Visible = bSpanish
        ' This final assignment overrides the one above, so the Spanish title appears for every
        ' Spanish record, format 2 included.
        lblReportTitleSpanish.Visible = bSpanish
    End Sub
End Class
