Partial Class CW115Report_201507
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CW115Report_201507))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label848 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label849 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label850 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label846 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label847 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label189 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label191 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label196 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label198 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label465 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label472 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label467 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label474 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtContactPerson = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label162 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPhoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHeaderDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFaxNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTitle = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label163 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label164 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label165 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label166 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label187 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.boxPartA = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text471 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text473 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label619 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label620 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label621 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label170 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label172 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label174 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label480 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label503 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label516 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label517 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label538 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label549 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label550 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label571 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label582 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label598 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label631 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label629 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCountyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label476 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label626 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Check627 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label628 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text630 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label212 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text633 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label634 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text635 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label636 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text637 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label638 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text639 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label640 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text641 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label642 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text643 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label644 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text645 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label646 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text647 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label648 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text649 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label650 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text651 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label652 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text653 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label654 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text655 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label656 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text657 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label658 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text659 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label660 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text661 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label662 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text663 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label664 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text665 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label666 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text667 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label668 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text669 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label670 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text671 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label672 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text673 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label674 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text675 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label676 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text677 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label678 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text679 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label680 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text681 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text683 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text685 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text687 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text689 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text691 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label692 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text693 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label694 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text695 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label696 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text697 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label698 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text699 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label700 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text701 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label702 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text703 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label704 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text705 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label706 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text707 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label708 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text709 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label710 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text711 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label712 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text713 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label714 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text715 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label716 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text717 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label718 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text719 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label720 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text721 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label722 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text723 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label724 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text725 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label726 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text727 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label728 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text729 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label730 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text731 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label732 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text733 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label734 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text735 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label736 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text737 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label738 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text739 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label740 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text741 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label742 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text743 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label744 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text745 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label746 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text747 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label748 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text749 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label750 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text751 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label752 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text753 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label754 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text755 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label756 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text757 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label758 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text759 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label760 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label762 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text763 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label764 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text765 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label766 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text767 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label768 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text769 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label770 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text771 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label772 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text773 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label774 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text775 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label776 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text777 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label778 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text779 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label780 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text781 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label782 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text783 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label784 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text785 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label786 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text787 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label788 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text789 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label790 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text791 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label792 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text793 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label794 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text795 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label796 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text797 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label798 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text799 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label800 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text801 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label802 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text803 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label804 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text805 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label806 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text807 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label808 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text809 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label810 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text812 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label813 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text814 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label815 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text816 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label817 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text818 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label819 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text820 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label821 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text822 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label823 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line824 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line825 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label826 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label827 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label828 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label829 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label830 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label831 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label832 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label833 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label834 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label835 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label836 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label837 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label838 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label839 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label840 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label841 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label842 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label843 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label844 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label845 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPageNumber = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Check625 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtReportFamilies = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label622 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label623 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label624 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label848, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label849, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label850, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label846, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label847, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeaderDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFaxNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text473, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label620, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label621, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label503, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label516, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label517, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label538, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label549, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label550, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label571, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label598, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label631, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label629, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCountyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label476, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label626, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check627, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label628, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text630, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text633, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text635, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label636, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text637, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text639, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label640, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text641, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label642, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text643, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label644, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text645, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label646, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text647, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label648, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text649, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text651, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label652, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text653, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text655, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label656, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text657, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text659, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label660, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text661, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label662, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text663, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label664, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text665, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label666, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text667, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label668, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text669, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label670, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text671, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label672, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text673, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label674, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text675, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label676, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text677, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label678, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text679, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label680, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text681, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text683, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text685, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text687, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text689, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text691, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label692, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text693, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label694, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text695, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label696, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text697, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label698, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text699, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label700, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text701, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label702, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text703, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label704, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text705, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label706, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text707, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label708, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text709, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label710, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text711, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label712, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text713, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label714, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text715, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label716, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text717, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label718, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text719, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label720, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text721, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label722, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text723, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label724, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text725, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label726, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text727, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label728, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text729, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label730, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text731, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label732, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text733, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label734, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text735, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label736, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text737, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label738, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text739, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label740, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text741, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label742, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text743, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label744, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text745, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label746, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text747, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label748, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text749, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label750, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text751, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label752, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text753, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label754, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text755, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label756, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text757, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label758, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text759, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label762, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text763, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label764, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text765, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label766, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text767, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label768, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text769, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label770, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text771, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label772, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text773, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label774, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text775, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label776, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text777, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label778, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text779, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label780, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text781, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label782, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text783, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label784, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text785, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label786, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text787, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label788, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text789, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label790, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text791, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label792, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text793, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label794, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text795, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label796, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text797, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label798, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text799, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label800, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text801, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label802, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text803, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label804, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text805, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label806, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text807, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label808, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text809, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label810, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text812, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label813, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text814, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label815, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text816, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label817, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text818, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label819, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text820, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label821, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text822, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label823, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label826, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label827, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label828, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label829, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label830, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label831, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label832, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label833, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label834, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label835, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label836, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label837, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label838, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label839, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label840, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label841, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label842, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label843, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label844, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label845, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check625, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportFamilies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label622, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label623, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label624, System.ComponentModel.ISupportInitialize).BeginInit()
        'Detail
        Me.Detail.CanShrink = True
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label848, Me.Label849, Me.Label850, Me.Label168, Me.Label846, Me.Label847, Me.Label189, Me.Label191, Me.Label196, Me.Label197, Me.Label198, Me.Label614, Me.Label92, Me.Label465, Me.Label472, Me.Label90, Me.Label86, Me.Label467, Me.Label474, Me.txtContactPerson, Me.Label162, Me.txtPhoneNumber, Me.txtHeaderDate, Me.txtFaxNumber, Me.txtTitle, Me.Label163, Me.Label164, Me.Label165, Me.Label166, Me.Label167, Me.Label183, Me.Label187, Me.boxPartA, Me.Label85, Me.Label94, Me.Text471, Me.Text473, Me.Label619, Me.Label620, Me.Label621, Me.Label170, Me.Label171, Me.Label172, Me.Label174, Me.Label480, Me.Label481, Me.Label503, Me.Label516, Me.Label517, Me.Label538, Me.Label549, Me.Label550, Me.Label571, Me.Label582, Me.Label598, Me.Label631, Me.Label4, Me.Label629, Me.Text10, Me.Label9, Me.txtCountyName, Me.Label476, Me.Label626, Me.Check627, Me.Label628, Me.Text630, Me.txtFamTotal, Me.Label212, Me.Text633, Me.Label634, Me.Text635, Me.Label636, Me.Text637, Me.Label638, Me.Text639, Me.Label640, Me.Text641, Me.Label642, Me.Text643, Me.Label644, Me.Text645, Me.Label646, Me.Text647, Me.Label648, Me.Text649, Me.Label650, Me.Text651, Me.Label652, Me.Text653, Me.Label654, Me.Text655, Me.Label656, Me.Text657, Me.Label658, Me.Text659, Me.Label660, Me.Text661, Me.Label662, Me.Text663, Me.Label664, Me.Text665, Me.Label666, Me.Text667, Me.Label668, Me.Text669, Me.Label670, Me.Text671, Me.Label672, Me.Text673, Me.Label674, Me.Text675, Me.Label676, Me.Text677, Me.Label678, Me.Text679, Me.Label680, Me.Text681, Me.Text683, Me.Text685, Me.Text687, Me.Text689, Me.Text691, Me.Label692, Me.Text693, Me.Label694, Me.Text695, Me.Label696, Me.Text697, Me.Label698, Me.Text699, Me.Label700, Me.Text701, Me.Label702, Me.Text703, Me.Label704, Me.Text705, Me.Label706, Me.Text707, Me.Label708, Me.Text709, Me.Label710, Me.Text711, Me.Label712, Me.Text713, Me.Label714, Me.Text715, Me.Label716, Me.Text717, Me.Label718, Me.Text719, Me.Label720, Me.Text721, Me.Label722, Me.Text723, Me.Label724, Me.Text725, Me.Label726, Me.Text727, Me.Label728, Me.Text729, Me.Label730, Me.Text731, Me.Label732, Me.Text733, Me.Label734, Me.Text735, Me.Label736, Me.Text737, Me.Label738, Me.Text739, Me.Label740, Me.Text741, Me.Label742, Me.Text743, Me.Label744, Me.Text745, Me.Label746, Me.Text747, Me.Label748, Me.Text749, Me.Label750, Me.Text751, Me.Label752, Me.Text753, Me.Label754, Me.Text755, Me.Label756, Me.Text757, Me.Label758, Me.Text759, Me.Label760, Me.Text761, Me.Label762, Me.Text763, Me.Label764, Me.Text765, Me.Label766, Me.Text767, Me.Label768, Me.Text769, Me.Label770, Me.Text771, Me.Label772, Me.Text773, Me.Label774, Me.Text775, Me.Label776, Me.Text777, Me.Label778, Me.Text779, Me.Label780, Me.Text781, Me.Label782, Me.Text783, Me.Label784, Me.Text785, Me.Label786, Me.Text787, Me.Label788, Me.Text789, Me.Label790, Me.Text791, Me.Label792, Me.Text793, Me.Label794, Me.Text795, Me.Label796, Me.Text797, Me.Label798, Me.Text799, Me.Label800, Me.Text801, Me.Label802, Me.Text803, Me.Label804, Me.Text805, Me.Label806, Me.Text807, Me.Label808, Me.Text809, Me.Label810, Me.Text812, Me.Label813, Me.Text814, Me.Label815, Me.Text816, Me.Label817, Me.Text818, Me.Label819, Me.Text820, Me.Label821, Me.Text822, Me.Label823, Me.Line824, Me.Line825, Me.Label826, Me.Label827, Me.Label828, Me.Label829, Me.Label830, Me.Label831, Me.Label832, Me.Label833, Me.Label834, Me.Label835, Me.Label836, Me.Label837, Me.Label838, Me.Label839, Me.Label840, Me.Label841, Me.Label842, Me.Label843, Me.Label844, Me.Label845, Me.txtPageNumber, Me.Check625})
        Me.Detail.Height = 9.208333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        'Label848
        Me.Label848.Height = 0.21875!
        Me.Label848.HyperLink = Nothing
        Me.Label848.Left = 0.0!
        Me.Label848.Name = "Label848"
        Me.Label848.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label848.Tag = ""
        Me.Label848.Text = " 2. Stage 1"
        Me.Label848.Top = 1.010417!
        Me.Label848.Width = 0.5145833!
        'Label849
        Me.Label849.Height = 0.21875!
        Me.Label849.HyperLink = Nothing
        Me.Label849.Left = 0.5145833!
        Me.Label849.Name = "Label849"
        Me.Label849.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label849.Tag = ""
        Me.Label849.Text = "children"
        Me.Label849.Top = 1.010417!
        Me.Label849.Width = 0.4645833!
        'Label850
        Me.Label850.Height = 0.21875!
        Me.Label850.HyperLink = Nothing
        Me.Label850.Left = 0.9791667!
        Me.Label850.Name = "Label850"
        Me.Label850.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label850.Tag = ""
        Me.Label850.Text = "with child care during the month (Sum of Items 2a - 2c)......................"
        Me.Label850.Top = 1.010417!
        Me.Label850.Width = 3.289583!
        'Label168
        Me.Label168.Height = 0.21875!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 0.0!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label168.Tag = ""
        Me.Label168.Text = " 1. Stage 1"
        Me.Label168.Top = 0.7916667!
        Me.Label168.Width = 0.5145833!
        'Label846
        Me.Label846.Height = 0.21875!
        Me.Label846.HyperLink = Nothing
        Me.Label846.Left = 0.5118055!
        Me.Label846.Name = "Label846"
        Me.Label846.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label846.Tag = ""
        Me.Label846.Text = "families"
        Me.Label846.Top = 0.7916667!
        Me.Label846.Width = 0.425!
        'Label847
        Me.Label847.Height = 0.21875!
        Me.Label847.HyperLink = Nothing
        Me.Label847.Left = 0.9395834!
        Me.Label847.Name = "Label847"
        Me.Label847.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label847.Tag = ""
        Me.Label847.Text = "with child care during the month.........................................................."
        Me.Label847.Top = 0.7916667!
        Me.Label847.Width = 3.434722!
        'Label189
        Me.Label189.Height = 0.2916667!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 0.0!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label189.Tag = ""
        Me.Label189.Text = resources.GetString("Label189.Text")
        Me.Label189.Top = 5.458333!
        Me.Label189.Width = 7.0!
        'Label191
        Me.Label191.Height = 0.1666667!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 0.0!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label191.Tag = ""
        Me.Label191.Text = resources.GetString("Label191.Text")
        Me.Label191.Top = 5.75!
        Me.Label191.Width = 7.0!
        'Label196
        Me.Label196.Height = 0.1666667!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 0.0!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label196.Tag = ""
        Me.Label196.Text = "      c. Child care not available during nontraditional hours......................................................................................................................................"
        Me.Label196.Top = 6.082639!
        Me.Label196.Width = 7.0!
        'Label197
        Me.Label197.Height = 0.1666667!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 0.0!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label197.Tag = ""
        Me.Label197.Text = "      d. Transportation to and from child care not available........................................................................................................................................"
        Me.Label197.Top = 6.249306!
        Me.Label197.Width = 7.0!
        'Label198
        Me.Label198.Height = 0.1666667!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 0.0!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label198.Tag = ""
        Me.Label198.Text = "      e. Other (e.g. Special needs; sick care not available, etc., explain in Item 7e Explanation box)........................................................................."
        Me.Label198.Top = 6.415972!
        Me.Label198.Width = 7.0!
        'Label614
        Me.Label614.Height = 0.1666667!
        Me.Label614.HyperLink = Nothing
        Me.Label614.Left = 0.0!
        Me.Label614.Name = "Label614"
        Me.Label614.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label614.Tag = ""
        Me.Label614.Text = resources.GetString("Label614.Text")
        Me.Label614.Top = 5.915972!
        Me.Label614.Width = 7.0!
        'Label92
        Me.Label92.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Height = 0.3333333!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 5.75!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label92.Tag = ""
        Me.Label92.Text = "DATE SUBMITTED"
        Me.Label92.Top = 8.515972!
        Me.Label92.Width = 1.25!
        'Label465
        Me.Label465.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label465.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label465.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label465.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label465.Height = 0.3333333!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 0.0!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label465.Tag = ""
        Me.Label465.Text = "JOB TITLE/CLASSIFICATION"
        Me.Label465.Top = 8.515972!
        Me.Label465.Width = 3.75!
        'Label472
        Me.Label472.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label472.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label472.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label472.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
    End Sub

End Class
