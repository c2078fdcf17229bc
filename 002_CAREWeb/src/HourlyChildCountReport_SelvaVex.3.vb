' Declares fields for ActiveReports text box and shape controls in a partial class that inherits
' SectionReport, so every part of the class works with the same control instances.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class HourlyChildCountReport_SelvaVex
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets a method with a Handles clause on one of these fields attach to that control
    ''' automatically. Dropping WithEvents or renaming a field stops such handlers from compiling.
    ''' </summary>
    Private WithEvents Text704 As TextBox
    ''' <summary>
    ''' A declaration creates no control: each field holds Nothing until an instance is assigned to
    ''' it, and reading or setting a property before that throws a NullReferenceException.
    ''' </summary>
    Private WithEvents Text705 As TextBox
    Private WithEvents Text706 As TextBox
    Private WithEvents Text707 As TextBox
    Private WithEvents Text708 As TextBox
    Private WithEvents Text709 As TextBox
    Private WithEvents Text710 As TextBox
    Private WithEvents Text711 As TextBox
    Private WithEvents Text712 As TextBox
    Private WithEvents Text713 As TextBox
    Private WithEvents Text714 As TextBox
    Private WithEvents Text715 As TextBox
    ''' <summary>
    ''' Private still reaches every Partial part of this class, so any part can use these fields. A
    ''' field of the same name must not be declared again in another part.
    ''' </summary>
    Private WithEvents Box718 As Shape
    ''' <summary>
    ''' Shape and TextBox resolve through the SectionReportModel import; if another imported
    ''' namespace also exposed a type with either name, these declarations would become ambiguous
    ''' and stop compiling.
    ''' </summary>
    Private WithEvents Box719 As Shape
    Private WithEvents Box720 As Shape
    Private WithEvents Box721 As Shape
    Private WithEvents Box722 As Shape
    Private WithEvents Box723 As Shape
    Private WithEvents Box724 As Shape
    Private WithEvents Box725 As Shape
    Private WithEvents Box726 As Shape
    Private WithEvents Box727 As Shape
    Private WithEvents Box728 As Shape
    Private WithEvents Box729 As Shape
    Private WithEvents Box730 As Shape
    Private WithEvents Box731 As Shape
    Private WithEvents Box732 As Shape
    Private WithEvents Box733 As Shape
    Private WithEvents Box734 As Shape
    Private WithEvents Box735 As Shape
    Private WithEvents Box736 As Shape
    Private WithEvents Box737 As Shape
    Private WithEvents Box738 As Shape
    Private WithEvents Box739 As Shape
    ''' <summary>
    ''' Assigning a new instance to a WithEvents field detaches Handles-bound handlers from the old
    ''' control and attaches them to the new one, so event wiring always follows the control
    ''' currently held in the field.
    ''' </summary>
    Private WithEvents Text756 As TextBox
    Private WithEvents Text757 As TextBox
    Private WithEvents Text758 As TextBox
    Private WithEvents Text759 As TextBox
    Private WithEvents Text760 As TextBox
    Private WithEvents Text761 As TextBox
    Private WithEvents Text762 As TextBox
    Private WithEvents Text763 As TextBox
    Private WithEvents Text764 As TextBox
    Private WithEvents Text765 As TextBox
    Private WithEvents Text766 As TextBox
    Private WithEvents Text767 As TextBox
    Private WithEvents Text768 As TextBox
    Private WithEvents Text769 As TextBox
    Private WithEvents Text770 As TextBox
    Private WithEvents Text771 As TextBox
    Private WithEvents Text772 As TextBox
    Private WithEvents Text773 As TextBox
    Private WithEvents Text774 As TextBox
    Private WithEvents Text775 As TextBox
    Private WithEvents Text776 As TextBox
    Private WithEvents Text777 As TextBox
    Private WithEvents Text778 As TextBox
    ''' <summary>
    ''' The type on each field fixes which members code elsewhere in the class can call on it, so
    ''' changing a Shape to a TextBox, or the reverse, breaks any code that uses members only one of
    ''' them has.
    ''' </summary>
    Private WithEvents Box781 As Shape
    Private WithEvents Box782 As Shape
    Private WithEvents Box783 As Shape
    Private WithEvents Box784 As Shape
    Private WithEvents Box785 As Shape
    Private WithEvents Box786 As Shape
    Private WithEvents Box787 As Shape
    Private WithEvents Box788 As Shape
    Private WithEvents Box789 As Shape
    Private WithEvents Box790 As Shape
    Private WithEvents Box791 As Shape
    Private WithEvents Box792 As Shape
    Private WithEvents Box793 As Shape
    Private WithEvents Box794 As Shape
    Private WithEvents Box795 As Shape
    Private WithEvents Box796 As Shape
    Private WithEvents Box797 As Shape
    ''' <summary>
    ''' Removing any field declared here breaks every part of the class that still assigns or reads
    ''' it.
    ''' </summary>
    Private WithEvents Box798 As Shape
End Class
