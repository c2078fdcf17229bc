Imports System.ComponentModel
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CW115Report_201507
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Designer Generated Code"

    Private WithEvents Label638 As Label
    Private WithEvents Text639 As TextBox
    Private WithEvents Label640 As Label
    Private WithEvents Text641 As TextBox
    Private WithEvents Label642 As Label
    Private WithEvents Text643 As TextBox
    Private WithEvents Label644 As Label
    Private WithEvents Text645 As TextBox
    Private WithEvents Label646 As Label
    Private WithEvents Text647 As TextBox
    Private WithEvents Label648 As Label
    Private WithEvents Text649 As TextBox
    Private WithEvents Label650 As Label
    Private WithEvents Text651 As TextBox
    Private WithEvents Label652 As Label
    Private WithEvents Text653 As TextBox
    Private WithEvents Label654 As Label
    Private WithEvents Text655 As TextBox
    Private WithEvents Label656 As Label
    Private WithEvents Text657 As TextBox
    Private WithEvents Label658 As Label
    Private WithEvents Text659 As TextBox
    Private WithEvents Label660 As Label
    Private WithEvents Text661 As TextBox
    Private WithEvents Label662 As Label
    Private WithEvents Text663 As TextBox
    Private WithEvents Label664 As Label
    Private WithEvents Text665 As TextBox
    Private WithEvents Label666 As Label
    Private WithEvents Text667 As TextBox
    Private WithEvents Label668 As Label
    Private WithEvents Text669 As TextBox
    Private WithEvents Label670 As Label
    Private WithEvents Text671 As TextBox
    Private WithEvents Label672 As Label
    Private WithEvents Text673 As TextBox
    Private WithEvents Label674 As Label
    Private WithEvents Text675 As TextBox
    Private WithEvents Label676 As Label
    Private WithEvents Text677 As TextBox
    Private WithEvents Label678 As Label
    Private WithEvents Text679 As TextBox
    Private WithEvents Label680 As Label
    Private WithEvents Text681 As TextBox
    Private WithEvents Text683 As TextBox
    Private WithEvents Text685 As TextBox
    Private WithEvents Text687 As TextBox
    Private WithEvents Text689 As TextBox
    Private WithEvents Text691 As TextBox
    Private WithEvents Label692 As Label
    Private WithEvents Text693 As TextBox
    Private WithEvents Label694 As Label
    Private WithEvents Text695 As TextBox
    Private WithEvents Label696 As Label
    Private WithEvents Text697 As TextBox
    Private WithEvents Label698 As Label
    Private WithEvents Text699 As TextBox
    Private WithEvents Label700 As Label
    Private WithEvents Text701 As TextBox
    Private WithEvents Label702 As Label
    Private WithEvents Text703 As TextBox
    Private WithEvents Label704 As Label
    Private WithEvents Text705 As TextBox
    Private WithEvents Label706 As Label
    Private WithEvents Text707 As TextBox
    Private WithEvents Label708 As Label
    Private WithEvents Text709 As TextBox
    Private WithEvents Label710 As Label
    Private WithEvents Text711 As TextBox
    Private WithEvents Label712 As Label
    Private WithEvents Text713 As TextBox
    Private WithEvents Label714 As Label
    Private WithEvents Text715 As TextBox
    Private WithEvents Label716 As Label
    Private WithEvents Text717 As TextBox
#End Region

End Class
