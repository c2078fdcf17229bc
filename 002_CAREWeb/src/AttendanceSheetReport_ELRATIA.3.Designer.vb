Partial Class AttendanceSheetReport_ELRATIA
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Label695 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label696 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label697 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label698 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label699 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label700 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label701 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label702 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label703 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label704 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label705 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label706 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label707 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label708 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label709 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label710 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label711 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label712 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label713 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label714 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label715 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label716 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label717 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label718 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label719 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label720 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label721 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label722 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label723 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label724 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label725 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line726 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line732 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line733 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line734 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line735 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line736 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line737 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line738 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line739 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line740 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line741 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line742 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line743 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line744 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line745 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line746 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line747 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line748 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line749 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line750 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line751 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line752 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line753 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line754 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line755 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line756 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line757 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line758 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line759 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line760 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line761 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line762 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line763 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line764 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line765 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line766 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line767 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line768 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line769 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line770 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line771 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line772 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line773 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line774 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line775 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line776 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line777 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line778 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line779 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line780 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line781 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line782 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line783 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line784 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line785 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line786 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line787 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line788 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line789 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line790 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line791 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line792 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line793 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line794 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line795 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line796 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line797 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line798 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line799 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line800 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line801 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line802 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line803 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line804 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line805 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line806 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line807 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line808 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line809 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line810 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line811 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line812 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line813 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line814 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line815 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line816 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line817 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line818 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line819 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line820 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line821 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line822 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line823 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line824 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line825 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line826 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line827 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line828 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line829 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line830 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line831 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line832 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line833 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line834 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line835 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line836 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line837 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line838 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line839 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line840 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line841 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line842 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line843 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line844 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line845 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line846 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line847 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line848 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line849 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line850 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line851 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line852 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line853 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line854 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line855 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line856 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line857 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line858 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line859 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line860 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line861 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line862 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line863 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line864 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line865 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line866 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line867 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line868 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line869 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line870 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line871 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line872 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line873 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line874 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line875 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line876 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line877 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line878 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line879 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line880 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line881 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line882 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line883 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line884 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line885 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line886 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line887 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line888 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line889 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line890 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line891 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line892 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line893 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line894 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line895 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line896 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line897 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line898 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line899 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line900 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line901 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line902 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line903 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line904 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line905 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line906 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line907 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line908 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line909 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line910 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line911 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line912 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line913 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line914 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line915 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line916 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ProgramIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Text448 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label590 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text471 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label591 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label592 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text588 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label620 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label619 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label618 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label617 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label616 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label615 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label614 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label583 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Box594 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text446 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text581 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label582 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label584 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label585 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line586 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line587 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line589 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label595 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label596 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label597 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label598 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label599 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text600 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text601 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text602 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line603 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Text604 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text605 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label606 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label609 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label610 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text611 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text612 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text613 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text992 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label993 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text994 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label995 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ProgramIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Label983 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label969 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label970 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label971 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label972 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label973 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label974 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label975 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label976 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label977 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label980 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Box984 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Box985 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Label979 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.SignatureHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.SignatureFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Label927 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label955 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label956 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label958 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label959 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label962 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label961 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Text964 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text965 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label990 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label950 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label949 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label937 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label936 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label935 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label934 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label933 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label932 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label991 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Box966 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Box967 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Label926 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label925 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label924 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label923 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label920 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line921 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line922 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line928 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line929 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line930 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line931 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line938 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line939 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line940 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line941 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label942 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label943 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label944 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label945 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line946 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line947 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line948 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label951 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label952 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label953 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line954 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line957 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line960 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line963 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.SortByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.SortByLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.SortByFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.SortByFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        CType(Me.Label695, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label696, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label697, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label698, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label699, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label700, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label701, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label702, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label703, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label704, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label705, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label706, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label707, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label708, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label709, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label710, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label711, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label712, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label713, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label714, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label715, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label716, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label717, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label718, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label719, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label720, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label721, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label722, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label723, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label724, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label725, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label590, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text588, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label620, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label618, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label617, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label583, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text581, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label584, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label596, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label597, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label598, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label599, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text600, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text604, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text605, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label606, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text992, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label993, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text994, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label995, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label983, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label969, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label970, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label971, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label972, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label973, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label974, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label975, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label976, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label977, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label980, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label979, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label927, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label955, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label956, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label958, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label959, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label962, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label961, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text964, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text965, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label990, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label950, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label949, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label937, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label936, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label935, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label934, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label933, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label932, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label991, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label926, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label925, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label924, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label923, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label920, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label942, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label943, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label944, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label945, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label951, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label952, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label953, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label695, Me.Label696, Me.Label697, Me.Label698, Me.Label699, Me.Label700, Me.Label701, Me.Label702, Me.Label703, Me.Label704, Me.Label705, Me.Label706, Me.Label707, Me.Label708, Me.Label709, Me.Label710, Me.Label711, Me.Label712, Me.Label713, Me.Label714, Me.Label715, Me.Label716, Me.Label717, Me.Label718, Me.Label719, Me.Label720, Me.Label721, Me.Label722, Me.Label723, Me.Label724, Me.Label725, Me.Line726, Me.Line732, Me.Line733, Me.Line734, Me.Line735, Me.Line736, Me.Line737, Me.Line738, Me.Line739, Me.Line740, Me.Line741, Me.Line742, Me.Line743, Me.Line744, Me.Line745, Me.Line746, Me.Line747, Me.Line748, Me.Line749, Me.Line750, Me.Line751, Me.Line752, Me.Line753, Me.Line754, Me.Line755, Me.Line756, Me.Line757, Me.Line758, Me.Line759, Me.Line760, Me.Line761, Me.Line762, Me.Line763, Me.Line764, Me.Line765, Me.Line766, Me.Line767, Me.Line768, Me.Line769, Me.Line770, Me.Line771, Me.Line772, Me.Line773, Me.Line774, Me.Line775, Me.Line776, Me.Line777, Me.Line778, Me.Line779, Me.Line780, Me.Line781, Me.Line782, Me.Line783, Me.Line784, Me.Line785, Me.Line786, Me.Line787, Me.Line788, Me.Line789, Me.Line790, Me.Line791, Me.Line792, Me.Line793, Me.Line794, Me.Line795, Me.Line796, Me.Line797, Me.Line798, Me.Line799, Me.Line800, Me.Line801, Me.Line802, Me.Line803, Me.Line804, Me.Line805, Me.Line806, Me.Line807, Me.Line808, Me.Line809, Me.Line810, Me.Line811, Me.Line812, Me.Line813, Me.Line814, Me.Line815, Me.Line816, Me.Line817, Me.Line818, Me.Line819, Me.Line820, Me.Line821, Me.Line822, Me.Line823, Me.Line824, Me.Line825, Me.Line826, Me.Line827, Me.Line828, Me.Line829, Me.Line830, Me.Line831, Me.Line832, Me.Line833, Me.Line834, Me.Line835, Me.Line836, Me.Line837, Me.Line838, Me.Line839, Me.Line840, Me.Line841, Me.Line842, Me.Line843, Me.Line844, Me.Line845, Me.Line846, Me.Line847, Me.Line848, Me.Line849, Me.Line850, Me.Line851, Me.Line852, Me.Line853, Me.Line854, Me.Line855, Me.Line856, Me.Line857, Me.Line858, Me.Line859, Me.Line860, Me.Line861, Me.Line862, Me.Line863, Me.Line864, Me.Line865, Me.Line866, Me.Line867, Me.Line868, Me.Line869, Me.Line870, Me.Line871, Me.Line872, Me.Line873, Me.Line874, Me.Line875, Me.Line876, Me.Line877, Me.Line878, Me.Line879, Me.Line880, Me.Line881, Me.Line882, Me.Line883, Me.Line884, Me.Line885, Me.Line886, Me.Line887, Me.Line888, Me.Line889, Me.Line890, Me.Line891, Me.Line892, Me.Line893, Me.Line894, Me.Line895, Me.Line896, Me.Line897, Me.Line898, Me.Line899, Me.Line900, Me.Line901, Me.Line902, Me.Line903, Me.Line904, Me.Line905, Me.Line906, Me.Line907, Me.Line908, Me.Line909, Me.Line910, Me.Line911, Me.Line912, Me.Line913, Me.Line914, Me.Line915, Me.Line916})
        Me.Detail.Height = 5.166667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label695
        '
        Me.Label695.Height = 0.1666667!
        Me.Label695.HyperLink = Nothing
        Me.Label695.Left = 0.04166667!
        Me.Label695.Name = "Label695"
        Me.Label695.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label695.Tag = ""
        Me.Label695.Text = "1"
        Me.Label695.Top = 0.0!
        Me.Label695.Width = 0.375!
        '
        'Label696
        '
        Me.Label696.Height = 0.1666667!
        Me.Label696.HyperLink = Nothing
        Me.Label696.Left = 0.04166667!
        Me.Label696.Name = "Label696"
        Me.Label696.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label696.Tag = ""
        Me.Label696.Text = "2"
        Me.Label696.Top = 0.1666667!
        Me.Label696.Width = 0.375!
        '
        'Label697
        '
        Me.Label697.Height = 0.1666667!
        Me.Label697.HyperLink = Nothing
        Me.Label697.Left = 0.04166667!
        Me.Label697.Name = "Label697"
        Me.Label697.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label697.Tag = ""
        Me.Label697.Text = "3"
        Me.Label697.Top = 0.3333333!
        Me.Label697.Width = 0.375!
        '
        'Label698
        '
        Me.Label698.Height = 0.1666667!
        Me.Label698.HyperLink = Nothing
        Me.Label698.Left = 0.04166667!
        Me.Label698.Name = "Label698"
        Me.Label698.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label698.Tag = ""
        Me.Label698.Text = "4"
        Me.Label698.Top = 0.5!
        Me.Label698.Width = 0.375!
        '
        'Label699
        '
        Me.Label699.Height = 0.1666667!
        Me.Label699.HyperLink = Nothing
        Me.Label699.Left = 0.04166667!
        Me.Label699.Name = "Label699"
        Me.Label699.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label699.Tag = ""
        Me.Label699.Text = "5"
        Me.Label699.Top = 0.6666667!
        Me.Label699.Width = 0.375!
        '
        'Label700
        '
        Me.Label700.Height = 0.1666667!
        Me.Label700.HyperLink = Nothing
        Me.Label700.Left = 0.04166667!
        Me.Label700.Name = "Label700"
        Me.Label700.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label700.Tag = ""
        Me.Label700.Text = "6"
        Me.Label700.Top = 0.8333333!
        Me.Label700.Width = 0.375!
        '
        'Label701
        '
        Me.Label701.Height = 0.1666667!
        Me.Label701.HyperLink = Nothing
        Me.Label701.Left = 0.04166667!
        Me.Label701.Name = "Label701"
        Me.Label701.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label701.Tag = ""
        Me.Label701.Text = "7"
        Me.Label701.Top = 1.0!
        Me.Label701.Width = 0.375!
        '
        'Label702
        '
        Me.Label702.Height = 0.1666667!
        Me.Label702.HyperLink = Nothing
        Me.Label702.Left = 0.04166667!
        Me.Label702.Name = "Label702"
        Me.Label702.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label702.Tag = ""
        Me.Label702.Text = "8"
        Me.Label702.Top = 1.166667!
        Me.Label702.Width = 0.375!
        '
        'Label703
        '
        Me.Label703.Height = 0.1666667!
        Me.Label703.HyperLink = Nothing
        Me.Label703.Left = 0.04166667!
        Me.Label703.Name = "Label703"
        Me.Label703.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label703.Tag = ""
        Me.Label703.Text = "9"
        Me.Label703.Top = 1.333333!
        Me.Label703.Width = 0.375!
        '
        'Label704
        '
        Me.Label704.Height = 0.1666667!
        Me.Label704.HyperLink = Nothing
        Me.Label704.Left = 0.04166667!
        Me.Label704.Name = "Label704"
        Me.Label704.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label704.Tag = ""
        Me.Label704.Text = "10"
        Me.Label704.Top = 1.5!
        Me.Label704.Width = 0.375!
        '
        'Label705
        '
        Me.Label705.Height = 0.1666667!
        Me.Label705.HyperLink = Nothing
        Me.Label705.Left = 0.04166667!
        Me.Label705.Name = "Label705"
        Me.Label705.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label705.Tag = ""
        Me.Label705.Text = "11"
        Me.Label705.Top = 1.666667!
        Me.Label705.Width = 0.375!
        '
        'Label706
        '
        Me.Label706.Height = 0.1666667!
        Me.Label706.HyperLink = Nothing
        Me.Label706.Left = 0.04166667!
        Me.Label706.Name = "Label706"
        Me.Label706.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label706.Tag = ""
        Me.Label706.Text = "12"
        Me.Label706.Top = 1.833333!
        Me.Label706.Width = 0.375!
        '
        'Label707
        '
        Me.Label707.Height = 0.1666667!
        Me.Label707.HyperLink = Nothing
        Me.Label707.Left = 0.04166667!
        Me.Label707.Name = "Label707"
        Me.Label707.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label707.Tag = ""
        Me.Label707.Text = "13"
        Me.Label707.Top = 2.0!
        Me.Label707.Width = 0.375!
        '
        'Label708
        '
        Me.Label708.Height = 0.1666667!
        Me.Label708.HyperLink = Nothing
        Me.Label708.Left = 0.04166667!
        Me.Label708.Name = "Label708"
        Me.Label708.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label708.Tag = ""
        Me.Label708.Text = "14"
        Me.Label708.Top = 2.166667!
        Me.Label708.Width = 0.375!
        '
        'Label709
        '
        Me.Label709.Height = 0.1666667!
        Me.Label709.HyperLink = Nothing
        Me.Label709.Left = 0.04166667!
        Me.Label709.Name = "Label709"
        Me.Label709.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label709.Tag = ""
        Me.Label709.Text = "15"
        Me.Label709.Top = 2.333333!
        Me.Label709.Width = 0.375!
        '
        'Label710
        '
        Me.Label710.Height = 0.1666667!
        Me.Label710.HyperLink = Nothing
        Me.Label710.Left = 0.04166667!
        Me.Label710.Name = "Label710"
        Me.Label710.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label710.Tag = ""
        Me.Label710.Text = "16"
        Me.Label710.Top = 2.5!
        Me.Label710.Width = 0.375!
        '
        'Label711
        '
        Me.Label711.Height = 0.1666667!
        Me.Label711.HyperLink = Nothing
        Me.Label711.Left = 0.04166667!
        Me.Label711.Name = "Label711"
        Me.Label711.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label711.Tag = ""
        Me.Label711.Text = "17"
        Me.Label711.Top = 2.666667!
        Me.Label711.Width = 0.375!
        '
        'Label712
        '
        Me.Label712.Height = 0.1666667!
        Me.Label712.HyperLink = Nothing
        Me.Label712.Left = 0.04166667!
        Me.Label712.Name = "Label712"
        Me.Label712.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label712.Tag = ""
        Me.Label712.Text = "18"
        Me.Label712.Top = 2.833333!
        Me.Label712.Width = 0.375!
        '
        'Label713
        '
        Me.Label713.Height = 0.1666667!
        Me.Label713.HyperLink = Nothing
        Me.Label713.Left = 0.04166667!
        Me.Label713.Name = "Label713"
        Me.Label713.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label713.Tag = ""
        Me.Label713.Text = "19"
        Me.Label713.Top = 3.0!
        Me.Label713.Width = 0.375!
        '
        'Label714
        '
        Me.Label714.Height = 0.1666667!
        Me.Label714.HyperLink = Nothing
        Me.Label714.Left = 0.04166667!
        Me.Label714.Name = "Label714"
        Me.Label714.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label714.Tag = ""
        Me.Label714.Text = "20"
        Me.Label714.Top = 3.166667!
        Me.Label714.Width = 0.375!
        '
        'Label715
        '
        Me.Label715.Height = 0.1666667!
        Me.Label715.HyperLink = Nothing
        Me.Label715.Left = 0.04166667!
        Me.Label715.Name = "Label715"
        Me.Label715.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label715.Tag = ""
        Me.Label715.Text = "21"
        Me.Label715.Top = 3.333333!
        Me.Label715.Width = 0.375!
        '
        'Label716
        '
        Me.Label716.Height = 0.1666667!
        Me.Label716.HyperLink = Nothing
        Me.Label716.Left = 0.04166667!
        Me.Label716.Name = "Label716"
        Me.Label716.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label716.Tag = ""
        Me.Label716.Text = "22"
        Me.Label716.Top = 3.5!
        Me.Label716.Width = 0.375!
        '
        'Label717
        '
        Me.Label717.Height = 0.1666667!
        Me.Label717.HyperLink = Nothing
        Me.Label717.Left = 0.04166667!
        Me.Label717.Name = "Label717"
        Me.Label717.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label717.Tag = ""
        Me.Label717.Text = "23"
        Me.Label717.Top = 3.666667!
        Me.Label717.Width = 0.375!
        '
        'Label718
        '
        Me.Label718.Height = 0.1666667!
        Me.Label718.HyperLink = Nothing
        Me.Label718.Left = 0.04166667!
        Me.Label718.Name = "Label718"
        Me.Label718.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label718.Tag = ""
        Me.Label718.Text = "24"
        Me.Label718.Top = 3.833333!
        Me.Label718.Width = 0.375!
        '
        'Label719
        '
        Me.Label719.Height = 0.1666667!
        Me.Label719.HyperLink = Nothing
        Me.Label719.Left = 0.04166667!
        Me.Label719.Name = "Label719"
        Me.Label719.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label719.Tag = ""
        Me.Label719.Text = "25"
        Me.Label719.Top = 4.0!
        Me.Label719.Width = 0.375!
        '
        'Label720
        '
        Me.Label720.Height = 0.1666667!
        Me.Label720.HyperLink = Nothing
        Me.Label720.Left = 0.04166667!
        Me.Label720.Name = "Label720"
        Me.Label720.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label720.Tag = ""
        Me.Label720.Text = "26"
        Me.Label720.Top = 4.166667!
        Me.Label720.Width = 0.375!
        '
        'Label721
        '
        Me.Label721.Height = 0.1666667!
        Me.Label721.HyperLink = Nothing
        Me.Label721.Left = 0.04166667!
        Me.Label721.Name = "Label721"
        Me.Label721.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label721.Tag = ""
        Me.Label721.Text = "27"
        Me.Label721.Top = 4.333333!
        Me.Label721.Width = 0.375!
        '
        'Label722
        '
        Me.Label722.Height = 0.1666667!
        Me.Label722.HyperLink = Nothing
        Me.Label722.Left = 0.04166667!
        Me.Label722.Name = "Label722"
        Me.Label722.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label722.Tag = ""
        Me.Label722.Text = "28"
        Me.Label722.Top = 4.5!
        Me.Label722.Width = 0.375!
        '
        'Label723
        '
        Me.Label723.Height = 0.1666667!
        Me.Label723.HyperLink = Nothing
        Me.Label723.Left = 0.04166667!
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
