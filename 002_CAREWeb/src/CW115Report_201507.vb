' Declares the private control fields of a section-based ActiveReports report. There are
' thirty-eight labels (Label718 to Label792) and thirty-seven text boxes (Text719 to Text791),
' interleaved so that each label numbered n is followed by a text box numbered n+1. The class is
' Partial, so its other declarations merge with these fields into one type. It inherits
' SectionReport, so the usual report lifecycle and rendering come from the base class. The Imports
' allows short ActiveReports type names in this file, although every field here is declared with
' its full namespace.
Imports GrapeCity.ActiveReports

Partial Public Class CW115Report_201507
    Inherits GrapeCity.ActiveReports.SectionReport

#Region " ActiveReports Designer generated code "

    ''' <summary>
    ''' Every field is declared WithEvents, so any method of this class whose Handles clause names
    ''' the field is attached to the control the field holds. Assigning a different control moves
    ''' those handlers to it, and assigning Nothing detaches them. Renaming a field breaks any
    ''' Handles clause or reference that uses the old name, and edits inside this designer region
    ''' may be overwritten when the designer regenerates it.
    ''' </summary>
    Private WithEvents Label718 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' A TextBox shows a value that can come from a bound data field through its DataField
    ''' property. This differs from a Label, which shows fixed caption text, and the alternation
    ''' keeps each caption next to its value by number: Label718 with Text719.
    ''' </summary>
    Private WithEvents Text719 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label720 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text721 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label722 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text723 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label724 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text725 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label726 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text727 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label728 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text729 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label730 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text731 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label732 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text733 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label734 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text735 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label736 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text737 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label738 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text739 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label740 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text741 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label742 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text743 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label744 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text745 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label746 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text747 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label748 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text749 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label750 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text751 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label752 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text753 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label754 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text755 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Numbering continues in steps of one across the whole block, so Label756 and Text757 are the
    ''' nineteenth pair. Counting from 718, the pair index k gives the label 718 + 2(k − 1) and the
    ''' text box one higher.
    ''' </summary>
    Private WithEvents Label756 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text757 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label758 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text759 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label760 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text761 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label762 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text763 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label764 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text765 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label766 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text767 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label768 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text769 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Label770 and Text771 are the twenty-seventh pair. Traced through the formula, k = 27 gives
    ''' 718 + 52 = 770 for the label and 771 for the text box.
    ''' </summary>
    Private WithEvents Label770 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text771 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label772 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text773 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label774 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text775 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label776 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text777 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label778 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text779 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label780 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text781 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label782 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text783 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label784 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text785 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label786 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text787 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label788 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text789 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label790 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text791 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Label792 closes the sequence with no text box numbered 793 after it. As a result, the label
    ''' count is one higher than the text box count: 38 against 37, worked out as (792 − 718) / 2 +
    ''' 1 for the labels and (791 − 719) / 2 + 1 for the text boxes.
    ''' </summary>
    Private WithEvents Label792 As GrapeCity.ActiveReports.SectionReportModel.Label
#End Region

End Class
