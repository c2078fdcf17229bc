Partial Public Class AttendanceSheetReport_Lordavel
    Inherits GrapeCity.ActiveReports.SectionReport

    ' NOTE: The following procedure is required by the ActiveReports Designer
    ' It can be modified using the ActiveReports Designer.
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtDay_20
        '
        Me.txtDay_20.Top = 0.615!
        Me.txtDay_20.Width = 0.3520002!
        '
        'txtDay_19
        '
        Me.txtDay_19.Height = 0.135!
        Me.txtDay_19.Left = 4.053!
        Me.txtDay_19.Name = "txtDay_19"
        Me.txtDay_19.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtDay_19.Tag = ""
        Me.txtDay_19.Text = "19"
        Me.txtDay_19.Top = 0.417!
        Me.txtDay_19.Width = 0.375!
        '
        'txtDay_18
        '
        Me.txtDay_18.Height = 0.1666667!
        Me.txtDay_18.Left = 4.053!
        Me.txtDay_18.Name = "txtDay_18"
        Me.txtDay_18.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtDay_18.Tag = ""
        Me.txtDay_18.Text = "18"
        Me.txtDay_18.Top = 0.239!
        Me.txtDay_18.Width = 0.375!
        '
        'txtDay_17
        '
        Me.txtDay_17.Height = 0.146!
        Me.txtDay_17.Left = 4.053!
        Me.txtDay_17.Name = "txtDay_17"
        Me.txtDay_17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtDay_17.Tag = ""
        Me.txtDay_17.Text = "17"
        Me.txtDay_17.Top = 0.03!
        Me.txtDay_17.Width = 0.375!
        '
        'Line194
        '
        Me.Line194.Height = 3.159!
        Me.Line194.Left = 1.241!
        Me.Line194.LineWeight = 0.0!
        Me.Line194.Name = "Line194"
        Me.Line194.Tag = ""
        Me.Line194.Top = 0.01099992!
        Me.Line194.Width = 0.0!
        Me.Line194.X1 = 1.241!
        Me.Line194.X2 = 1.241!
        Me.Line194.Y1 = 0.01099992!
        Me.Line194.Y2 = 3.17!
        '
        'Line195
        '
        Me.Line195.Height = 3.169!
        Me.Line195.Left = 0.376!
        Me.Line195.LineWeight = 0.0!
        Me.Line195.Name = "Line195"
        Me.Line195.Tag = ""
        Me.Line195.Top = 0.0009999275!
        Me.Line195.Width = 0.0!
        Me.Line195.X1 = 0.376!
        Me.Line195.X2 = 0.376!
        Me.Line195.Y1 = 0.0009999275!
        Me.Line195.Y2 = 3.17!
        '
        'Line196
        '
        Me.Line196.Height = 3.159!
        Me.Line196.Left = 1.709!
        Me.Line196.LineWeight = 0.0!
        Me.Line196.Name = "Line196"
        Me.Line196.Tag = ""
        Me.Line196.Top = 0.01100016!
        Me.Line196.Width = 0.0!
        Me.Line196.X1 = 1.709!
        Me.Line196.X2 = 1.709!
        Me.Line196.Y1 = 0.01100016!
        Me.Line196.Y2 = 3.17!
        '
        'Line198
        '
        Me.Line198.Height = 3.159!
        Me.Line198.Left = 2.188!
        Me.Line198.LineWeight = 0.0!
        Me.Line198.Name = "Line198"
        Me.Line198.Tag = ""
        Me.Line198.Top = 0.0!
        Me.Line198.Width = 0.0!
        Me.Line198.X1 = 2.188!
        Me.Line198.X2 = 2.188!
        Me.Line198.Y1 = 0.0!
        Me.Line198.Y2 = 3.159!
        '
        'Line199
        '
        Me.Line199.Height = 3.158999!
        Me.Line199.Left = 2.688!
        Me.Line199.LineWeight = 0.0!
        Me.Line199.Name = "Line199"
        Me.Line199.Tag = ""
        Me.Line199.Top = 0.005999997!
        Me.Line199.Width = 0.0!
        Me.Line199.X1 = 2.688!
        Me.Line199.X2 = 2.688!
        Me.Line199.Y1 = 0.005999997!
        Me.Line199.Y2 = 3.164999!
        '
        'Line200
        '
        Me.Line200.Height = 2.969!
        Me.Line200.Left = 4.968!
        Me.Line200.LineWeight = 0.0!
        Me.Line200.Name = "Line200"
        Me.Line200.Tag = ""
        Me.Line200.Top = 0.011!
        Me.Line200.Width = 0.0!
        Me.Line200.X1 = 4.968!
        Me.Line200.X2 = 4.968!
        Me.Line200.Y1 = 0.011!
        Me.Line200.Y2 = 2.98!
        '
        'Line201
        '
        Me.Line201.Height = 2.979!
        Me.Line201.Left = 4.022!
        Me.Line201.LineWeight = 0.0!
        Me.Line201.Name = "Line201"
        Me.Line201.Tag = ""
        Me.Line201.Top = 0.001!
        Me.Line201.Width = 0.0!
        Me.Line201.X1 = 4.022!
        Me.Line201.X2 = 4.022!
        Me.Line201.Y1 = 0.001!
        Me.Line201.Y2 = 2.98!
        '
        'Line204
        '
        Me.Line204.Height = 2.98!
        Me.Line204.Left = 5.519001!
        Me.Line204.LineWeight = 0.0!
        Me.Line204.Name = "Line204"
        Me.Line204.Tag = ""
        Me.Line204.Top = 0.0!
        Me.Line204.Width = 0.0!
        Me.Line204.X1 = 5.519001!
        Me.Line204.X2 = 5.519001!
        Me.Line204.Y1 = 0.0!
        Me.Line204.Y2 = 2.98!
        '
        'Line205
        '
        Me.Line205.Height = 2.98!
        Me.Line205.Left = 6.594!
        Me.Line205.LineWeight = 0.0!
        Me.Line205.Name = "Line205"
        Me.Line205.Tag = ""
        Me.Line205.Top = 0.0!
        Me.Line205.Width = 0.0!
        Me.Line205.X1 = 6.594!
        Me.Line205.X2 = 6.594!
        Me.Line205.Y1 = 0.0!
        Me.Line205.Y2 = 2.98!
        '
        'txtHasService_17
        '
        Me.txtHasService_17.DataField = "HasService17"
        Me.txtHasService_17.Height = 0.125!
        Me.txtHasService_17.Left = 5.719!
        Me.txtHasService_17.Name = "txtHasService_17"
        Me.txtHasService_17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_17.Tag = ""
        Me.txtHasService_17.Text = "HasService"
        Me.txtHasService_17.Top = 0.083!
        Me.txtHasService_17.Visible = False
        Me.txtHasService_17.Width = 0.5623326!
        '
        'txtHasService_18
        '
        Me.txtHasService_18.DataField = "HasService18"
        Me.txtHasService_18.Height = 0.125!
        Me.txtHasService_18.Left = 5.719!
        Me.txtHasService_18.Name = "txtHasService_18"
        Me.txtHasService_18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_18.Tag = ""
        Me.txtHasService_18.Text = "HasService"
        Me.txtHasService_18.Top = 0.25!
        Me.txtHasService_18.Visible = False
        Me.txtHasService_18.Width = 0.5623326!
        '
        'txtHasService_19
        '
        Me.txtHasService_19.DataField = "HasService19"
        Me.txtHasService_19.Height = 0.125!
        Me.txtHasService_19.Left = 5.719!
        Me.txtHasService_19.Name = "txtHasService_19"
        Me.txtHasService_19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_19.Tag = ""
        Me.txtHasService_19.Text = "HasService"
        Me.txtHasService_19.Top = 0.417!
        Me.txtHasService_19.Visible = False
        Me.txtHasService_19.Width = 0.5623326!
        '
        'txtHasService_20
        '
        Me.txtHasService_20.DataField = "HasService20"
        Me.txtHasService_20.Height = 0.125!
        Me.txtHasService_20.Left = 5.719!
        Me.txtHasService_20.Name = "txtHasService_20"
        Me.txtHasService_20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_20.Tag = ""
        Me.txtHasService_20.Text = "HasService"
        Me.txtHasService_20.Top = 0.563!
        Me.txtHasService_20.Visible = False
        Me.txtHasService_20.Width = 0.5623326!
        '
        'txtHasService_21
        '
        Me.txtHasService_21.DataField = "HasService21"
        Me.txtHasService_21.Height = 0.125!
        Me.txtHasService_21.Left = 5.719!
        Me.txtHasService_21.Name = "txtHasService_21"
        Me.txtHasService_21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_21.Tag = ""
        Me.txtHasService_21.Text = "HasService"
        Me.txtHasService_21.Top = 0.73!
        Me.txtHasService_21.Visible = False
        Me.txtHasService_21.Width = 0.5623326!
        '
        'txtHasService_22
        '
        Me.txtHasService_22.DataField = "HasService22"
        Me.txtHasService_22.Height = 0.125!
        Me.txtHasService_22.Left = 5.719!
        Me.txtHasService_22.Name = "txtHasService_22"
        Me.txtHasService_22.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_22.Tag = ""
        Me.txtHasService_22.Text = "HasService"
        Me.txtHasService_22.Top = 0.927!
        Me.txtHasService_22.Visible = False
        Me.txtHasService_22.Width = 0.5623326!
        '
        'txtHasService_23
        '
        Me.txtHasService_23.DataField = "HasService23"
        Me.txtHasService_23.Height = 0.125!
        Me.txtHasService_23.Left = 5.719!
        Me.txtHasService_23.Name = "txtHasService_23"
        Me.txtHasService_23.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_23.Tag = ""
        Me.txtHasService_23.Text = "HasService"
        Me.txtHasService_23.Top = 1.094!
        Me.txtHasService_23.Visible = False
        Me.txtHasService_23.Width = 0.5623326!
        '
        'txtHasService_24
        '
        Me.txtHasService_24.DataField = "HasService24"
        Me.txtHasService_24.Height = 0.125!
        Me.txtHasService_24.Left = 5.719!
        Me.txtHasService_24.Name = "txtHasService_24"
        Me.txtHasService_24.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_24.Tag = ""
        Me.txtHasService_24.Text = "HasService"
        Me.txtHasService_24.Top = 1.261!
        Me.txtHasService_24.Visible = False
        Me.txtHasService_24.Width = 0.5623326!
        '
        'txtHasService_25
        '
        Me.txtHasService_25.DataField = "HasService25"
        Me.txtHasService_25.Height = 0.125!
        Me.txtHasService_25.Left = 5.719!
        Me.txtHasService_25.Name = "txtHasService_25"
        Me.txtHasService_25.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_25.Tag = ""
        Me.txtHasService_25.Text = "HasService"
        Me.txtHasService_25.Top = 1.428!
        Me.txtHasService_25.Visible = False
        Me.txtHasService_25.Width = 0.5623326!
        '
        'txtHasService_26
        '
        Me.txtHasService_26.DataField = "HasService26"
        Me.txtHasService_26.Height = 0.125!
        Me.txtHasService_26.Left = 5.719!
        Me.txtHasService_26.Name = "txtHasService_26"
        Me.txtHasService_26.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_26.Tag = ""
        Me.txtHasService_26.Text = "HasService"
        Me.txtHasService_26.Top = 1.595!
        Me.txtHasService_26.Visible = False
        Me.txtHasService_26.Width = 0.5623326!
        '
        'txtHasService_27
        '
        Me.txtHasService_27.DataField = "HasService27"
        Me.txtHasService_27.Height = 0.125!
        Me.txtHasService_27.Left = 5.719!
        Me.txtHasService_27.Name = "txtHasService_27"
        Me.txtHasService_27.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_27.Tag = ""
        Me.txtHasService_27.Text = "HasService"
        Me.txtHasService_27.Top = 1.762!
        Me.txtHasService_27.Visible = False
        Me.txtHasService_27.Width = 0.5623326!
        '
        'txtHasService_28
        '
        Me.txtHasService_28.DataField = "HasService28"
        Me.txtHasService_28.Height = 0.125!
        Me.txtHasService_28.Left = 5.719!
        Me.txtHasService_28.Name = "txtHasService_28"
        Me.txtHasService_28.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_28.Tag = ""
        Me.txtHasService_28.Text = "HasService"
        Me.txtHasService_28.Top = 1.929!
        Me.txtHasService_28.Visible = False
        Me.txtHasService_28.Width = 0.5623326!
        '
        'txtHasService_29
        '
        Me.txtHasService_29.DataField = "HasService29"
        Me.txtHasService_29.Height = 0.125!
        Me.txtHasService_29.Left = 5.719!
        Me.txtHasService_29.Name = "txtHasService_29"
        Me.txtHasService_29.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_29.Tag = ""
        Me.txtHasService_29.Text = "HasService"
        Me.txtHasService_29.Top = 2.096!
        Me.txtHasService_29.Visible = False
        Me.txtHasService_29.Width = 0.5623326!
        '
        'txtHasService_30
        '
        Me.txtHasService_30.DataField = "HasService30"
        Me.txtHasService_30.Height = 0.125!
        Me.txtHasService_30.Left = 5.719!
        Me.txtHasService_30.Name = "txtHasService_30"
        Me.txtHasService_30.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_30.Tag = ""
        Me.txtHasService_30.Text = "HasService"
        Me.txtHasService_30.Top = 2.263!
        Me.txtHasService_30.Visible = False
        Me.txtHasService_30.Width = 0.5623326!
        '
        'txtHasService_31
        '
        Me.txtHasService_31.DataField = "HasService31"
        Me.txtHasService_31.Height = 0.125!
        Me.txtHasService_31.Left = 5.719!
        Me.txtHasService_31.Name = "txtHasService_31"
        Me.txtHasService_31.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_31.Tag = ""
        Me.txtHasService_31.Text = "HasService"
        Me.txtHasService_31.Top = 2.43!
        Me.txtHasService_31.Visible = False
        Me.txtHasService_31.Width = 0.5623326!
        '
        'txtHasService_1
        '
        Me.txtHasService_1.DataField = "HasService1"
        Me.txtHasService_1.Height = 0.125!
        Me.txtHasService_1.Left = 1.719!
        Me.txtHasService_1.Name = "txtHasService_1"
        Me.txtHasService_1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_1.Tag = ""
        Me.txtHasService_1.Text = "HasService"
        Me.txtHasService_1.Top = 0.072!
        Me.txtHasService_1.Visible = False
        Me.txtHasService_1.Width = 0.436!
        '
        'txtHasService_2
        '
        Me.txtHasService_2.DataField = "HasService2"
        Me.txtHasService_2.Height = 0.125!
        Me.txtHasService_2.Left = 1.719!
        Me.txtHasService_2.Name = "txtHasService_2"
        Me.txtHasService_2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_2.Tag = ""
        Me.txtHasService_2.Text = "HasService"
        Me.txtHasService_2.Top = 0.239!
        Me.txtHasService_2.Visible = False
        Me.txtHasService_2.Width = 0.436!
        '
        'txtHasService_3
        '
        Me.txtHasService_3.DataField = "HasService3"
        Me.txtHasService_3.Height = 0.125!
        Me.txtHasService_3.Left = 1.719!
        Me.txtHasService_3.Name = "txtHasService_3"
        Me.txtHasService_3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_3.Tag = ""
        Me.txtHasService_3.Text = "HasService"
        Me.txtHasService_3.Top = 0.406!
        Me.txtHasService_3.Visible = False
        Me.txtHasService_3.Width = 0.436!
        '
        'txtHasService_4
        '
        Me.txtHasService_4.DataField = "HasService4"
        Me.txtHasService_4.Height = 0.125!
        Me.txtHasService_4.Left = 1.719!
        Me.txtHasService_4.Name = "txtHasService_4"
        Me.txtHasService_4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_4.Tag = ""
        Me.txtHasService_4.Text = "HasService"
        Me.txtHasService_4.Top = 0.552!
        Me.txtHasService_4.Visible = False
        Me.txtHasService_4.Width = 0.436!
        '
        'txtHasService_5
        '
        Me.txtHasService_5.DataField = "HasService5"
        Me.txtHasService_5.Height = 0.125!
        Me.txtHasService_5.Left = 1.719!
        Me.txtHasService_5.Name = "txtHasService_5"
        Me.txtHasService_5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_5.Tag = ""
        Me.txtHasService_5.Text = "HasService"
        Me.txtHasService_5.Top = 0.719!
        Me.txtHasService_5.Visible = False
        Me.txtHasService_5.Width = 0.436!
        '
        'txtHasService_6
        '
        Me.txtHasService_6.DataField = "HasService6"
        Me.txtHasService_6.Height = 0.125!
        Me.txtHasService_6.Left = 1.719!
        Me.txtHasService_6.Name = "txtHasService_6"
        Me.txtHasService_6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_6.Tag = ""
        Me.txtHasService_6.Text = "HasService"
        Me.txtHasService_6.Top = 0.916!
        Me.txtHasService_6.Visible = False
        Me.txtHasService_6.Width = 0.436!
        '
        'txtHasService_7
        '
        Me.txtHasService_7.DataField = "HasService7"
        Me.txtHasService_7.Height = 0.125!
        Me.txtHasService_7.Left = 1.719!
        Me.txtHasService_7.Name = "txtHasService_7"
        Me.txtHasService_7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_7.Tag = ""
        Me.txtHasService_7.Text = "HasService"
        Me.txtHasService_7.Top = 1.083!
        Me.txtHasService_7.Visible = False
        Me.txtHasService_7.Width = 0.436!
        '
        'txtHasService_8
        '
        Me.txtHasService_8.DataField = "HasService8"
        Me.txtHasService_8.Height = 0.125!
        Me.txtHasService_8.Left = 1.719!
        Me.txtHasService_8.Name = "txtHasService_8"
        Me.txtHasService_8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_8.Tag = ""
        Me.txtHasService_8.Text = "HasService"
        Me.txtHasService_8.Top = 1.25!
        Me.txtHasService_8.Visible = False
        Me.txtHasService_8.Width = 0.436!
        '
        'txtHasService_9
        '
        Me.txtHasService_9.DataField = "HasService9"
        Me.txtHasService_9.Height = 0.125!
        Me.txtHasService_9.Left = 1.719!
        Me.txtHasService_9.Name = "txtHasService_9"
        Me.txtHasService_9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_9.Tag = ""
        Me.txtHasService_9.Text = "HasService"
        Me.txtHasService_9.Top = 1.417!
        Me.txtHasService_9.Visible = False
        Me.txtHasService_9.Width = 0.436!
        '
        'txtHasService_10
        '
        Me.txtHasService_10.DataField = "HasService10"
        Me.txtHasService_10.Height = 0.125!
        Me.txtHasService_10.Left = 1.719!
        Me.txtHasService_10.Name = "txtHasService_10"
        Me.txtHasService_10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_10.Tag = ""
        Me.txtHasService_10.Text = "HasService"
        Me.txtHasService_10.Top = 1.584!
        Me.txtHasService_10.Visible = False
        Me.txtHasService_10.Width = 0.436!
        '
        'txtHasService_11
        '
        Me.txtHasService_11.DataField = "HasService11"
        Me.txtHasService_11.Height = 0.125!
        Me.txtHasService_11.Left = 1.719!
        Me.txtHasService_11.Name = "txtHasService_11"
        Me.txtHasService_11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_11.Tag = ""
        Me.txtHasService_11.Text = "HasService"
        Me.txtHasService_11.Top = 1.751!
        Me.txtHasService_11.Visible = False
        Me.txtHasService_11.Width = 0.436!
        '
        'txtHasService_12
        '
        Me.txtHasService_12.DataField = "HasService12"
        Me.txtHasService_12.Height = 0.125!
        Me.txtHasService_12.Left = 1.719!
        Me.txtHasService_12.Name = "txtHasService_12"
        Me.txtHasService_12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_12.Tag = ""
        Me.txtHasService_12.Text = "HasService"
        Me.txtHasService_12.Top = 1.918!
        Me.txtHasService_12.Visible = False
        Me.txtHasService_12.Width = 0.436!
        '
        'txtHasService_13
        '
        Me.txtHasService_13.DataField = "HasService13"
        Me.txtHasService_13.Height = 0.125!
        Me.txtHasService_13.Left = 1.719!
        Me.txtHasService_13.Name = "txtHasService_13"
        Me.txtHasService_13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_13.Tag = ""
        Me.txtHasService_13.Text = "HasService"
        Me.txtHasService_13.Top = 2.085!
        Me.txtHasService_13.Visible = False
        Me.txtHasService_13.Width = 0.436!
        '
        'txtHasService_14
        '
        Me.txtHasService_14.DataField = "HasService14"
        Me.txtHasService_14.Height = 0.125!
        Me.txtHasService_14.Left = 1.719!
        Me.txtHasService_14.Name = "txtHasService_14"
        Me.txtHasService_14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_14.Tag = ""
        Me.txtHasService_14.Text = "HasService"
        Me.txtHasService_14.Top = 2.252!
        Me.txtHasService_14.Visible = False
        Me.txtHasService_14.Width = 0.436!
        '
        'txtHasService_15
        '
        Me.txtHasService_15.DataField = "HasService15"
        Me.txtHasService_15.Height = 0.125!
        Me.txtHasService_15.Left = 1.719!
        Me.txtHasService_15.Name = "txtHasService_15"
        Me.txtHasService_15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_15.Tag = ""
        Me.txtHasService_15.Text = "HasService"
        Me.txtHasService_15.Top = 2.419!
        Me.txtHasService_15.Visible = False
        Me.txtHasService_15.Width = 0.436!
        '
        'txtHasService_16
        '
        Me.txtHasService_16.DataField = "HasService16"
        Me.txtHasService_16.Height = 0.125!
        Me.txtHasService_16.Left = 1.719!
        Me.txtHasService_16.Name = "txtHasService_16"
        Me.txtHasService_16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtHasService_16.Tag = ""
        Me.txtHasService_16.Text = "HasService"
        Me.txtHasService_16.Top = 2.565!
        Me.txtHasService_16.Visible = False
        Me.txtHasService_16.Width = 0.436!
        '
        'txtCalendarDate
        '
        Me.txtCalendarDate.DataField = "CalendarDate"
        Me.txtCalendarDate.Height = 0.1458333!
        Me.txtCalendarDate.Left = 0.803!
        Me.txtCalendarDate.Name = "txtCalendarDate"
        Me.txtCalendarDate.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtCalendarDate.Tag = ""
        Me.txtCalendarDate.Text = "CalendarDate"
        Me.txtCalendarDate.Top = 0.051!
        Me.txtCalendarDate.Visible = False
        Me.txtCalendarDate.Width = 0.3120001!
        '
        'txtHasService
        '
        Me.txtHasService.DataField = "HasService"
        Me.txtHasService.Height = 0.125!
        Me.txtHasService.Left = 0.803!
        Me.txtHasService.Name = "txtHasService"
        Me.txtHasService.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtHasService.Tag = ""
        Me.txtHasService.Text = "HasService"
        Me.txtHasService.Top = 0.26!
        Me.txtHasService.Visible = False
        Me.txtHasService.Width = 0.312!
        '
        'txtCalendarDate_1
        '
        Me.txtCalendarDate_1.DataField = "CalendarDate1"
        Me.txtCalendarDate_1.Height = 0.1458333!
        Me.txtCalendarDate_1.Left = 0.011!
        Me.txtCalendarDate_1.Name = "txtCalendarDate_1"
        Me.txtCalendarDate_1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCalendarDate_1.Tag = ""
        Me.txtCalendarDate_1.Text = Nothing
        Me.txtCalendarDate_1.Top = 0.03!
        Me.txtCalendarDate_1.Width = 0.354!
        '
        'txtCalendarDate_2
        '
        Me.txtCalendarDate_2.DataField = "CalendarDate2"
        Me.txtCalendarDate_2.Height = 0.1458333!
        Me.txtCalendarDate_2.Left = 0.011!
        Me.txtCalendarDate_2.Name = "txtCalendarDate_2"
        Me.txtCalendarDate_2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCalendarDate_2.Tag = ""
        Me.txtCalendarDate_2.Text = Nothing
        Me.txtCalendarDate_2.Top = 0.239!
        Me.txtCalendarDate_2.Width = 0.354!
        '
        'txtCalendarDate_3
        '
        Me.txtCalendarDate_3.DataField = "CalendarDate3"
        Me.txtCalendarDate_3.Height = 0.146!
        Me.txtCalendarDate_3.Left = 0.011!
        Me.txtCalendarDate_3.Name = "txtCalendarDate_3"
        Me.txtCalendarDate_3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCalendarDate_3.Tag = ""
        Me.txtCalendarDate_3.Text = Nothing
        Me.txtCalendarDate_3.Top = 0.448!
        Me.txtCalendarDate_3.Width = 0.354!
        '
        'txtCalendarDate_4
        '
        Me.txtCalendarDate_4.DataField = "CalendarDate4"
        Me.txtCalendarDate_4.Height = 0.1458333!
        Me.txtCalendarDate_4.Left = 0.011!
        Me.txtCalendarDate_4.Name = "txtCalendarDate_4"
        Me.txtCalendarDate_4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCalendarDate_4.Tag = ""
        Me.txtCalendarDate_4.Text = Nothing
        Me.txtCalendarDate_4.Top = 0.626!
        Me.txtCalendarDate_4.Width = 0.354!
        '
        'txtCalendarDate_5
        '
        Me.txtCalendarDate_5.DataField = "CalendarDate5"
        Me.txtCalendarDate_5.Height = 0.1458333!
        Me.txtCalendarDate_5.Left = 0.0!
        Me.txtCalendarDate_5.Name = "txtCalendarDate_5"
        Me.txtCalendarDate_5.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCalendarDate_5.Tag = ""
        Me.txtCalendarDate_5.Text = Nothing
        Me.txtCalendarDate_5.Top = 0.823!
        Me.txtCalendarDate_5.Width = 0.354!
        '
        'txtCalendarDate_6
        '
        Me.txtCalendarDate_6.DataField = "CalendarDate6"
        Me.txtCalendarDate_6.Height = 0.1458333!
        Me.txtCalendarDate_6.Left = 0.0!
        Me.txtCalendarDate_6.Name = "txtCalendarDate_6"
        Me.txtCalendarDate_6.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCalendarDate_6.Tag = ""
        Me.txtCalendarDate_6.Text = Nothing
        Me.txtCalendarDate_6.Top = 1.031!
        Me.txtCalendarDate_6.Width = 0.354!
        '
        'txtCalendarDate_7
        '
        Me.txtCalendarDate_7.DataField = "CalendarDate7"
        Me.txtCalendarDate_7.Height = 0.1458333!
        Me.txtCalendarDate_7.Left = 0.0!
        Me.txtCalendarDate_7.Name = "txtCalendarDate_7"
        Me.txtCalendarDate_7.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCalendarDate_7.Tag = ""
        Me.txtCalendarDate_7.Text = Nothing
        Me.txtCalendarDate_7.Top = 1.208!
        Me.txtCalendarDate_7.Width = 0.354!
        '
        'txtCalendarDate_8
        '
        Me.txtCalendarDate_8.DataField = "CalendarDate8"
        Me.txtCalendarDate_8.Height = 0.1458333!
        Me.txtCalendarDate_8.Left = 0.0!
        Me.txtCalendarDate_8.Name = "txtCalendarDate_8"
        Me.txtCalendarDate_8.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCalendarDate_8.Tag = ""
        Me.txtCalendarDate_8.Text = Nothing
        Me.txtCalendarDate_8.Top = 1.417!
        Me.txtCalendarDate_8.Width = 0.354!
        '
        'txtCalendarDate_9
        '
        Me.txtCalendarDate_9.DataField = "CalendarDate9"
        Me.txtCalendarDate_9.Height = 0.1458333!
        Me.txtCalendarDate_9.Left = 0.0!
        Me.txtCalendarDate_9.Name = "txtCalendarDate_9"
        Me.txtCalendarDate_9.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCalendarDate_9.Tag = ""
        Me.txtCalendarDate_9.Text = Nothing
        Me.txtCalendarDate_9.Top = 1.625!
        Me.txtCalendarDate_9.Width = 0.354!
        '
        'txtCalendarDate_10
        '
        Me.txtCalendarDate_10.DataField = "CalendarDate10"
        Me.txtCalendarDate_10.Height = 0.1458333!
        Me.txtCalendarDate_10.Left = 0.0!
        Me.txtCalendarDate_10.Name = "txtCalendarDate_10"
        Me.txtCalendarDate_10.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCalendarDate_10.Tag = ""
        Me.txtCalendarDate_10.Text = Nothing
        Me.txtCalendarDate_10.Top = 1.813!
        Me.txtCalendarDate_10.Width = 0.354!
        '
        'txtCalendarDate_11
        '
        Me.txtCalendarDate_11.DataField = "CalendarDate11"
        Me.txtCalendarDate_11.Height = 0.1458333!
        Me.txtCalendarDate_11.Left = 0.0!
        Me.txtCalendarDate_11.Name = "txtCalendarDate_11"
        Me.txtCalendarDate_11.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left"
        Me.txtCalendarDate_11.Tag = ""
        Me.txtCalendarDate_11.Text = Nothing
        Me.txtCalendarDate_11.Top = 2.022!
        Me.txtCalendarDate_11.Width = 0.354!
        '
        'txtCalendarDate_12
        '
        Me.txtCalendarDate_12.DataField = "CalendarDate12"
        Me.txtCalendarDate_12.Height = 0.1458333!
        Me.txtCalendarDate_12.Left = 0.0!
        Me.txtCalendarDate_12.Name = "txtCalendarDate_12"
        Me.txtCalendarDate_12.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCalendarDate_12.Tag = ""
        Me.txtCalendarDate_12.Text = Nothing
        Me.txtCalendarDate_12.Top = 2.2!
        Me.txtCalendarDate_12.Width = 0.354!
        '
        'txtCalendarDate_13
        '
        Me.txtCalendarDate_13.DataField = "CalendarDate13"
        Me.txtCalendarDate_13.Height = 0.1458333!
        Me.txtCalendarDate_13.Left = 0.0!
        Me.txtCalendarDate_13.Name = "txtCalendarDate_13"
        Me.txtCalendarDate_13.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCalendarDate_13.Tag = ""
        Me.txtCalendarDate_13.Text = Nothing
        Me.txtCalendarDate_13.Top = 2.388!
        Me.txtCalendarDate_13.Width = 0.354!
        '
        'txtCalendarDate_14
        '
        Me.txtCalendarDate_14.DataField = "CalendarDate14"
        Me.txtCalendarDate_14.Height = 0.1458333!
        Me.txtCalendarDate_14.Left = 0.0!
        Me.txtCalendarDate_14.Name = "txtCalendarDate_14"
        Me.txtCalendarDate_14.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCalendarDate_14.Tag = ""
        Me.txtCalendarDate_14.Text = Nothing
        Me.txtCalendarDate_14.Top = 2.583!
        Me.txtCalendarDate_14.Width = 0.354!
        '
        'txtCalendarDate_15
        '
        Me.txtCalendarDate_15.DataField = "CalendarDate15"
        Me.txtCalendarDate_15.Height = 0.1458333!
        Me.txtCalendarDate_15.Left = 0.0!
        Me.txtCalendarDate_15.Name = "txtCalendarDate_15"
        Me.txtCalendarDate_15.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCalendarDate_15.Tag = ""
        Me.txtCalendarDate_15.Text = Nothing
        Me.txtCalendarDate_15.Top = 2.792!
        Me.txtCalendarDate_15.Width = 0.354!
        '
        'txtCalendarDate_16
        '
        Me.txtCalendarDate_16.DataField = "CalendarDate16"
        Me.txtCalendarDate_16.Height = 0.1458333!
        Me.txtCalendarDate_16.Left = 0.011!
        Me.txtCalendarDate_16.Name = "txtCalendarDate_16"
        Me.txtCalendarDate_16.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtCalendarDate_16.Tag = ""
        Me.txtCalendarDate_16.Text = Nothing
        Me.txtCalendarDate_16.Top = 3.013!
        Me.txtCalendarDate_16.Width = 0.354!
        '
        'Line10
        '
        Me.Line10.Height = 2.98!
        Me.Line10.Left = 6.041!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 0.0!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 6.041!
        Me.Line10.X2 = 6.041!
        Me.Line10.Y1 = 0.0!
        Me.Line10.Y2 = 2.98!
        '
        'Line197
        '
        Me.Line197.Height = 3.17!
        Me.Line197.Left = 0.741!
        Me.Line197.LineWeight = 0.0!
        Me.Line197.Name = "Line197"
        Me.Line197.Tag = ""
        Me.Line197.Top = 0.0!
        Me.Line197.Width = 0.0!
        Me.Line197.X1 = 0.741!
        Me.Line197.X2 = 0.741!
        Me.Line197.Y1 = 0.0!
        Me.Line197.Y2 = 3.17!
        '
        'Line203
        '
        Me.Line203.Height = 2.98!
        Me.Line203.Left = 4.426001!
        Me.Line203.LineWeight = 0.0!
        Me.Line203.Name = "Line203"
        Me.Line203.Tag = ""
        Me.Line203.Top = 0.0!
        Me.Line203.Width = 0.0!
        Me.Line203.X1 = 4.426001!
        Me.Line203.X2 = 4.426001!
        Me.Line203.Y1 = 0.0!
        Me.Line203.Y2 = 2.98!
        '
        'ScheduleMonthHeader
        '
        Me.ScheduleMonthHeader.CanGrow = False
    End Sub

End Class
